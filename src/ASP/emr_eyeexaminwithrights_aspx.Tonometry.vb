Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds a server-side HTML table and a second block of rows as System.Web.UI.HtmlControls
    ''' objects. The rows hold text labels, numeric text boxes and dropdowns. Each leaf builder
    ''' creates one input or select, stores it in the matching page field so page code can read it
    ''' after postback, and sets its id, name, length limit and client attributes. Cell builders
    ''' wrap a leaf between whitespace literals, row builders fill a row's Cells collection, and the
    ''' table builder fills its Rows collection, so calls go top-down while each finished control is
    ''' returned upward. Children render in the exact order they are added, so reordering any add
    ''' call reorders the page markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim selectControl As HtmlSelect
        Dim parser As IParserAccessor = cell
        ' The literals before and after the dropdown only reproduce the markup's line break and
        ' indentation, so removing them changes whitespace in the output, not the layout.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                             "))
        ' __BuildControlSelcDuctRE builds the dropdown and returns it, and that same instance is
        ' added here, so whatever that builder stores and what renders in this cell are one
        ' object.
        selectControl = __BuildControlSelcDuctRE()
        parser.AddParsedSubObject(selectControl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtCctRE() As HtmlInputText
        ' The page field is assigned as soon as the box exists, so page code reading txtCctRE
        ' works on the instance that is rendered and posted.
        Dim input As New HtmlInputText()
        txtCctRE = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtCctRE"
        input.ID = "txtCctRE"
        ' MaxLength renders as the maxlength attribute, so the browser stops typing after three
        ' characters: "120" fits but a fourth digit is refused; nothing here checks the posted
        ' length on the server.
        input.MaxLength = 3
        ' The handler returns the result of the client-side NumbersOnly function, and a false
        ' result from onkeypress cancels the keystroke; NumbersOnly must be defined in the page's
        ' script or each keypress raises a script error.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event)")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        ' Unlike the other cells, this one adds no trailing literal, so the closing td follows the
        ' input directly; the rendered result is the same apart from whitespace.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        input = __BuildControltxtCctRE()
        parser.AddParsedSubObject(input)
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        ' The fixed 15px width and the non-breaking space keep this spacer column visible, because
        ' a cell with no content can collapse in the browser.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Return cell
    End Function

    ''' <summary>
    ''' The five Add calls set the column order left to right, and the other rows built here also
    ''' have five cells, so their columns line up with these.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control115()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control116()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control117()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control122()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control123()
        cells.Add(cell5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As HtmlTableRow
        Dim row As New HtmlTableRow()
        ' The row is created first and its own Cells collection is handed over, so control114
        ' attaches the cells straight to this row and returns nothing.
        __BuildControl__control114(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' No Align is set here, so the label keeps the cell's default alignment while the data
        ' cells beside it are centered.
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("LE"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtSchLE() As HtmlInputText
        Dim input As New HtmlInputText()
        ' Storing the box in txtSchLE before returning it gives page code a handle to the exact
        ' control that renders.
        txtSchLE = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtSchLE"
        input.ID = "txtSchLE"
        ' Setting onkeypress before MaxLength does not matter, because each setter writes its own
        ' attribute.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event)")
        ' Two characters allow values up to "99"; with the NumbersOnly handler also in place,
        ' typed input is limited to what that function permits.
        input.MaxLength = 2
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        input = __BuildControltxtSchLE()
        parser.AddParsedSubObject(input)
        ' The trailing literal holds two line breaks of indentation and renders as whitespace
        ' only.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                               " & vbCrLf & "                                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As ListItem
        ' As the first option with Selected set, "Select" with value "0" is what the dropdown
        ' shows and posts when the user never changes it.
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Select"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As ListItem
        Dim item As New ListItem()
        ' Values run 0 to 3 in the same order as the options are added, so each option's Value
        ' equals its index: "Patient" is index 1 with value "1".
        item.Value = "1"
        item.Text = "Patient"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Not Patient"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "Partially Patient"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSelcDuctLE() As HtmlSelect
        Dim selectControl As New HtmlSelect()
        ' The field is set before any option is added, so page code sees the same control that
        ' later holds all four options.
        SelcDuctLE = selectControl
        selectControl.ID = "SelcDuctLE"
        CType(selectControl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(selectControl, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        selectControl.Name = "SelcDuctRE"
        Dim item1 As ListItem = __BuildControl__control129()
        Dim item2, item3, item4 As ListItem
        ' HtmlSelect accepts only ListItem objects through AddParsedSubObject and appends each to
        ' its Items, so the order below gives index 0 "Select", 1 "Patient", 2 "Not Patient", 3
        ' "Partially Patient".
        Dim parser As IParserAccessor = selectControl
        parser.AddParsedSubObject(item1)
        item2 = __BuildControl__control130()
        parser.AddParsedSubObject(item2)
        item3 = __BuildControl__control131()
        parser.AddParsedSubObject(item3)
        item4 = __BuildControl__control132()
        parser.AddParsedSubObject(item4)
        Return selectControl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim selectControl As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        selectControl = __BuildControlSelcDuctLE()
        parser.AddParsedSubObject(selectControl)
        ' The closing literal starts with a space before the line break; it is whitespace only and
        ' does not change the cell's content.
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtCctLE() As HtmlInputText
        Dim input As New HtmlInputText()
        txtCctLE = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtCctLE"
        input.ID = "txtCctLE"
        ' Three characters, like txtCctRE in the row above, so both boxes in this column take the
        ' same length of entry.
        input.MaxLength = 3
        ' The leading space in the handler text is ignored by the script engine, so this behaves
        ' the same as the handler on the other boxes.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        input = __BuildControltxtCctLE()
        parser.AddParsedSubObject(input)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        ' This spacer matches the one in the row above but uses class style2, the class the other
        ' cells of this row also use.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control125(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control126()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control127()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control128()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control133()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control134()
        cells.Add(cell5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control125(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control105(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control106()
        rows.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control113()
        rows.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control124()
        rows.Add(row3)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltableTonoMetry1() As HtmlTable
        Dim table As New HtmlTable()
        tableTonoMetry1 = table
        ' Setting TemplateControl to the page makes the table resolve relative paths and templates
        ' against this page.
        table.TemplateControl = Me
        CType(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "tableTonoMetry1"
        ' CellPadding and CellSpacing of 0 render as table attributes, so cells sit edge to edge
        ' and the width of each column comes only from its content and the width styles.
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Width = "100%"
        ' The width is given both as the width attribute and as an inline style; where both apply,
        ' the browser gives the CSS style precedence.
        CType(table, IAttributeAccessor).SetAttribute("style", " width: 100%;")
        ' Rows are built only after the table's own attributes are set, and they go straight into
        ' table.Rows in the order control105 adds them.
        __BuildControl__control105(table.Rows)
        Return table
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        ' A lone non-breaking space keeps this leading cell from collapsing, so the cells after it
        ' stay in their columns.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtAConstplus() As HtmlInputText
        Dim input As New HtmlInputText()
        txtAConstplus = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtAConstplus"
        input.ID = "txtAConstplus"
        ' This box has no onkeypress handler, so unlike the NumbersOnly boxes any character can be
        ' typed, up to six, such as "118.40".
        input.MaxLength = 6
        ' The 25% width leaves room in the same cell for the label text and the second box that
        ' follows.
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 25%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtAConstPointVal() As HtmlInputText
        Dim input As New HtmlInputText()
        txtAConstPointVal = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtAConstPointVal"
        input.ID = "txtAConstPointVal"
        input.MaxLength = 2
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return NumbersOnly(event)")
        ' display:none hides the box on screen but leaves it in the form, so its value is still
        ' posted, and client script can show it by changing the style.
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 10%; display:none;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        Dim plusInput, pointInput As HtmlInputText
        Dim parser As IParserAccessor = cell
        ' The label text and both inputs share one cell, so the "A-Const +" label, the visible box
        ' and the hidden box render inline in that order.
        parser.AddParsedSubObject(New LiteralControl("A-Const +" & vbCrLf & "                                            "))
        plusInput = __BuildControltxtAConstplus()
        parser.AddParsedSubObject(plusInput)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                            "))
        pointInput = __BuildControltxtAConstPointVal()
        parser.AddParsedSubObject(pointInput)
        ' The two trailing spaces are plain whitespace after the hidden box and render as at most
        ' one space in HTML.
        parser.AddParsedSubObject(New LiteralControl("  "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control140() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        ' The "RE" and "LE" text in this header row sits over the two input columns of the rows
        ' that follow.
        parser.AddParsedSubObject(New LiteralControl("RE"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("LE"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control142() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        ' This spacer has the 15px width but no class, matching the other unclassed cells of this
        ' header row.
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control137(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control138()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control139()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control140()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control141()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control142()
        cells.Add(cell5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control137(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = cell
        ' Five non-breaking spaces give the first column a fixed minimum width in place of a
        ' label.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        ' The spaces around [V] are kept in the literal, so the label renders with a space on each
        ' side.
        parser.AddParsedSubObject(New LiteralControl(" [V] "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtREV() As HtmlInputText
        Dim input As New HtmlInputText()
        txtREV = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtREV"
        input.ID = "txtREV"
        ' Five characters allow an entry such as "12.25"; this box carries the NumTxt class in
        ' place of an onkeypress handler, so no script call is made on each keystroke.
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                             "))
        input = __BuildControltxtREV()
        parser.AddParsedSubObject(input)
        ' After the box come two non-breaking spaces and the letter D, followed by indentation
        ' whitespace.
        parser.AddParsedSubObject(New LiteralControl(" &nbsp;&nbsp; D" & vbCrLf & "                                              "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtLEV() As HtmlInputText
        Dim input As New HtmlInputText()
        txtLEV = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtCctRE"
        ' The ID is txtLEV, so server code and the field refer to the control by that identifier.
        input.ID = "txtLEV"
        ' Same five-character limit and NumTxt class as txtREV, so both boxes in this row accept
        ' entries of the same length.
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        input = __BuildControltxtLEV()
        parser.AddParsedSubObject(input)
        ' This cell ends with the same spacing and letter D as txtREV's cell, but without the
        ' trailing line break.
        parser.AddParsedSubObject(New LiteralControl(" &nbsp;&nbsp; D"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control144(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control145()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control146()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control147()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control148()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control149()
        cells.Add(cell5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As HtmlTableRow
        Dim row As New HtmlTableRow()
        ' As with the other rows, the empty row is created first and its Cells collection is
        ' filled in place by control144.
        __BuildControl__control144(row.Cells)
        Return row
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' This cell gets a class but no children, so it renders as an empty td that holds the
        ' first column of its row.
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        ' The [H] label cell matches the [V] one in class and alignment, so both labels line up in
        ' the same column.
        parser.AddParsedSubObject(New LiteralControl(" [H] "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtREH() As HtmlInputText
        Dim input As New HtmlInputText()
        txtREH = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtREH"
        input.ID = "txtREH"
        ' Five characters, the same limit as txtREV, so an entry such as "12.25" fits exactly.
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim input As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                             "))
        input = __BuildControltxtREH()
        parser.AddParsedSubObject(input)
        ' The same two non-breaking spaces and letter D follow the box as in txtREV's cell.
        parser.AddParsedSubObject(New LiteralControl(" &nbsp;&nbsp; D" & vbCrLf & "                                              "))
        Return cell
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtLEH() As HtmlInputText
        Dim input As New HtmlInputText()
        ' The field is assigned first, as in the other leaf builders, so page code reading txtLEH
        ' gets the rendered instance.
        txtLEH = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtLEH"
        input.ID = "txtLEH"
        ' Five characters and class NumTxt, matching txtLEV in the row above.
        input.MaxLength = 5
        CType(input, IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 60%;")
        Return input
    End Function
End Class
End Namespace
