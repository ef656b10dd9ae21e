Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    '''<summary>
    '''txtmovementR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtmovementR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtmovementL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtmovementL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsphtrialR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphtrialR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcyltrialR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcyltrialR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpwrtrialR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpwrtrialR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtvatrialR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtvatrialR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddllensOD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddllensOD As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtaddpwrR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddpwrR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaddvaR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddvaR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsphtrialL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphtrialL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcyltrialL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcyltrialL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpwrtrialL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpwrtrialL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtvatrialL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtvatrialL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddllensOS control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddllensOS As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''txtaddpwrL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddpwrL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaddvaL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddvaL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtlenscommnt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtlenscommnt As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtsoftbrndR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftbrndR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftbaseR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftbaseR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftpowerR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftdiamtrR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftdiamtrR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftbrndL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftbrndL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftbaseL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftbaseL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftpowerL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsoftdiamtrL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsoftdiamtrL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKcentR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKcentR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKcentL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKcentL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKstabR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKstabR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKstabL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKstabL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKmovR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKmovR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKmovL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKmovL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKstatR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKstatR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKstatL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKstatL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtRoseKcomment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtRoseKcomment As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtsphOverR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphOverR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylOverR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylOverR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpwrOverR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpwrOverR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtvaOverR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtvaOverR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaddpwroverR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddpwroverR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaddvaoverR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddvaoverR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsphOverL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsphOverL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcylOverL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcylOverL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpwrOverL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpwrOverL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtvaOverL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtvaOverL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaddpwroverL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddpwroverL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtaddvaoverL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtaddvaoverL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekbrndR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekbrndR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekbaseR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekbaseR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekpowerR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekpowerR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekdiamtrR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekdiamtrR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekbrndL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekbrndL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekbaseL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekbaseL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekpowerL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekpowerL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrosekdiamtrL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrosekdiamtrL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''UpdatePanel6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel6 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''tab6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtCornealReflex control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCornealReflex As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtOcularMoveL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOcularMoveL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtOcularMoveR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOcularMoveR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcovertestdis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcovertestdis As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtcovertestnear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtcovertestnear As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtTonoNPC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTonoNPC As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtnpcrcvrypoint control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtnpcrcvrypoint As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtnpaR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtnpaR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtnpaL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtnpaL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtblurR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtblurR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtblurL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtblurL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtclrR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtclrR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtclrL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtclrL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsynapFR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsynapFR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsynapFL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsynapFL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlsmp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlsmp As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtsynapADD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsynapADD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtsynapABD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtsynapABD As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''ddlfusion control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlfusion As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''ddlStereopsis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlStereopsis As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtflytestR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtflytestR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtflytestL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtflytestL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrandomR control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrandomR As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtrandomL control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtrandomL As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtpbctDis control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtpbctDis As Global.System.Web.UI.HtmlControls.HtmlInputText

End Class
