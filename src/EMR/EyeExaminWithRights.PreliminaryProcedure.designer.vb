Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    '''<summary>
    '''txtk1mL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk1mL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk1dioL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk1dioL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk1axisL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk1axisL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk2mL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk2mL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk2dioL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk2dioL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtk2axisL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtk2axisL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylpwrL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylpwrL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylaxisL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylaxisL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlRAMOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlRAMOD As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlRAMOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlRAMOS As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlPOTOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlPOTOD As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''ddlPOTOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlPOTOS As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtSchimerTestOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchimerTestOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtSchimerTestOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchimerTestOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPOPUDiameterOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPOPUDiameterOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPOPUDiameterOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPOPUDiameterOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtContraSensOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtContraSensOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtContraSensOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtContraSensOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpachymetryOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpachymetryOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpachymetryOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpachymetryOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpachymetryCOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpachymetryCOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpachymetryCOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpachymetryCOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsyringingOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsyringingOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsyringingOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsyringingOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''SelColorVRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelColorVRE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''SelColorVLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents SelColorVLE As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtamslerOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtamslerOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtamslerOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtamslerOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConealSensOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConealSensOD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtConealSensOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtConealSensOS As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtprelcomment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtprelcomment As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtSlitLampR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSlitLampR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtSlitLampL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSlitLampL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''chkdialated control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkdialated As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkundialated control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkundialated As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtOphthalmologyDR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOphthalmologyDR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOphthalmologyDL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOphthalmologyDL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOphthalmologyL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOphthalmologyL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtOphthalmologyR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOphthalmologyR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtGonioscopyL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGonioscopyL As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtGonioscopyR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGonioscopyR As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''hdntxtsphAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCR1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCR1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphAccL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylAccL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisSCL1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisSCL1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionSCL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddAccL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdSCL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphSCL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylSCL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisPmtL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionPmtL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddSCL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddSCL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdPMTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdPMTL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTR As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccR As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtsphPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtsphPmtL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntxtcylPmtL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtcylPmtL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtaxisAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaxisAccL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlvisionAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlvisionAccL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdntxtaddPMTL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntxtaddPMTL As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddladdAccL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddladdAccL As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtservice control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtservice As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''updPanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents updPanel1 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
End Class
