Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    '''<summary>
    '''hdntxtcylPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''UpdatePanel3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel3 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab3_1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab3_1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtTonoOM control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoOM As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoCT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoCT As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoNPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoNPL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoComments control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoComments As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtConfrontOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConfrontOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConfrontOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConfrontOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtSchRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnSchRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnSchRE As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''SelcDuctRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelcDuctRE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtCctRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCctRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtSchLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''SelcDuctLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelcDuctLE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtCctLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCctLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tableTonoMetry1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tableTonoMetry1 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtAConstplus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAConstplus As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAConstPointVal control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAConstPointVal As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtREV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtREV As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLEV control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLEV As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtREH control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtREH As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtLEH control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtLEH As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtALRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtALRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtALLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtALLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPIOLPRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPIOLPRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPIOLPLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPIOLPLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAIolPRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAIolPRE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAIolPLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAIolPLE As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAConst control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAConst As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtIolPower control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtIolPower As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''tableTonoMetry2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tableTonoMetry2 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''UpdatePanel4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel4 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab44 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ddlvisionunaidedsphR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedsphR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedsphR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedcylR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedcylR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedPHR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedPHR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedsphL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedsphL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedcylL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedcylL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionaidedPHL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionaidedPHL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlpupilReactionR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlpupilReactionR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlpupilreactionL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlpupilreactionL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlAnteriorChambR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlAnteriorChambR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlAnteriorChambL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlAnteriorChambL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPowerR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtsphPowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphPowerR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtcylpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtcylpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylpowerR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaxispowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxispowerR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionpowerR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPGPR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPGPR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaddPGPR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddPGPR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddladdPGPR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPGPR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphpowerL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtsphpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphpowerL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtcylpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtcylpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylpowerL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaxispowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxispowerL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionpowerL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPGPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPGPL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaddPGPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddPGPL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddladdPGPL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPGPL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtCorneaR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCorneaR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtCorneaL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCorneaL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlcovertestR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlcovertestR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlcovertestL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlcovertestL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlocularmoveR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlocularmoveR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlocularmoveL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlocularmoveL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtpgduration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpgduration As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlPgduration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlPgduration As Global.System.Web.UI.HtmlControls.HtmlSelect
End Class
