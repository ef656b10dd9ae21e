Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the UpdatePanel with ID "UpdatePanel4" and stores it in the page field UpdatePanel4,
    ''' so page code can call members such as Update() on the same instance that goes into the
    ''' control tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel4() As UpdatePanel
        Dim __ctrl As New UpdatePanel()
        UpdatePanel4 = __ctrl
        ' The content is not built here. CompiledTemplateBuilder keeps a delegate to
        ' __BuildControl__control104 and runs it when the panel instantiates its ContentTemplate,
        ' so whatever that method creates ends up inside the panel's content container.
        __ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control104))
        __ctrl.ID = "UpdatePanel4"
        ' With Conditional mode an asynchronous postback does not refresh this panel on its own.
        ' It is redrawn only when one of its triggers fires, when its own children post back (if
        ' ChildrenAsTriggers is on), when Update() is called, or when an enclosing panel
        ' refreshes.
        __ctrl.UpdateMode = UpdatePanelUpdateMode.Conditional
        ' Passes the panel's live Triggers collection to __BuildControl__control183, which fills
        ' it in place; nothing is returned.
        __BuildControl__control183(__ctrl.Triggers)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the div "tab44" that holds UpdatePanel4. The div and its children are created on
    ''' every request even while the div is hidden, so their fields are never Nothing after the tree
    ''' is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab44() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        tab44 = __ctrl
        __ctrl.ID = "tab44"
        ' Writes the style string straight into the rendered attribute instead of going through
        ' the Style collection; min-height keeps the tab 380px tall even when the panel inside is
        ' empty.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; margin-top: 21px; margin-left: 18px;")
        ' A server control with Visible False renders nothing at all, not even a hidden element,
        ' so client script cannot show this tab. Server code must set tab44.Visible = True before
        ' render.
        __ctrl.Visible = False
        ' AddParsedSubObject appends children in call order, so the order here is the order in the
        ' page: a whitespace literal, then the panel, then another literal.
        Dim __parser As IParserAccessor = __ctrl
        ' These literals only reproduce the line breaks and indentation from the markup, so the
        ' HTML source keeps its layout; removing them does not change what is displayed.
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Dim panel As UpdatePanel = __BuildControlUpdatePanel4()
        __parser.AddParsedSubObject(panel)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "          "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-eye dropdown "ddlvisionunaidedsphR". No items are added in this method, so
    ''' the list stays empty until other code fills it. The eleven vision dropdowns below follow
    ''' this same pattern and differ only in ID, width and CSS class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedsphR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionunaidedsphR = __ctrl
        __ctrl.TemplateControl = Me
        ' The skin is applied before the explicit properties below, so the Width and other values
        ' set afterwards override anything the theme's skin sets for DropDownList; moving this
        ' call to the end would let the skin win instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionunaidedsphR"
        ' A change of selection stays in the browser and posts nothing to the server until some
        ' other control submits the form.
        __ctrl.AutoPostBack = False
        ' Percentage width, so the list takes 86% of the cell that contains it: in a 100px cell it
        ' renders 86px wide.
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedcylR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionunaidedcylR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionunaidedcylR"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedPHR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionunaidedPHR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionunaidedPHR"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        ' Only the three PH-style lists on each side (unaided and aided, right and left) carry the
        ' class "dropdownuav", which lets CSS or script select exactly those lists.
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedsphL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionunaidedsphL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionunaidedsphL"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedcylL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionunaidedcylL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionunaidedcylL"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionunaidedPHL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionunaidedPHL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionunaidedPHL"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedsphR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionaidedsphR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionaidedsphR"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedcylR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionaidedcylR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionaidedcylR"
        __ctrl.AutoPostBack = False
        ' The aided cylinder lists on both sides are 94% wide rather than 86%, so they come out a
        ' little wider than the sphere lists next to them.
        __ctrl.Width = New Unit(94.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedPHR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionaidedPHR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionaidedPHR"
        __ctrl.AutoPostBack = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedsphL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionaidedsphL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionaidedsphL"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(86.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedcylL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionaidedcylL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionaidedcylL"
        __ctrl.AutoPostBack = False
        __ctrl.Width = New Unit(94.0R, UnitType.Percentage)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionaidedPHL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlvisionaidedPHL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlvisionaidedPHL"
        __ctrl.AutoPostBack = False
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "dropdownuav")
        Return __ctrl
    End Function

    ''' <summary>
    ''' An item with neither Text nor Value renders as a blank option. Because a DropDownList
    ''' selects its first item when nothing else is marked selected, a fresh right-pupil list starts
    ''' out showing blank.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As ListItem
        Dim __ctrl As New ListItem()
        Return __ctrl
    End Function

    ''' <summary>
    ''' Only Text is set. ListItem.Value falls back to Text when no value is given, so this option
    ''' posts back "RRR", and the same holds for the other labelled items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "RRR"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "RAPD"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Dilated"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Sluggish Reaction"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "ILL-Sustained"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Miotic"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Irregular"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Eccentric"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the right-pupil list in call order, so the indexes are 0 blank, 1 RRR, 2 RAPD, 3
    ''' Dilated, 4 Sluggish Reaction, 5 ILL-Sustained, 6 Miotic, 7 Irregular, 8 Eccentric. Code that
    ''' reads SelectedIndex depends on this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control186(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control187())
        __ctrl.Add(__BuildControl__control188())
        __ctrl.Add(__BuildControl__control189())
        __ctrl.Add(__BuildControl__control190())
        __ctrl.Add(__BuildControl__control191())
        __ctrl.Add(__BuildControl__control192())
        __ctrl.Add(__BuildControl__control193())
        __ctrl.Add(__BuildControl__control194())
        __ctrl.Add(__BuildControl__control195())
    End Sub

    ''' <summary>
    ''' Builds the right-eye pupil reaction list. It keeps the default AutoPostBack (off), and its
    ''' nine options are filled in through the Items collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlpupilReactionR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlpupilReactionR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlpupilReactionR"
        ' At 96% width, these pupil and anterior chamber lists are the widest dropdowns in this
        ' group.
        __ctrl.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control186(__ctrl.Items)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The left pupil list gets its own ListItem objects from a separate set of builders, so a
    ''' change to an option's text must be made in both sets or the two eyes will offer different
    ''' choices.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As ListItem
        Dim __ctrl As New ListItem()
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "RRR"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "RAPD"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Dilated"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Sluggish Reaction"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "ILL-Sustained"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Miotic"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Irregular"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Eccentric"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control196(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control197())
        __ctrl.Add(__BuildControl__control198())
        __ctrl.Add(__BuildControl__control199())
        __ctrl.Add(__BuildControl__control200())
        __ctrl.Add(__BuildControl__control201())
        __ctrl.Add(__BuildControl__control202())
        __ctrl.Add(__BuildControl__control203())
        __ctrl.Add(__BuildControl__control204())
        __ctrl.Add(__BuildControl__control205())
    End Sub

    ''' <summary>
    ''' The ID uses a lowercase "r" in "reaction", unlike the right list's "ddlpupilReactionR".
    ''' FindControl and client IDs compare these strings exactly, so the two cannot be built by a
    ''' single pattern that differs only in the side letter.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlpupilreactionL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlpupilreactionL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlpupilreactionL"
        __ctrl.Width = New Unit(96.0R, UnitType.Percentage)
        ' Fills the left list with the same nine options in the same order as the right list, so
        ' index 3 means "Dilated" on either side.
        __BuildControl__control196(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As ListItem
        Dim __ctrl As New ListItem()
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Normal"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control209() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Deep"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Shallow"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the right anterior chamber list: index 0 blank, 1 Normal, 2 Deep, 3 Shallow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control206(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control207())
        __ctrl.Add(__BuildControl__control208())
        __ctrl.Add(__BuildControl__control209())
        __ctrl.Add(__BuildControl__control210())
    End Sub

    ''' <summary>
    ''' Builds the right-eye anterior chamber list with the same skin, width and default postback
    ''' settings as the pupil lists, using the four-item set above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlAnteriorChambR() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlAnteriorChambR = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlAnteriorChambR"
        __ctrl.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control206(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As ListItem
        Dim __ctrl As New ListItem()
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Normal"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Deep"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As ListItem
        Dim __ctrl As New ListItem()
        __ctrl.Text = "Shallow"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Left-eye copy of the anterior chamber options. These are separate instances in the same
    ''' order, so an index has the same meaning on both sides.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control211(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control212())
        __ctrl.Add(__BuildControl__control213())
        __ctrl.Add(__BuildControl__control214())
        __ctrl.Add(__BuildControl__control215())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlAnteriorChambL() As DropDownList
        Dim __ctrl As New DropDownList()
        ddlAnteriorChambL = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ddlAnteriorChambL"
        __ctrl.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control211(__ctrl.Items)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden input that sits next to the visible sphere text box. It is a server control,
    ''' so its Value survives postbacks and is readable on the server under "hdntxtsphPowerR".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphPowerR() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        hdntxtsphPowerR = __ctrl
        __ctrl.TemplateControl = Me
        ' Setting the type attribute explicitly matches the markup; HtmlInputHidden already
        ' renders as type hidden.
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdntxtsphPowerR"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsphPowerR() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        txtsphPowerR = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' HtmlInputControl builds the rendered name from UniqueID and ignores this setter, so the
        ' posted field is keyed by the control's UniqueID, not by the lowercase "txtsphpowerR".
        __ctrl.Name = "txtsphpowerR"
        __ctrl.ID = "txtsphPowerR"
        ' MaxLength caps typing in the browser at six characters, enough for a value such as
        ' "-12.25". The server does not check this limit on posted data.
        __ctrl.MaxLength = 6
        ' The box is fixed at 38px through a raw style attribute, so the theme skin does not
        ' change its width.
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 38px;")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerR() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        hdntxtcylpowerR = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdntxtcylpowerR"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right cylinder text box. It has the same six-character cap and 38px width as the
    ''' sphere box, plus a min/max range written as attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcylpowerR() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        txtcylpowerR = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtcylpowerR"
        __ctrl.ID = "txtcylpowerR"
        __ctrl.MaxLength = 6
        ' The range -30 to 30 is rendered as plain min and max attributes on a text input. A value
        ' such as "-30.00" fits both this range and the six-character MaxLength.
        CType(__ctrl, IAttributeAccessor).SetAttribute("min", "-30")
        CType(__ctrl, IAttributeAccessor).SetAttribute("max", "30")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 38px;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right axis text box. It is limited to five characters and is narrower (30px) than
    ''' the sphere and cylinder boxes, and no hidden companion input is built for it here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtaxispowerR() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        txtaxispowerR = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtaxispowerR"
        __ctrl.ID = "txtaxispowerR"
        __ctrl.MaxLength = 5
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 30px;")
        Return __ctrl
    End Function
End Class
End Namespace
