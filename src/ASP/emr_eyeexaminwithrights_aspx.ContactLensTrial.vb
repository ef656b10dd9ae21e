Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the server controls for the contact lens trial part of the page, one private factory
    ''' per control. Every factory except the five ListItem builders creates its control, stores it
    ''' in the page field of the same name, binds it to this page through TemplateControl, sets its
    ''' ID, attributes and limits, and returns it. The factories share no state except those page
    ''' fields, so they can run in any order. The one exception is ddllenssug, which calls
    ''' __control14 to __control18 and adds their items in sequence. Right- and left-eye controls
    ''' come in pairs with the same settings; they differ only in field, ID and Name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrSAR() As HtmlInputText
        ' Each call creates a new instance, so calling a factory a second time would point the
        ' page field at a different object than the one first returned.
        Dim ctrl As New HtmlInputText()
        ' The field is assigned before any configuration, so when the method ends the field and
        ' the returned object are the same instance; other page code reaches the textbox through
        ' this field.
        txtpwrSAR = ctrl
        ' Setting TemplateControl to this page makes the page the control's template context,
        ' which is used when resolving relative paths for the control.
        ctrl.TemplateControl = Me
        ' SetAttribute through IAttributeAccessor writes into the Attributes collection, so type
        ' and style are rendered exactly as given rather than through typed properties.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpwrSAR"
        ctrl.ID = "txtpwrSAR"
        ' MaxLength renders as the maxlength attribute, so the browser stops input at six
        ' characters; for example "-10.25" fills it exactly. The limit is applied in the browser,
        ' and the server receives whatever value was posted.
        ctrl.MaxLength = 6
        ' The 40px width is fixed; the trial-row fields further down use 50px with the same
        ' six-character limit.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtvaSAR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' Same pattern as txtpwrSAR; only the field, Name and ID change.
        txtvaSAR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtvaSAR"
        ctrl.ID = "txtvaSAR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlsubaccR() As DropDownList
        ' DropDownList is a WebControl rather than an HTML control, so it takes a skin and a typed
        ' Unit width instead of raw style attributes.
        Dim ctrl As New DropDownList()
        ddlsubaccR = ctrl
        ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before the properties below, so the ID, AutoPostBack and
        ' Width values set here override anything the skin supplies.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlsubaccR"
        ' With AutoPostBack off, changing the selection does not submit the form; the chosen value
        ' is sent with the next normal submit.
        ctrl.AutoPostBack = False
        ' A Unit of 100 with UnitType.Percentage renders as a width of 100% of the containing
        ' element. No items are added here, so the list starts empty.
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddpwrSAR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddpwrSAR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Name is txtcylpowerR7, which does not match the ID; lookups by ID use txtaddpwrSAR.
        ctrl.Name = "txtcylpowerR7"
        ctrl.ID = "txtaddpwrSAR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddvaSAR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddvaSAR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' This control uses the same Name, txtcylpowerR7, as txtaddpwrSAR; the two remain distinct
        ' through their IDs and fields.
        ctrl.Name = "txtcylpowerR7"
        ctrl.ID = "txtaddvaSAR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphSAL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' Left-eye counterpart of the right-eye SA row, with the same six-character limit and 40px
        ' width.
        txtsphSAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtsphSAL"
        ctrl.ID = "txtsphSAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylSAL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' Same settings as txtsphSAL; Name and ID both equal the field name.
        txtcylSAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylSAL"
        ctrl.ID = "txtcylSAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrSAL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpwrSAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpwrSAL"
        ctrl.ID = "txtpwrSAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtvaSAL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtvaSAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtvaSAL"
        ctrl.ID = "txtvaSAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddlsubaccL() As DropDownList
        Dim ctrl As New DropDownList()
        ' Left-eye twin of ddlsubaccR, with the same skin-first order, no auto postback, full
        ' width and no items.
        ddlsubaccL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddlsubaccL"
        ctrl.AutoPostBack = False
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddpwrSAL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddpwrSAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Unlike its right-eye twin, this control's Name matches its ID.
        ctrl.Name = "txtaddpwrSAL"
        ctrl.ID = "txtaddpwrSAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddvaSAL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddvaSAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Last control of the left-eye SA row; it follows the same six-character, 40px pattern.
        ctrl.Name = "txtaddvaSAL"
        ctrl.ID = "txtaddvaSAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As ListItem
        ' Builds the placeholder entry that ddllenssug adds first.
        Dim item As New ListItem()
        ' Value "0" with Selected set makes this the default option; if the user submits without
        ' choosing, the select posts "0".
        item.Value = "0"
        item.Selected = True
        item.Text = "Select"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control15() As ListItem
        ' Values 1 to 4 follow the display order that ddllenssug sets. None of these items is
        ' marked Selected, so item "0" stays the default.
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Soft Lens"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "RGP"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Rose K"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control18() As ListItem
        Dim item As New ListItem()
        item.Value = "4"
        item.Text = "Multifocal"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddllenssug() As HtmlSelect
        ' HtmlSelect is built the way a markup select with option children would be: its
        ' attributes are set first, then its items are added as parsed children.
        Dim ctrl As New HtmlSelect()
        ddllenssug = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "ddllenssug"
        ' Class and style are set as raw attributes and are rendered unchanged.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' Name is SelcDuctRE, which does not match the ID ddllenssug; lookups by ID use
        ' ddllenssug.
        ctrl.Name = "SelcDuctRE"
        Dim item1 As ListItem = __BuildControl__control14()
        Dim item2, item3, item4, item5 As ListItem
        ' On HtmlSelect, AddParsedSubObject puts each ListItem into Items, so the call order below
        ' fixes the option order: Select, Soft Lens, RGP, Rose K, Multifocal, with values 0 to 4.
        Dim parser As IParserAccessor = ctrl
        ' The placeholder is added first so it sits at index 0; because it is the only item marked
        ' Selected, it is the initial choice.
        parser.AddParsedSubObject(item1)
        item2 = __BuildControl__control15()
        parser.AddParsedSubObject(item2)
        item3 = __BuildControl__control16()
        parser.AddParsedSubObject(item3)
        item4 = __BuildControl__control17()
        parser.AddParsedSubObject(item4)
        item5 = __BuildControl__control18()
        parser.AddParsedSubObject(item5)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchksoftR() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chksoftR = ctrl
        ctrl.TemplateControl = Me
        ' The type attribute is written explicitly as a raw attribute, in the same way as the text
        ' inputs.
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chksoftR"
        ' Name chksofttoricR is shared with chksoftL; the ID chksoftR keeps the two distinct.
        ctrl.Name = "chksofttoricR"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchksoftoricR() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chksoftoricR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chksoftoricR"
        ' Name chksofttoricL is shared with chksoftoricL, while the ID stays chksoftoricR.
        ctrl.Name = "chksofttoricL"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchksoftL() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chksoftL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chksoftL"
        ' Shares the Name chksofttoricR with chksoftR; the field and the ID identify this control
        ' as the left-eye box.
        ctrl.Name = "chksofttoricR"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchksoftoricL() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chksoftoricL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chksoftoricL"
        ctrl.Name = "chksofttoricL"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcentR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcentR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcentR"
        ctrl.ID = "txtcentR"
        ' Free-text field: 25 characters and 130px, wider than the six-character numeric fields.
        ctrl.MaxLength = 25
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcentL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcentL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcentL"
        ctrl.ID = "txtcentL"
        ' Left-eye copy of txtcentR with the same 25-character, 130px settings.
        ctrl.MaxLength = 25
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcoverageR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcoverageR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcoverageR"
        ctrl.ID = "txtcoverageR"
        ' The coverage fields repeat the 25-character, 130px pattern of the cent fields.
        ctrl.MaxLength = 25
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcoverageL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcoverageL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcoverageL"
        ctrl.ID = "txtcoverageL"
        ctrl.MaxLength = 25
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtmovementR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' The movement fields follow the same 25-character, 130px pattern as the cent and coverage
        ' fields.
        txtmovementR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtmovementR"
        ctrl.ID = "txtmovementR"
        ctrl.MaxLength = 25
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtmovementL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtmovementL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtmovementL"
        ctrl.ID = "txtmovementL"
        ctrl.MaxLength = 25
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphtrialR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtsphtrialR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtsphtrialR"
        ctrl.ID = "txtsphtrialR"
        ' Trial-row fields keep the six-character limit but are 50px wide, against 40px in the SA
        ' rows.
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcyltrialR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcyltrialR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcyltrialR"
        ctrl.ID = "txtcyltrialR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrtrialR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpwrtrialR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpwrtrialR"
        ctrl.ID = "txtpwrtrialR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtvatrialR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtvatrialR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtvatrialR"
        ctrl.ID = "txtvatrialR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddllensOD() As DropDownList
        ' The per-eye lens list uses the same DropDownList pattern as ddlsubaccR: skin first, no
        ' auto postback, full width, and it is built empty.
        Dim ctrl As New DropDownList()
        ddllensOD = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddllensOD"
        ctrl.AutoPostBack = False
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddpwrR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' The add fields in the trial row share the six-character, 50px settings of the other
        ' trial fields for the right eye.
        txtaddpwrR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaddpwrR"
        ctrl.ID = "txtaddpwrR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddvaR() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddvaR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaddvaR"
        ctrl.ID = "txtaddvaR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphtrialL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' The left-eye trial row mirrors the right-eye row field by field, with identical limits
        ' and widths.
        txtsphtrialL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtsphtrialL"
        ctrl.ID = "txtsphtrialL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcyltrialL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcyltrialL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcyltrialL"
        ctrl.ID = "txtcyltrialL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrtrialL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpwrtrialL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpwrtrialL"
        ctrl.ID = "txtpwrtrialL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtvatrialL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtvatrialL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtvatrialL"
        ctrl.ID = "txtvatrialL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlddllensOS() As DropDownList
        ' Left-eye twin of ddllensOD, with identical settings and no items.
        Dim ctrl As New DropDownList()
        ddllensOS = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddllensOS"
        ctrl.AutoPostBack = False
        ctrl.Width = New Unit(100.0R, UnitType.Percentage)
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddpwrL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddpwrL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaddpwrL"
        ctrl.ID = "txtaddpwrL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddvaL() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtaddvaL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' Last numeric field of the left-eye trial row; it follows the same six-character, 50px
        ' pattern.
        ctrl.Name = "txtaddvaL"
        ctrl.ID = "txtaddvaL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtlenscommnt() As HtmlTextArea
        ' The comment box is an HtmlTextArea; the limits and styling below are set as raw
        ' attributes rather than through a MaxLength property.
        Dim ctrl As New HtmlTextArea()
        txtlenscommnt = ctrl
        ctrl.TemplateControl = Me
        ctrl.Name = "txtlenscommnt"
        ' The NoVal class is rendered as given on the textarea.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NoVal")
        ctrl.ID = "txtlenscommnt"
        ' The 500-character limit is a plain maxlength attribute, so the browser applies it; the
        ' server receives the posted text as sent.
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
        ' Width is relative, at 85% of the containing element, unlike the fixed pixel widths of
        ' the input fields.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%;")
        Return ctrl
    End Function
End Class
End Namespace
