Option Strict Off
Imports System.Web.Services.Protocols
Imports System.Web
Imports System.Web.Security
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports Microsoft.VisualBasic
Imports DoctorEye.Classes.Eyeglass
Imports Patientcentre
Imports System.Web.Script.Serialization
Imports Patientcentre.Reports

Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Fields in this part of the class are wired to the server controls of the page by ID, so each
    ''' name must match the control's ID in the markup exactly, letter case included. Renaming a
    ''' field without renaming the control leaves the field Nothing at run time. WithEvents lets
    ''' handlers in this class attach with a Handles clause. A new page instance is built for every
    ''' request, including postbacks and partial postbacks, so these references never carry state
    ''' from one request to the next.
    ''' </summary>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead
    ''' <summary>
    ''' UpdatePanel needs a ScriptManager on the page, so removing this breaks every UpdatePanel
    ''' declared below. It must sit inside the server form and come before the panels in the markup.
    ''' </summary>
    Protected WithEvents ScriptManager1 As Global.System.Web.UI.ScriptManager
    ''' <summary>
    ''' These tab containers are server-side generic elements. Setting Visible to False keeps the
    ''' element and its children out of the rendered HTML altogether, so client script can no longer
    ''' find them by ID.
    ''' </summary>
    Protected WithEvents tabMainEntry As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents tabDetailedEntry As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents tabdialated As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents tabOtherProcdure As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents tabPhysicalExam As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents TabSection As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    ''' <summary>
    ''' Per-eye fields come in pairs. R and L, OD and OS, and RE and LE are all used as right and
    ''' left suffixes on this page. When adding, renaming or removing a control, treat both members
    ''' of the pair together so the two sides stay symmetric.
    ''' </summary>
    Protected WithEvents txttbutR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txttbutL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlissamineR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlissamineL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtschirmerR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtschirmerL As Global.System.Web.UI.HtmlControls.HtmlInputText
    ''' <summary>
    ''' HtmlTextArea text is read and written through Value, the same as for the HtmlInputText
    ''' boxes. A box left blank posts back as an empty string.
    ''' </summary>
    Protected WithEvents txtdryeyecomment As Global.System.Web.UI.HtmlControls.HtmlTextArea
    Protected WithEvents txtoculardiagR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtoculardiagL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtmobility As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpatientneed As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txttrialdis As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txttrialnear As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtfinalpres As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlvadispened As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlvacomments As Global.System.Web.UI.HtmlControls.HtmlTextArea
    Protected WithEvents txtheightR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtheightL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtwidthR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtwidthL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtmrd1R As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtmrd1L As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtmrd2R As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtmrd2L As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlpsR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlpsL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcontrastsensR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcontrastsensL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcolourvisionR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcolourvisionL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txteomR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txteomL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txthertelexopthR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txthertelexopthL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpupilReacR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpupilReacL As Global.System.Web.UI.HtmlControls.HtmlInputText
    ''' <summary>
    ''' Only the controls inside this panel are re-rendered on a partial postback it triggers,
    ''' unless its update mode or triggers say otherwise. Values changed on the server in controls
    ''' outside it will not reach the browser in that response.
    ''' </summary>
    Protected WithEvents UpdatePanel5 As Global.System.Web.UI.UpdatePanel
    Protected WithEvents tab5 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
    Protected WithEvents txtlenstype As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtlenscmp As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtbrndR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtbaseR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpowerR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtdiamtrR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtbrndL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtbaseL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpowerL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtdiamtrL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtdisposibility As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtwearinghr As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txttypsolution As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtsphSAR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcylSAR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpwrSAR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtvaSAR As Global.System.Web.UI.HtmlControls.HtmlInputText
    ''' <summary>
    ''' The controls here mix server DropDownList and HtmlSelect. DropDownList is read through
    ''' SelectedValue or SelectedIndex. HtmlSelect is read through Value. Once items are present,
    ''' setting SelectedValue to a value that is not among the Items throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Protected WithEvents ddlsubaccR As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtaddpwrSAR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtaddvaSAR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtsphSAL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcylSAL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtpwrSAL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtvaSAL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddlsubaccL As Global.System.Web.UI.WebControls.DropDownList
    Protected WithEvents txtaddpwrSAL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtaddvaSAL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents ddllenssug As Global.System.Web.UI.HtmlControls.HtmlSelect
    ''' <summary>
    ''' These are independent checkboxes, not a radio group, so any combination of them can be
    ''' checked at the same time. Checked is False on a postback when the box was left unticked,
    ''' because the browser posts nothing for an unticked box.
    ''' </summary>
    Protected WithEvents chksoftR As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chksoftoricR As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chksoftL As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents chksoftoricL As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
    Protected WithEvents txtcentR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcentL As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcoverageR As Global.System.Web.UI.HtmlControls.HtmlInputText
    Protected WithEvents txtcoverageL As Global.System.Web.UI.HtmlControls.HtmlInputText
    ''' <summary>
    ''' Web Forms allows only one server-side form per page. Every control declared above must
    ''' render inside it to take part in postback.
    ''' </summary>
    Protected WithEvents eyeexamination As Global.System.Web.UI.HtmlControls.HtmlForm

End Class
