Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    '''<summary>
    '''txtpbctNear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpbctNear As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtworthdot control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtworthdot As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocR7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocR7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table6 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtextrocL2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL8 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL5 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL6 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtextrocL7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtextrocL7 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table7 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''Table5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table5 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''imgDiplopiachart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgDiplopiachart As Global.System.Web.UI.HtmlControls.HtmlImage

    '''<summary>
    '''hdnImgEditor control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnImgEditor As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnIsSignature control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnIsSignature As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txthesschart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txthesschart As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnhesschart control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnhesschart As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtorthcmnt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtorthcmnt As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''UpdatePanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel1 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''hdntxtsphpowerR2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphpowerR2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylpowerR2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerR2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtsphpowerL2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphpowerL2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylpowerL2Dial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylpowerL2Dial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''Table1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table1 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''hdnDialArmSphOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmSphOD As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnDialArmCylOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmCylOD As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtDialArmAxisOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDialArmAxisOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdnDialArmSphOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmSphOS As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdnDialArmCylOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnDialArmCylOS As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtDialArmAxisOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDialArmAxisOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''hdntxtsphAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCLtxtaxisSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCLtxtaxisSCL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedsphLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedsphLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedcylLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedcylLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlvisionunaidedPHLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionunaidedPHLDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccRDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccRDial As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtLDial control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden

End Class
