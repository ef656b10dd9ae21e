Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Each builder in this class keeps one order: create the control, store it in the page field
    ''' of the same name, set its attributes, then return it, so the field and the control placed in
    ''' the tree are one instance. DebuggerNonUserCode makes the debugger step over these methods
    ''' when only user code is debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtnpcrcvrypoint() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        ' The field is assigned before any attribute is set. Page code reading txtnpcrcvrypoint
        ' therefore sees this exact object, including whatever the form posts back into it.
        txtnpcrcvrypoint = textBox
        ' Links the control to this page as its template owner before a parent attaches it to the
        ' tree.
        textBox.TemplateControl = Me
        ' Attributes written through IAttributeAccessor go into the raw attribute collection and
        ' render as written. Here that gives type="text" on the input tag.
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        ' Name and ID get the same string, so the field name used in markup matches the server ID.
        textBox.Name = "txtnpcrcvrypoint"
        textBox.ID = "txtnpcrcvrypoint"
        ' MaxLength renders as the maxlength attribute, so the browser stops typing after 6
        ' characters. The posted value is not shortened by this code.
        textBox.MaxLength = 6
        ' The percentage width is relative to the containing element, so the box grows and shrinks
        ' with its table cell.
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' txtnpaR and txtnpaL below repeat the txtnpcrcvrypoint pattern exactly: 6-character limit,
    ''' 70% width, Name equal to ID. Only the field and ID differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtnpaR() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtnpaR = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtnpaR"
        textBox.ID = "txtnpaR"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Mirror of txtnpaR. Any change to length or width should be made to both so the pair stays
    ''' aligned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtnpaL() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtnpaL = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtnpaL"
        textBox.ID = "txtnpaL"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' txtblurR and txtblurL form another identical pair with the same 6-character, 70%-width
    ''' settings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtblurR() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtblurR = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtblurR"
        textBox.ID = "txtblurR"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtblurL() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtblurL = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtblurL"
        textBox.ID = "txtblurL"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' txtclrR and txtclrL follow the same pattern. Each assigns its own page field before
    ''' configuring.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtclrR() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtclrR = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtclrR"
        textBox.ID = "txtclrR"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtclrL() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtclrL = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtclrL"
        textBox.ID = "txtclrL"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' txtsynapFR and txtsynapFL are built the same way as the earlier pairs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsynapFR() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtsynapFR = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtsynapFR"
        textBox.ID = "txtsynapFR"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsynapFL() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtsynapFL = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtsynapFL"
        textBox.ID = "txtsynapFL"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' First option of the ddlsmp list. Value "0" with Selected True makes "Select" the default
    ''' choice, so a form posted untouched sends "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        ' Only this item is marked Selected, so the list opens on it. If another item were also
        ' marked, the select would have two preselected options.
        item.Selected = True
        item.Text = "Select"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value "1" is what the form posts when "Present" is chosen.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Present"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Value "2" is posted for "Absent". Page code comparing the posted value must use these
    ''' strings, not the display text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Absent"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the ddlsmp dropdown and fills it from the three item builders above. The items become
    ''' options in the order they are handed to AddParsedSubObject. Choosing the third option, for
    ''' example, posts "2", and the text shown is "Absent".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlsmp() As HtmlSelect
        Dim result As HtmlSelect
        Dim selectControl As New HtmlSelect()
        ddlsmp = selectControl
        selectControl.TemplateControl = Me
        selectControl.ID = "ddlsmp"
        ' The CSS class and the 95% width are raw attributes copied to the rendered select tag.
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        selectControl.Name = "SelcDuctRE"
        ' The Select item is built and added first so it is the top option, matching its role as
        ' the default.
        Dim selectItem As ListItem = __BuildControl__control22()
        Dim presentItem, absentItem As ListItem
        ' Adding items through IParserAccessor places them in the select's option list the same
        ' way markup children would be.
        Dim parser As IParserAccessor = selectControl
        parser.AddParsedSubObject(selectItem)
        presentItem = __BuildControl__control23()
        parser.AddParsedSubObject(presentItem)
        absentItem = __BuildControl__control24()
        parser.AddParsedSubObject(absentItem)
        result = selectControl
        Return result
    End Function

    ''' <summary>
    ''' txtsynapADD and txtsynapABD return to the text-box pattern: 6-character limit and 70% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsynapADD() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtsynapADD = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtsynapADD"
        textBox.ID = "txtsynapADD"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsynapABD() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtsynapABD = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtsynapABD"
        textBox.ID = "txtsynapABD"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' ddlfusion gets its own three ListItem instances from separate builders. Its Selected flags
    ''' therefore belong only to this list, and a choice made in ddlsmp cannot change them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        ' Default selection for ddlfusion, with the same "0" meaning untouched as in the first
        ' list.
        item.Selected = True
        item.Text = "Select"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Present"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Absent"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Same construction as ddlsmp: class, width, then Select, Present and Absent in that order
    ''' with values 0, 1 and 2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlfusion() As HtmlSelect
        Dim result As HtmlSelect
        Dim selectControl As New HtmlSelect()
        ddlfusion = selectControl
        selectControl.TemplateControl = Me
        selectControl.ID = "ddlfusion"
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        selectControl.Name = "SelcDuctRE"
        Dim selectItem As ListItem = __BuildControl__control25()
        Dim presentItem, absentItem As ListItem
        Dim parser As IParserAccessor = selectControl
        parser.AddParsedSubObject(selectItem)
        presentItem = __BuildControl__control26()
        parser.AddParsedSubObject(presentItem)
        absentItem = __BuildControl__control27()
        parser.AddParsedSubObject(absentItem)
        result = selectControl
        Return result
    End Function

    ''' <summary>
    ''' Fresh item set for ddlStereopsis, again Select/Present/Absent with values 0/1/2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Select"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Present"
        result = item
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Absent"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Third dropdown built like the previous two. Its posted value reaches page code through the
    ''' ddlStereopsis field assigned below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlddlStereopsis() As HtmlSelect
        Dim result As HtmlSelect
        Dim selectControl As New HtmlSelect()
        ' Assigning the field first lets page code read ddlStereopsis once the tree is built.
        ddlStereopsis = selectControl
        selectControl.TemplateControl = Me
        selectControl.ID = "ddlStereopsis"
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(selectControl, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        selectControl.Name = "SelcDuctRE"
        Dim selectItem As ListItem = __BuildControl__control28()
        Dim presentItem, absentItem As ListItem
        Dim parser As IParserAccessor = selectControl
        parser.AddParsedSubObject(selectItem)
        presentItem = __BuildControl__control29()
        parser.AddParsedSubObject(presentItem)
        absentItem = __BuildControl__control30()
        parser.AddParsedSubObject(absentItem)
        result = selectControl
        Return result
    End Function

    ''' <summary>
    ''' txtflytestR and txtflytestL are a standard pair with a 6-character limit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtflytestR() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtflytestR = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtflytestR"
        textBox.ID = "txtflytestR"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtflytestL() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtflytestL = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtflytestL"
        textBox.ID = "txtflytestL"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' txtrandomR and txtrandomL are another standard pair. Every text box so far uses the same
    ''' limit, so the form accepts short entries only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtrandomR() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtrandomR = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtrandomR"
        textBox.ID = "txtrandomR"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtrandomL() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtrandomL = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtrandomL"
        textBox.ID = "txtrandomL"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Unlike the paired boxes, this one allows 50 characters and takes 95% of its cell. That
    ''' leaves room for a longer free-text entry.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtpbctDis() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtpbctDis = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtpbctDis"
        textBox.ID = "txtpbctDis"
        ' The limit of 50 is enforced by the browser through the rendered maxlength attribute.
        textBox.MaxLength = 50
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' txtpbctNear uses the same 50-character, 95%-width settings as txtpbctDis.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtpbctNear() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtpbctNear = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtpbctNear"
        textBox.ID = "txtpbctNear"
        textBox.MaxLength = 50
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Same 50-character, 95%-width text box as the two above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtworthdot() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtworthdot = textBox
        textBox.TemplateControl = Me
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        ' This attribute is written onto the input tag unchanged.
        DirectCast(textBox, IAttributeAccessor).SetAttribute("rowspan", "3")
        textBox.Name = "txtworthdot"
        textBox.ID = "txtworthdot"
        textBox.MaxLength = 50
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Table cell fixed at 40px wide. Its only child is a single space literal, so the cell renders
    ''' without visible content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width:40px;")
        Dim parser As IParserAccessor = cell
        ' A literal child becomes plain text inside the td when the cell renders.
        parser.AddParsedSubObject(New LiteralControl(" "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Spacer cell with no width attribute. Its three non-breaking spaces are not collapsed by the
    ''' browser, so they hold the cell open.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Label cell for the OD row. The style15 class and a 20px width are copied to the td tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width:20px;")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style15 ")
        Dim parser As IParserAccessor = cell
        ' The non-breaking spaces around the label pad it on both sides. Ordinary spaces would
        ' collapse into one.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;OD&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Text box sized in pixels rather than percent, so its width does not depend on the cell. Only
    ''' ID is set here; there is no Name assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR1() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtextrocR1 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtextrocR1"
        ' The browser stops entry after 6 characters.
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Wraps txtextrocR1 in its own cell. Building the box inside this method ties its creation to
    ''' the cell that holds it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim textBox As HtmlInputText = __BuildControltxtextrocR1()
        Dim parser As IParserAccessor = cell
        ' Adding the box as the cell's only child makes the td render just the input tag.
        parser.AddParsedSubObject(textBox)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Cell holding a single non-breaking space, used as an empty placeholder inside a row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Fills a row by adding to the Cells collection passed in. The caller hands over the row's own
    ''' collection, so the cell becomes that row's child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal cells As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control42()
        cells.Add(cell)
    End Sub

    ''' <summary>
    ''' Creates an empty row, then lets control41 add its one placeholder cell. The row is returned
    ''' with that cell already attached.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control41(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' This box sets Name as well as ID, and applies its style before MaxLength. Both values still
    ''' appear on the rendered tag.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR2() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtextrocR2 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtextrocR2"
        textBox.ID = "txtextrocR2"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Built like the other txtextroc boxes, but its limit is 5 characters instead of 6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR3() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtextrocR3 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtextrocR3"
        ' The limit of 5 is one character shorter than its neighbours R2 and R4.
        textBox.MaxLength = 5
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Fourth box of the right-hand group, with a 6-character limit and 40px width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR4() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtextrocR4 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtextrocR4"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Places three text boxes in one cell, separated by literal spacing. Render order is: padding,
    ''' R2, nine non-breaking spaces, R3, padding, R4. The order of the AddParsedSubObject calls
    ''' sets the on-screen order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim secondBox, thirdBox, fourthBox As HtmlInputText
        Dim parser As IParserAccessor = cell
        ' The line break and indentation in this literal render as whitespace that the browser
        ' collapses to one space. Only the &nbsp; entities add fixed gaps.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                        "))
        secondBox = __BuildControltxtextrocR2()
        parser.AddParsedSubObject(secondBox)
        ' Nine non-breaking spaces set the visible gap between R2 and R3.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))
        thirdBox = __BuildControltxtextrocR3()
        parser.AddParsedSubObject(thirdBox)
        ' Padding before R4. As above, only the three &nbsp; entities keep their width.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        &nbsp;&nbsp;&nbsp; "))
        fourthBox = __BuildControltxtextrocR4()
        parser.AddParsedSubObject(fourthBox)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds the three-box cell from control45 to the row collection it is given.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control44(ByVal cells As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control45()
        cells.Add(cell)
    End Sub

    ''' <summary>
    ''' Builds a row and fills it through control44. The row ends up with one cell holding
    ''' txtextrocR2, R3 and R4.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control44(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Cell whose content comes from the page's stored resource text rather than an inline string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        ' CreateResourceBasedLiteralControl reads a block of markup held as a resource. The
        ' numeric arguments select that block, and the True flag marks it as ASCII-only text.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84318, 458, True))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Another 40px, 6-character box. It has only an ID set, like txtextrocR1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR8() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtextrocR8 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtextrocR8"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Wraps txtextrocR8 as the only child of a new cell, the same way control37 wraps R1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim textBox As HtmlInputText = __BuildControltxtextrocR8()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Label cell for the OS side, styled with the same style15 class as the OD label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style15 ")
        Dim parser As IParserAccessor = cell
        ' Four leading non-breaking spaces here against three in the OD label. The extra space
        ' shifts this label's position relative to OD.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;OS&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' First box on the OS side, built like txtextrocR1: 40px wide, 6-character limit, ID only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL1() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtextrocL1 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        ' Page code finds this control through the txtextrocL1 field assigned above.
        textBox.ID = "txtextrocL1"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

End Class
End Namespace
