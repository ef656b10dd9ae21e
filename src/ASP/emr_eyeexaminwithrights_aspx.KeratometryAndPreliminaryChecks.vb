Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the input controls for a set of curvature readings and several preliminary eye
    ''' checks, one builder method per control. Each builder creates a fresh HTML or Web control and
    ''' stores it in the matching page field. It then makes the page the control's template owner,
    ''' sets the ID and attributes, and returns the control, so the caller decides where it sits in
    ''' the control tree. Most fields come in pairs, one per eye (OD and OS), or as an unsuffixed
    ''' set plus an L-suffixed set for the curvature inputs. The two HtmlSelect builders call their
    ''' ListItem builders in a fixed order, and that order becomes the option order shown in the
    ''' browser.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk2m() As HtmlInputText
        ' A new instance is made on every call, so calling the builder a second time replaces the
        ' page field with a different control that the page has not yet attached.
        Dim __ctrl As New HtmlInputText()
        ' Storing the control in the field is what lets page code read txtk2m.Value after a
        ' postback. Without it the input would still render but could not be reached through the
        ' field.
        Me.txtk2m = __ctrl
        ' TemplateControl links the control to this page, which it uses when resolving relative
        ' paths and template-scoped lookups.
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' For HTML input controls the rendered name attribute comes from UniqueID, which is
        ' derived from the ID set next. This Name assignment therefore does not decide the posted
        ' field name.
        __ctrl.Name = "txtk2m"
        __ctrl.ID = "txtk2m"
        ' MaxLength renders as the maxlength attribute, so the browser stops typing after 6
        ' characters. The server does not shorten a longer posted value to this length.
        __ctrl.MaxLength = 6
        ' The width is relative to the containing element, so inside a 200px cell this box is 80px
        ' wide.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same steps as the txtk2m builder, with only the field, ID and Name changed. Every curvature
    ''' input in this file shares the 6-character cap and the 40% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk2dio() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk2dio = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtk2dio"
        __ctrl.ID = "txtk2dio"
        ' With a 6-character cap, a value like 123.45 just fits, while 1234.56 is cut off by the
        ' browser.
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the third input of the unsuffixed k2 group and keeps the same size limits so the row
    ''' lines up visually.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk2axis() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk2axis = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtk2axis"
        __ctrl.ID = "txtk2axis"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' First of the two cyl inputs. Like the k2 inputs it is a plain text box, so any format
    ''' checking of the entered number has to happen outside this builder.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylpwr() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtcylpwr = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtcylpwr"
        __ctrl.ID = "txtcylpwr"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second cyl input, built the same way as txtcylpwr.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylaxis() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtcylaxis = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtcylaxis"
        __ctrl.ID = "txtcylaxis"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first input of the L-suffixed set. Its ID carries the L suffix so it stays unique
    ''' on the page, while Name repeats the unsuffixed form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk1mL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk1mL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' This Name matches no unsuffixed control here, but since the posted name comes from
        ' UniqueID it has no effect on what is submitted.
        __ctrl.Name = "txtk1m"
        ' The ID, not the Name, is what makes this control distinct from any unsuffixed
        ' counterpart, both in server lookups and in the posted form data.
        __ctrl.ID = "txtk1mL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed counterpart of the k1 dio input. It follows the same pattern: the suffixed ID is
    ''' unique and the unsuffixed Name is ignored when rendering.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk1dioL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk1dioL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtk1dio"
        __ctrl.ID = "txtk1dioL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed k1 axis input with the same 6-character limit as the other curvature inputs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk1axisL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk1axisL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtk1axis"
        __ctrl.ID = "txtk1axisL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed twin of txtk2m. Both assign Name "txtk2m", yet they post under different names
    ''' because their IDs differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk2mL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk2mL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' The same Name value as in the txtk2m builder is harmless, because the setter does not
        ' control the rendered name attribute.
        __ctrl.Name = "txtk2m"
        __ctrl.ID = "txtk2mL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed twin of txtk2dio, configured the same way as its unsuffixed version.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk2dioL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk2dioL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtk2dio"
        __ctrl.ID = "txtk2dioL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed twin of txtk2axis. The page field txtk2axisL, not txtk2axis, receives this
    ''' instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk2axisL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtk2axisL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtk2axis"
        __ctrl.ID = "txtk2axisL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed twin of txtcylpwr. Page code has to read txtcylpwrL to get the second set's
    ''' value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylpwrL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtcylpwrL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtcylpwr"
        __ctrl.ID = "txtcylpwrL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' L-suffixed twin of txtcylaxis and the last of the 6-character curvature inputs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylaxisL() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtcylaxisL = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtcylaxis"
        __ctrl.ID = "txtcylaxisL"
        __ctrl.MaxLength = 6
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:40%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Unlike the HTML inputs above, a DropDownList is a Web server control and takes part in page
    ''' themes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlRAMOD() As DropDownList
        Dim __ctrl As New DropDownList()
        Me.ddlRAMOD = __ctrl
        __ctrl.TemplateControl = Me
        ' The skin is applied before any other property is set, so values assigned after this call
        ' override matching values from the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlRAMOD"
        ' With AutoPostBack off, changing the selection does not submit the form. The chosen value
        ' reaches the server only when some other action posts the page.
        __ctrl.AutoPostBack = False
        ' The class goes in as a raw attribute through IAttributeAccessor rather than through
        ' CssClass.
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ' This builder adds no items, so the list is empty when it is returned.
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second eye's counterpart of ddlRAMOD, built in the same order: skin first, then ID, postback
    ''' setting and class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlRAMOS() As DropDownList
        Dim __ctrl As New DropDownList()
        Me.ddlRAMOS = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlRAMOS"
        __ctrl.AutoPostBack = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Same steps as the RAMO lists, plus an explicit width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlPOTOD() As DropDownList
        Dim __ctrl As New DropDownList()
        Me.ddlPOTOD = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlPOTOD"
        __ctrl.AutoPostBack = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ' The width is a Unit in percent, written as the Double literal 80.0R. It renders as
        ' width:80% in the control's style attribute.
        __ctrl.Width = New Unit(80.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second eye's counterpart of ddlPOTOD with the same 80% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlPOTOS() As DropDownList
        Dim __ctrl As New DropDownList()
        Me.ddlPOTOS = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlPOTOS"
        __ctrl.AutoPostBack = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        __ctrl.Width = New Unit(80.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The Schirmer inputs allow at most 3 characters, so the largest whole number that fits is
    ''' 999.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtSchimerTestOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtSchimerTestOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtSchimerTestOD"
        __ctrl.ID = "txtSchimerTestOD"
        __ctrl.MaxLength = 3
        ' The 70% width differs from the 40% of the curvature inputs, so these boxes fill more of
        ' their cell.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtSchimerTestOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtSchimerTestOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtSchimerTestOS"
        __ctrl.ID = "txtSchimerTestOS"
        __ctrl.MaxLength = 3
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        ' The inline handler returns whatever NumbersOnly returns. In the browser, returning false
        ' from a keypress handler cancels that key, so this depends on a script function named
        ' NumbersOnly being present on the page.
        CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Numeric diameter input with a 3-character cap and the same NumbersOnly keypress filter. A
    ''' typed letter is rejected whenever NumbersOnly returns false for it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtPOPUDiameterOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtPOPUDiameterOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtPOPUDiameterOD"
        __ctrl.ID = "txtPOPUDiameterOD"
        __ctrl.MaxLength = 3
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second eye's diameter input, identical to txtPOPUDiameterOD apart from the field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtPOPUDiameterOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtPOPUDiameterOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtPOPUDiameterOS"
        __ctrl.ID = "txtPOPUDiameterOS"
        __ctrl.MaxLength = 3
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        Return __ctrl
    End Function

    ''' <summary>
    ''' The 15-character cap and the lack of a keypress filter make this a free-text field, unlike
    ''' the 3-character numeric ones above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtContraSensOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtContraSensOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtContraSensOD"
        __ctrl.ID = "txtContraSensOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second eye's counterpart of txtContraSensOD, with the same 15-character limit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtContraSensOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtContraSensOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtContraSensOS"
        __ctrl.ID = "txtContraSensOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' The pachymetry group has four inputs. This OD one and the next OS one form the first pair.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpachymetryOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtpachymetryOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtpachymetryOD"
        __ctrl.ID = "txtpachymetryOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpachymetryOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtpachymetryOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtpachymetryOS"
        __ctrl.ID = "txtpachymetryOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' The C-suffixed pachymetry pair repeats the same settings under separate IDs, so each of the
    ''' four values posts and reads independently.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpachymetryCOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtpachymetryCOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtpachymetryCOD"
        __ctrl.ID = "txtpachymetryCOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last of the four pachymetry inputs, with the same 15-character cap and 70% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpachymetryCOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtpachymetryCOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtpachymetryCOS"
        __ctrl.ID = "txtpachymetryCOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Free-text pair with the same size settings as the pachymetry inputs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsyringingOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtsyringingOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtsyringingOD"
        __ctrl.ID = "txtsyringingOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsyringingOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtsyringingOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtsyringingOS"
        __ctrl.ID = "txtsyringingOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' The default option has value "0" and is pre-selected, so a form submitted without a choice
    ''' posts 0 for this select.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "Select"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "1" is posted when this option is chosen. The displayed text and the posted value are
    ''' independent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "Normal"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Value "2" with its display text kept exactly as written.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Deffect"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a select with three options taken from the ListItem builders above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelColorVRE() As HtmlSelect
        Dim __ctrl As New HtmlSelect()
        Me.SelColorVRE = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "SelColorVRE"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        ' HtmlSelect renders its name from UniqueID, so this Name value has no effect on the
        ' posted field name. The same applies to the SelColorVLE builder, which reuses this
        ' string.
        __ctrl.Name = "SelcDuctRE"
        Dim __item1 As ListItem = Me.__BuildControl__control315()
        Dim __item2, __item3 As ListItem
        ' HtmlSelect receives parsed children through IParserAccessor, and each ListItem added
        ' this way is appended to Items.
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' The append order sets the option order. Calling 315, 316 and 317 in turn gives values 0,
        ' 1, 2 from top to bottom.
        __parser.AddParsedSubObject(__item1)
        __item2 = Me.__BuildControl__control316()
        __parser.AddParsedSubObject(__item2)
        __item3 = Me.__BuildControl__control317()
        __parser.AddParsedSubObject(__item3)
        Return __ctrl
    End Function

    ''' <summary>
    ''' A separate set of ListItem objects for the second select. Sharing one set would put the same
    ''' items in both Items collections, so a selection on one list would show on the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control318() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "0"
        __ctrl.Selected = True
        __ctrl.Text = "Select"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "1"
        __ctrl.Text = "Normal"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Deffect"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Mirror of SelColorVRE, fed by the 318 to 320 items. It gives the same three options with
    ''' values 0, 1 and 2.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelColorVLE() As HtmlSelect
        Dim __ctrl As New HtmlSelect()
        Me.SelColorVLE = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "SelColorVLE"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        __ctrl.Name = "SelcDuctRE"
        Dim __item1 As ListItem = Me.__BuildControl__control318()
        Dim __item2, __item3 As ListItem
        Dim __parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        ' Adding 318 first keeps the pre-selected "Select" option at the top, matching the first
        ' select.
        __parser.AddParsedSubObject(__item1)
        __item2 = Me.__BuildControl__control319()
        __parser.AddParsedSubObject(__item2)
        __item3 = Me.__BuildControl__control320()
        __parser.AddParsedSubObject(__item3)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Free-text pair capped at 15 characters, with no keypress filter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtamslerOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtamslerOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtamslerOD"
        __ctrl.ID = "txtamslerOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtamslerOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtamslerOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtamslerOS"
        __ctrl.ID = "txtamslerOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' The txtConealSens pair follows the same 15-character, 70%-width pattern as the other
    ''' free-text checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtConealSensOD() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtConealSensOD = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtConealSensOD"
        __ctrl.ID = "txtConealSensOD"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second eye's counterpart of txtConealSensOD.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtConealSensOS() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtConealSensOS = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtConealSensOS"
        __ctrl.ID = "txtConealSensOS"
        __ctrl.MaxLength = 15
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the single comment box that goes with the preliminary checks.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtprelcomment() As HtmlTextArea
        Dim __ctrl As New HtmlTextArea()
        Me.txtprelcomment = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "txtprelcomment"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "NoVal")
        __ctrl.Cols = 20
        ' HtmlTextArea has no MaxLength property, so the 500-character limit goes in as a raw
        ' attribute. Only the browser applies it, and the server does not check it.
        CType(__ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
        __ctrl.Name = "txtprelcomment"
        ' The style gives a fixed 45px height and an 80% width, so in browsers that apply CSS
        ' these override the size implied by Cols 20 and Rows 1.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%; height: 45px; margin-top: 3px;")
        ' A single row keeps the box short by default, and the 45px height in the style still
        ' gives room for about two lines of text.
        __ctrl.Rows = 1
        Return __ctrl
    End Function
End Class
End Namespace
