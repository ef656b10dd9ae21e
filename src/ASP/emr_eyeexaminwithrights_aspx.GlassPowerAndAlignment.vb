Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the right-eye vision drop-down and stores it in the page field ddlvisionpowerR before
    ''' configuring it, so the field and the returned control are the same instance.
    ''' ApplyStyleSheetSkin runs before ID, AutoPostBack, Width and CssClass are set, so these
    ''' explicit values win over any skin values for the same properties. This builder adds no
    ''' items, so the list it returns is empty. Because AutoPostBack is False, changing the
    ''' selection does not submit the form; the chosen value only reaches the server with some other
    ''' postback.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionpowerR() As DropDownList
        Dim control As New DropDownList()
        ddlvisionpowerR = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddlvisionpowerR"
        control.AutoPostBack = False
        control.Width = New Unit(90.0R, UnitType.Percentage)
        control.CssClass = "select "
        Return control
    End Function

    ''' <summary>
    ''' Hidden input that pairs with the visible txtaddPGPR box. Its value is not set here. The
    ''' explicit type attribute makes it render as an input of type hidden, and its ID is the only
    ''' name the rest of the page has for it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPGPR() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        hdntxtaddPGPR = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdntxtaddPGPR"
        Return control
    End Function

    ''' <summary>
    ''' Free-text box for the right-eye add value. MaxLength 6 caps typed input at six characters,
    ''' which fits a signed two-decimal value such as -12.25 (sign, two digits, point, two digits).
    ''' The min and max attributes are written into the markup as -30 and 30, but nothing in this
    ''' builder compares a typed value with them. Any code that reads Value still has to parse the
    ''' text and check its range itself.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddPGPR() As HtmlInputText
        Dim control As New HtmlInputText()
        txtaddPGPR = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaddPGPR"
        control.ID = "txtaddPGPR"
        control.MaxLength = 6
        CType(control, IAttributeAccessor).SetAttribute("min", "-30")
        CType(control, IAttributeAccessor).SetAttribute("max", "30")
        CType(control, IAttributeAccessor).SetAttribute("style", "width:45px;")
        Return control
    End Function

    ''' <summary>
    ''' Built the same way as the vision list, but 92 percent wide. Like that list, it starts with
    ''' no items and does not post back when the selection changes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPGPR() As DropDownList
        Dim control As New DropDownList()
        ddladdPGPR = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddladdPGPR"
        control.AutoPostBack = False
        control.Width = New Unit(92.0R, UnitType.Percentage)
        control.CssClass = "select "
        Return control
    End Function

    ''' <summary>
    ''' Hidden partner of txtsphpowerL. Each left-eye sphere, cylinder and add box in this group has
    ''' a hidden input whose ID is "hdn" followed by the box ID. Each one is built and assigned to
    ''' its page field the same way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphpowerL() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        hdntxtsphpowerL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdntxtsphpowerL"
        Return control
    End Function

    ''' <summary>
    ''' Left-eye sphere box. It has the same six-character cap and the same -30 to 30 markup
    ''' attributes as the add boxes, but it is 38 px wide instead of 45 px.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphpowerL() As HtmlInputText
        Dim control As New HtmlInputText()
        txtsphpowerL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsphpowerL"
        control.ID = "txtsphpowerL"
        control.MaxLength = 6
        CType(control, IAttributeAccessor).SetAttribute("min", "-30")
        CType(control, IAttributeAccessor).SetAttribute("max", "30")
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 38px;")
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerL() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        hdntxtcylpowerL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdntxtcylpowerL"
        Return control
    End Function

    ''' <summary>
    ''' Left-eye cylinder box, set up the same way as the left sphere box. If the accepted number
    ''' format changes, update both boxes together, because both rely on the six-character limit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylpowerL() As HtmlInputText
        Dim control As New HtmlInputText()
        txtcylpowerL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtcylpowerL"
        control.ID = "txtcylpowerL"
        control.MaxLength = 6
        CType(control, IAttributeAccessor).SetAttribute("min", "-30")
        CType(control, IAttributeAccessor).SetAttribute("max", "30")
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 38px;")
        Return control
    End Function

    ''' <summary>
    ''' The axis box has no hidden partner and no min/max attributes. It has only a five-character
    ''' cap and a 30 px width, so any range rule for axis values must be applied wherever its Value
    ''' is read.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxispowerL() As HtmlInputText
        Dim control As New HtmlInputText()
        txtaxispowerL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaxispowerL"
        control.ID = "txtaxispowerL"
        control.MaxLength = 5
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 30px;")
        Return control
    End Function

    ''' <summary>
    ''' Left-eye counterpart of ddlvisionpowerR, with the same 90 percent width, the same CSS class
    ''' and the same empty item list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlvisionpowerL() As DropDownList
        Dim control As New DropDownList()
        ddlvisionpowerL = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddlvisionpowerL"
        control.AutoPostBack = False
        control.Width = New Unit(90.0R, UnitType.Percentage)
        control.CssClass = "select "
        Return control
    End Function

    ''' <summary>
    ''' Hidden partner of txtaddPGPL, following the same "hdn" plus box ID pattern as the other
    ''' hidden inputs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPGPL() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        hdntxtaddPGPL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdntxtaddPGPL"
        Return control
    End Function

    ''' <summary>
    ''' Left-eye add box. It matches txtaddPGPR attribute for attribute, including the 45 px width,
    ''' so the add boxes for both eyes render at the same size.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddPGPL() As HtmlInputText
        Dim control As New HtmlInputText()
        txtaddPGPL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaddPGPL"
        control.ID = "txtaddPGPL"
        control.MaxLength = 6
        CType(control, IAttributeAccessor).SetAttribute("min", "-30")
        CType(control, IAttributeAccessor).SetAttribute("max", "30")
        CType(control, IAttributeAccessor).SetAttribute("style", "width:45px;")
        Return control
    End Function

    ''' <summary>
    ''' Left-eye counterpart of ddladdPGPR, 92 percent wide, with no items and no postback on
    ''' change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdPGPL() As DropDownList
        Dim control As New DropDownList()
        ddladdPGPL = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddladdPGPL"
        control.AutoPostBack = False
        control.Width = New Unit(92.0R, UnitType.Percentage)
        control.CssClass = "select "
        Return control
    End Function

    ''' <summary>
    ''' Cornea note boxes take up to 50 characters and fill 93 percent of their cell. Unlike the
    ''' power boxes they are plain free text and carry no min/max attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCorneaR() As HtmlInputText
        Dim control As New HtmlInputText()
        txtCorneaR = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtCorneaR"
        control.ID = "txtCorneaR"
        control.MaxLength = 50
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 93%;")
        Return control
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtCorneaL() As HtmlInputText
        Dim control As New HtmlInputText()
        txtCorneaL = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtCorneaL"
        control.ID = "txtCorneaL"
        control.MaxLength = 50
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 93%;")
        Return control
    End Function

    ''' <summary>
    ''' Blank first entry of the right cover-test list. With no Text and no Value it renders as an
    ''' empty option. No item in this list is marked Selected, so the drop-down starts on this blank
    ''' entry at index 0.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As ListItem
        Dim item As New ListItem()
        Return item
    End Function

    ''' <summary>
    ''' These items set only Text. A ListItem without a Value reports its Text as its Value, so the
    ''' posted value equals the visible label. For example, choosing Esophoria gives SelectedValue
    ''' "Esophoria".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As ListItem
        Dim item As New ListItem()
        item.Text = "Esophoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As ListItem
        Dim item As New ListItem()
        item.Text = "Esotropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As ListItem
        Dim item As New ListItem()
        item.Text = "Exophoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As ListItem
        Dim item As New ListItem()
        item.Text = "Exotropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As ListItem
        Dim item As New ListItem()
        item.Text = "Hyperphoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As ListItem
        Dim item As New ListItem()
        item.Text = "Hypertropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As ListItem
        Dim item As New ListItem()
        item.Text = "Hypophoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As ListItem
        Dim item As New ListItem()
        item.Text = "Hypotropia"
        Return item
    End Function

    ''' <summary>
    ''' The label ends with a space, and so does the value that falls back to it. Code that compares
    ''' SelectedValue must use "Ortho " with the trailing space, or the match fails.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As ListItem
        Dim item As New ListItem()
        item.Text = "Ortho "
        Return item
    End Function

    ''' <summary>
    ''' Fills the right cover-test list in a fixed order: the blank entry first, then the nine
    ''' findings built above. Code that uses indexes depends on this order. Inserting or reordering
    ''' an item here shifts every SelectedIndex after that point.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control216(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control217()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control218()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control219()
        __ctrl.Add(item3)
        Dim item4 As ListItem = __BuildControl__control220()
        __ctrl.Add(item4)
        Dim item5 As ListItem = __BuildControl__control221()
        __ctrl.Add(item5)
        Dim item6 As ListItem = __BuildControl__control222()
        __ctrl.Add(item6)
        Dim item7 As ListItem = __BuildControl__control223()
        __ctrl.Add(item7)
        Dim item8 As ListItem = __BuildControl__control224()
        __ctrl.Add(item8)
        Dim item9 As ListItem = __BuildControl__control225()
        __ctrl.Add(item9)
        Dim item10 As ListItem = __BuildControl__control226()
        __ctrl.Add(item10)
    End Sub

    ''' <summary>
    ''' Right cover-test list. AutoPostBack is not set, so it keeps the DropDownList default of not
    ''' posting back on change. Its ten items are added by control216 after the skin has been
    ''' applied and the width set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlcovertestR() As DropDownList
        Dim control As New DropDownList()
        ddlcovertestR = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddlcovertestR"
        control.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control216(control.Items)
        Return control
    End Function

    ''' <summary>
    ''' The left cover-test list gets its own item instances, so marking an item Selected in one
    ''' list leaves the other list untouched. The texts and their order match the right list one for
    ''' one, including the blank first entry and the trailing space in "Ortho ".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As ListItem
        Dim item As New ListItem()
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As ListItem
        Dim item As New ListItem()
        item.Text = "Esophoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As ListItem
        Dim item As New ListItem()
        item.Text = "Esotropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As ListItem
        Dim item As New ListItem()
        item.Text = "Exophoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As ListItem
        Dim item As New ListItem()
        item.Text = "Exotropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As ListItem
        Dim item As New ListItem()
        item.Text = "Hyperphoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As ListItem
        Dim item As New ListItem()
        item.Text = "Hypertropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As ListItem
        Dim item As New ListItem()
        item.Text = "Hypophoria"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As ListItem
        Dim item As New ListItem()
        item.Text = "Hypotropia"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As ListItem
        Dim item As New ListItem()
        item.Text = "Ortho "
        Return item
    End Function

    ''' <summary>
    ''' Adds the left list's ten items in the same order as control216. Keep the two methods in step
    ''' so that the same index means the same finding for both eyes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control227(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control228()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control229()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control230()
        __ctrl.Add(item3)
        Dim item4 As ListItem = __BuildControl__control231()
        __ctrl.Add(item4)
        Dim item5 As ListItem = __BuildControl__control232()
        __ctrl.Add(item5)
        Dim item6 As ListItem = __BuildControl__control233()
        __ctrl.Add(item6)
        Dim item7 As ListItem = __BuildControl__control234()
        __ctrl.Add(item7)
        Dim item8 As ListItem = __BuildControl__control235()
        __ctrl.Add(item8)
        Dim item9 As ListItem = __BuildControl__control236()
        __ctrl.Add(item9)
        Dim item10 As ListItem = __BuildControl__control237()
        __ctrl.Add(item10)
    End Sub

    ''' <summary>
    ''' Left cover-test list. It is built exactly like ddlcovertestR, but takes its items from
    ''' control227.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlcovertestL() As DropDownList
        Dim control As New DropDownList()
        ddlcovertestL = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddlcovertestL"
        control.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control227(control.Items)
        Return control
    End Function

    ''' <summary>
    ''' Blank first entry of the right ocular-movement list. As nothing in the list is marked
    ''' Selected, the list opens on this empty option.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As ListItem
        Dim item As New ListItem()
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As ListItem
        Dim item As New ListItem()
        ' The text contains commas, and because no Value is set, the posted value is the whole
        ' string with its commas: "Full,Free,Painless".
        item.Text = "Full,Free,Painless"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As ListItem
        Dim item As New ListItem()
        item.Text = "Normal"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As ListItem
        Dim item As New ListItem()
        item.Text = "Abnormal"
        Return item
    End Function

    ''' <summary>
    ''' Adds the four ocular-movement items in order: blank, "Full,Free,Painless", Normal, Abnormal.
    ''' Their indexes are 0 to 3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control238(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control239()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control240()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control241()
        __ctrl.Add(item3)
        Dim item4 As ListItem = __BuildControl__control242()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Right ocular-movement list, 96 percent wide. Its items come from control238, added after the
    ''' skin and width are applied.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlocularmoveR() As DropDownList
        Dim control As New DropDownList()
        ddlocularmoveR = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddlocularmoveR"
        control.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control238(control.Items)
        Return control
    End Function

    ''' <summary>
    ''' The left ocular-movement list gets its own item instances, with the same texts and order as
    ''' the right list, so a selection on one eye does not change the other.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As ListItem
        Dim item As New ListItem()
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As ListItem
        Dim item As New ListItem()
        item.Text = "Full,Free,Painless"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As ListItem
        Dim item As New ListItem()
        item.Text = "Normal"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As ListItem
        Dim item As New ListItem()
        item.Text = "Abnormal"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control243(ByVal __ctrl As ListItemCollection)
        Dim item1 As ListItem = __BuildControl__control244()
        __ctrl.Add(item1)
        Dim item2 As ListItem = __BuildControl__control245()
        __ctrl.Add(item2)
        Dim item3 As ListItem = __BuildControl__control246()
        __ctrl.Add(item3)
        Dim item4 As ListItem = __BuildControl__control247()
        __ctrl.Add(item4)
    End Sub

    ''' <summary>
    ''' Left ocular-movement list. It is built like ddlocularmoveR but filled by control243.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlocularmoveL() As DropDownList
        Dim control As New DropDownList()
        ddlocularmoveL = control
        control.TemplateControl = Me
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ddlocularmoveL"
        control.Width = New Unit(96.0R, UnitType.Percentage)
        __BuildControl__control243(control.Items)
        Return control
    End Function

    ''' <summary>
    ''' Duration box. Its Name and ID are set to different strings. MaxLength 5 caps typed input at
    ''' five characters, and the min and max markup attributes are -5 and 5. The keypress handler
    ''' returns the result of the client function numDotOnly, so the browser drops a keystroke
    ''' whenever that function returns false.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpgduration() As HtmlInputText
        Dim control As New HtmlInputText()
        txtpgduration = control
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtcylpowerR6"
        control.ID = "txtpgduration"
        control.MaxLength = 5
        CType(control, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(control, IAttributeAccessor).SetAttribute("min", "-5")
        CType(control, IAttributeAccessor).SetAttribute("max", "5")
        Return control
    End Function

    ''' <summary>
    ''' The duration-unit items carry explicit numeric Values. The preselected "select" placeholder
    ''' is 0, and Hour(s), Day(s), Week(s) and Month(s) are 1 to 4. Code that reads the chosen unit
    ''' should compare Value and treat 0 as "no unit chosen"; for example, choosing Week(s) gives
    ''' "3".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "select"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control249() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Hour(s)"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Day(s)"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control251() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Week(s)"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control252() As ListItem
        Dim item As New ListItem()
        item.Value = "4"
        item.Text = "Month(s)"
        Return item
    End Function

End Class
End Namespace
