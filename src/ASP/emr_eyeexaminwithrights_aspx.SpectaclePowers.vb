Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the page's dropdown lists, hidden inputs and text boxes for the SC, Pmt and Acc
    ''' groups in R and L variants, plus the txtservice text box, with one parameterless builder per
    ''' control. Every builder follows the same steps: it creates the control, stores it in the
    ''' matching page field at once, sets TemplateControl to this page, sets the ID and attributes,
    ''' and returns the instance. The builders share no state except those page fields, and none
    ''' calls or reads another, so they can run in any order. Each call points its field at a new
    ''' control, so a second call leaves the field no longer referring to the earlier instance. Only
    ''' the DropDownList builders call ApplyStyleSheetSkin and set AutoPostBack.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionSCR() As DropDownList
        ' result is only a second name for ctrl; both refer to the same control when the function
        ' returns.
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' The page field is assigned before any configuration, so ddlvisionSCR and the returned
        ' value are one object and later settings through either affect both.
        ddlvisionSCR = ctrl
        ctrl.TemplateControl = Me
        ' The skin is applied before the ID and attributes are set, so any default
        ' stylesheet-theme skin for DropDownList goes on first and the explicit values below
        ' override matching skin properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionSCR"
        ' With AutoPostBack False, changing the selection does not submit the form; the chosen
        ' value reaches the server only when something else posts the page.
        ctrl.AutoPostBack = False
        ' The class is written through IAttributeAccessor into the raw attribute collection rather
        ' than through CssClass, so it renders exactly as the string dropdownh.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddAccR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' As in the dropdown builders, the field is set first so the page and the caller share one
        ' HtmlInputHidden instance.
        hdntxtaddAccR = ctrl
        ctrl.TemplateControl = Me
        ' type is set to hidden through the attribute accessor, so the value is posted with the
        ' form but not displayed.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddAccR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdSCR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' Same pattern as ddlvisionSCR with only the field and ID changed, so a styling change to
        ' one dropdown has to be repeated in every builder of this kind.
        ddladdSCR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdSCR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphAccL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' Hidden inputs get no skin, class or style; only type and ID are set, so they carry a
        ' value without affecting layout.
        hdntxtsphAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphAccL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylAccL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylAccL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCL1() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ' Axis text-box builders assign the field, then set type, Name, ID, a three-character
        ' limit, a key filter and a fixed width.
        txtaxisSCL1 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Name and ID differ: the Name follows txtaxispower plus a side letter plus a group digit,
        ' 0 for SC, 1 for Pmt and 2 for Acc, so this box carries txtaxispowerL0 while its ID stays
        ' txtaxisSCL1.
        ctrl.Name = "txtaxispowerL0"
        ctrl.ID = "txtaxisSCL1"
        ' MaxLength 3 makes the browser accept at most three characters, for example 180 but not
        ' 1800; the limit is enforced only in the browser, not on values posted by other means.
        ctrl.MaxLength = 3
        ' The handler returns whatever NumbersOnly(event) returns, and a false return from a
        ' keypress handler cancels the keystroke, so only keys that function allows are inserted.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        ' Inline style overrides ordinary stylesheet rules, so the box stays 50 pixels wide
        ' regardless of the page's classes.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionSCL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' Holding the list in ddlvisionSCL is what gives server code access to this exact instance
        ' and its selection.
        ddlvisionSCL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionSCL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddAccL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddAccL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdSCL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdSCL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdSCL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphSCR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphSCR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' Nothing inside the builder reads the ID, TemplateControl or type before the control is
        ' returned, so the order of these assignments has no effect.
        ctrl.ID = "hdntxtsphSCR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylSCR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylSCR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylSCR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisPmtR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisPmtR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' R1 marks the Pmt box on the R side, in the same scheme that gives R2 to the Acc box and
        ' L0 to the SC box.
        ctrl.Name = "txtaxispowerR1"
        ctrl.ID = "txtaxisPmtR"
        ctrl.MaxLength = 3
        ' Style is set before onkeypress here, the reverse of the other axis boxes; this only
        ' changes the order of attributes in the rendered tag, not behaviour.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionPmtR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionPmtR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionPmtR"
        ' Like every dropdown here, this list does not post back on change.
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddSCR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddSCR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddSCR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPMTR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' This ID uses the upper-case PMTR spelling while the vision list uses PmtR, so code
        ' looking the control up must use the ID exactly as written here.
        ddladdPMTR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdPMTR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphSCL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphSCL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylSCL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylSCL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisPmtL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisPmtL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' L1 pairs this Pmt box with txtaxispowerR1 on the R side.
        ctrl.Name = "txtaxispowerL1"
        ctrl.ID = "txtaxisPmtL"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionPmtL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionPmtL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionPmtL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddSCL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddSCL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddSCL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPMTL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdPMTL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdPMTL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPmtR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ' Hidden sph, cyl and add inputs for the Pmt group mirror the SC set; only the field and
        ' ID change between them.
        hdntxtsphPmtR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphPmtR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylPmtR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylPmtR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisAccR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' R2 marks the Acc box on the R side; its ID txtaxisAccR does not contain the digit.
        ctrl.Name = "txtaxispowerR2"
        ctrl.ID = "txtaxisAccR"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionAccR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionAccR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTR() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddPMTR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddPMTR"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdAccR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' The add dropdown for the Acc group, R side, follows the same skin-then-ID order, so its
        ' explicit class still overrides any skin setting.
        ddladdAccR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdAccR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPmtL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtsphPmtL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphPmtL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylPmtL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtcylPmtL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylPmtL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisAccL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisAccL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' L2 completes the Acc pair with txtaxispowerR2, following the same side-and-digit scheme
        ' as the other axis boxes.
        ctrl.Name = "txtaxispowerL2"
        ctrl.ID = "txtaxisAccL"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionAccL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddlvisionAccL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlvisionAccL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTL() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdntxtaddPMTL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtaddPMTL"
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdAccL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddladdAccL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddladdAccL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtservice() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ' The service box is stored and configured like the axis boxes, but with different limits
        ' and no key filter.
        txtservice = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Unlike the axis boxes, Name and ID are the same string here.
        ctrl.Name = "txtservice"
        ctrl.ID = "txtservice"
        ' MaxLength 50 allows up to fifty characters, and with no onkeypress filter attached any
        ' characters may be typed.
        ctrl.MaxLength = 50
        ' It shares the dropdownh class with the dropdown lists, so changes to that style affect
        ' this box too.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ' The inline margin-top of 4 pixels takes precedence over any margin-top set by the
        ' dropdownh class.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 4px")
        result = ctrl
        Return result
    End Function

End Class
End Namespace
