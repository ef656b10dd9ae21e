Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the server controls for a dilated-refraction block of an eye-exam page, covering
    ''' right and left eyes. It makes hidden inputs for sphere, cylinder and add values,
    ''' three-character numeric text boxes for axis, and drop-down lists for vision and add. Every
    ''' builder follows one order: construct the control, store it in the page field of the same
    ''' name, point TemplateControl at this page, set attributes and ID, then return it. The page
    ''' field and the returned object are the same instance, so anything later done to the returned
    ''' control is visible through the field. The builders touch no shared state besides their own
    ''' fields and do not depend on one another's order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnDialArmSphOS() As HtmlInputHidden
        ' A fresh instance on each call, so calling a builder twice replaces the page field with a
        ' new, unconnected control.
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' The field is assigned straight after construction, before any setting, so if a later
        ' step threw the field would still point at a partly configured control.
        Me.hdnDialArmSphOS = ctrl
        ' Tying the control to this page lets relative URLs and resource lookups made through the
        ' control resolve against this page.
        ctrl.TemplateControl = Me
        ' Writing "type" through IAttributeAccessor puts it into the control's attribute
        ' collection, so it renders as type="hidden". A value placed in a hidden input, by server
        ' code or page script, posts back with the form and is read through Value.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID is what server code and FindControl match against, exactly and case for case. No
        ' Name is set on the hidden fields, so their posted field name follows the control's
        ' unique ID.
        ctrl.ID = "hdnDialArmSphOS"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnDialArmCylOS() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdnDialArmCylOS = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDialArmCylOS"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtDialArmAxisOS() As HtmlInputText
        ' Axis boxes use HtmlInputText rather than a server TextBox, so their markup carries only
        ' the attributes set below plus the ID and name.
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtDialArmAxisOS = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' The Name string here differs from the ID assigned on the next line; lookups from server
        ' code go by ID.
        ctrl.Name = "txtDialArmAxisOS"
        ctrl.ID = "txtDialArmAxisOS"
        ' The browser refuses a fourth character, so "180" fits while "1800" cannot be typed. The
        ' limit is enforced in the browser only, and nothing in this builder bounds the numeric
        ' value.
        ctrl.MaxLength = 3
        ' The handler returns whatever NumbersOnly returns, and a false return cancels the
        ' keypress. Which keys are accepted therefore rests wholly on that page-script function,
        ' which must be defined for the handler to work.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        ' An inline width beats ordinary stylesheet rules, so every axis box stays 50 pixels wide
        ' whatever class rules the page loads.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphAccRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtsphAccRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphAccRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylAccRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtcylAccRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylAccRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCRDial() As HtmlInputText
        ' Same shape as the left-eye axis box, except that the style and onkeypress attributes are
        ' set in the other order. That makes no difference, because attributes are stored by name.
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtaxisSCRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxispowerR0"
        ctrl.ID = "txtaxisSCRDial"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionSCRDial() As DropDownList
        ' No items are added here, so the list starts empty until something fills its Items
        ' collection.
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionSCRDial = ctrl
        ctrl.TemplateControl = Me
        ' The style-sheet theme skin is applied before the ID and AutoPostBack assignments, so
        ' those explicit values win over any the skin supplies. Moving this call after them would
        ' let the skin overwrite them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionSCRDial"
        ' Changing the selection does not submit the form. The chosen value reaches the server
        ' only when some other control posts the page.
        ctrl.AutoPostBack = False
        ' The class goes in as a raw attribute rather than through CssClass. "dropdownh" is shared
        ' by every vision and add list in this block; the unaided lists are styled differently.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddAccRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtaddAccRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddAccRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdSCRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddladdSCRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdSCRDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphAccLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtsphAccLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphAccLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylAccLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtcylAccLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylAccLDial"
        Return ctrl
    End Function

    ''' <summary>
    ''' The doubled name is used as it stands for both the field and the ID, so any lookup by ID
    ''' must repeat the same doubled string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCLtxtaxisSCL() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtaxisSCLtxtaxisSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Across the axis boxes the Name strings run txtaxispowerR0, L0Dial, R1, L1, R2 and L2.
        ' Only this one carries the extra suffix.
        ctrl.Name = "txtaxispowerL0Dial"
        ctrl.ID = "txtaxisSCLtxtaxisSCL"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionSCLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionSCLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionSCLDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddAccLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtaddAccLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddAccLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdSCLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddladdSCLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdSCLDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    ''' <summary>
    ''' Right-eye hidden values for sphere and cylinder in this group come in pairs, each with its
    ''' own ID, so server code reads them one by one rather than as a set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphSCRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtsphSCRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphSCRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylSCRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtcylSCRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylSCRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisPmtRDial() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtaxisPmtRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' This Name, txtaxispowerR1, is distinct from the R0 and R2 strings used by the other
        ' right-eye axis boxes, so the three boxes never share a posted name.
        ctrl.Name = "txtaxispowerR1"
        ctrl.ID = "txtaxisPmtRDial"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionPmtRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionPmtRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionPmtRDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddSCRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtaddSCRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddSCRDial"
        Return ctrl
    End Function

    ''' <summary>
    ''' The builder name spells "PMT" in capitals while the vision list for the same group uses
    ''' "Pmt"; IDs must be matched with the exact casing shown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPMTRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddladdPMTRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdPMTRDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphSCLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtsphSCLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphSCLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylSCLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtcylSCLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylSCLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisPmtLDial() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtaxisPmtLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxispowerL1"
        ctrl.ID = "txtaxisPmtLDial"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionPmtLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionPmtLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionPmtLDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddSCLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtaddSCLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddSCLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPMTLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddladdPMTLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdPMTLDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    ''' <summary>
    ''' The unaided sphere and cylinder lists set no class attribute. Their look comes from the skin
    ''' and the width set below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedsphRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionunaidedsphRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedsphRDial"
        ctrl.AutoPostBack = False
        ' The Unit renders as a style width of 86%, so inside a 200-pixel cell the list is about
        ' 172 pixels wide, shrinking and growing with its container.
        ctrl.Width = New Unit(86.0, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedcylRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionunaidedcylRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedcylRDial"
        ctrl.AutoPostBack = False
        ctrl.Width = New Unit(86.0, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedPHRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionunaidedPHRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedPHRDial"
        ctrl.AutoPostBack = False
        ' The unaided PH lists take the "dropdownuav" class instead of a percentage width, so
        ' their size comes from that rule or the skin rather than from the container.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedsphLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionunaidedsphLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedsphLDial"
        ctrl.AutoPostBack = False
        ' The left-eye unaided lists mirror the right-eye ones exactly, apart from ID and field,
        ' so a layout change to one side is usually needed on both.
        ctrl.Width = New Unit(86.0, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedcylLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionunaidedcylLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedcylLDial"
        ctrl.AutoPostBack = False
        ctrl.Width = New Unit(86.0, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedPHLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionunaidedPHLDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionunaidedPHLDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        Return ctrl
    End Function

    ''' <summary>
    ''' The hidden inputs for this group follow the same shape as every other hidden field here.
    ''' Only the field and the ID change, and those two strings must stay identical for lookups to
    ''' find the control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPmtRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtsphPmtRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphPmtRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtcylPmtRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylPmtRDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccRDial() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtaxisAccRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Rendered with the Name txtaxispowerR2, the third of the right-eye axis strings.
        ctrl.Name = "txtaxispowerR2"
        ctrl.ID = "txtaxisAccRDial"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionAccRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionAccRDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTRDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtaddPMTRDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddPMTRDial"
        Return ctrl
    End Function

    ''' <summary>
    ''' The add list for this group gets the same skin, postback and class treatment as the other
    ''' add lists, so only its ID sets it apart.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdAccRDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddladdAccRDial = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdAccRDial"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPmtLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtsphPmtLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphPmtLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtLDial() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        Me.hdntxtcylPmtLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylPmtLDial"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccLDial() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        Me.txtaxisAccLDial = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxispowerL2"
        ctrl.ID = "txtaxisAccLDial"
        ' Like every axis box in this block, the limit is three characters, which keeps the entry
        ' to at most three digits when NumbersOnly rejects other keys.
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccLDial() As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        Me.ddlvisionAccLDial = ctrl
        ctrl.TemplateControl = Me
        ' The skin is applied first here too, so the ID and AutoPostBack written afterwards take
        ' precedence in this last vision list as in the others.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionAccLDial"
        ctrl.AutoPostBack = False
        ' This completes the left-eye set for the group. Its list, like all vision lists built
        ' here, starts with no items and no postback.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return ctrl
    End Function

End Class
End Namespace
