Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    '''<summary>
    '''ddlpgtype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlpgtype As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtRetinoR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoR7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table3 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtRetinoL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRetinoL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRetinoL7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table4 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''Table2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table2 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''chkboxdry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkboxdry As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''Checkboxdialted control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Checkboxdialted As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtadviceDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadviceDial As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''Hidden7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden7 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtsphSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphSCR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Hidden8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden8 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtcylSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylSCR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaxisSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldryaccpsphR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldryaccpsphR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtaddSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddSCR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Hidden9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden9 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddldryaccpR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldryaccpR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Hidden10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden10 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtsphSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Hidden11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden11 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtcylSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaxisSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldryaccpsphL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldryaccpsphL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Hidden12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden12 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaddSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldryaccpL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldryaccpL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtdrugfordilation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtdrugfordilation As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtspDA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtspDA As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylDA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylDA As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpwrDA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpwrDA As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldialaccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldialaccR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtaddDA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddDA As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldialacctR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldialacctR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtsphDAL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphDAL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylDAL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylDAL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpwrDAL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpwrDAL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldialaccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldialaccL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtaddDAL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddDAL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddldialacctL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddldialacctL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtarmSphR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtarmSphR11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylarmR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylarmR11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaxisarmR11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisarmR11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtspharmL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtspharmL11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylarmL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylarmL11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaxisarmL11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisarmL11 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtATR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtATR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlATR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlATR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtATTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtATTR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtATL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtATL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlATL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlATL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtATTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtATTL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtadvice control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtadvice As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''UpdatePanel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel2 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''btSave control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btSave As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''hdnkeyvalue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnkeyvalue As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnChanged control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnChanged As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidMode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidMode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidEyeCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidEyeCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtk1m control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk1m As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk1dio control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk1dio As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk1axis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk1axis As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk2m control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk2m As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk2dio control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk2dio As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk2axis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk2axis As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylpwr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylpwr As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylaxis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylaxis As Global.System.Web.UI.HtmlControls.HtmlInputText

End Class
