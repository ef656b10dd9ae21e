Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Fills the row made by __BuildControl__control294 with the single cell from
    ''' __BuildControl__control296. Builders that take a cell collection write into the row they are
    ''' handed and return nothing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control295(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control296()
        cells.Add(cell1)
    End Sub

    ''' <summary>
    ''' Builds the second row of Table4. It creates an empty row and passes its Cells collection to
    ''' __BuildControl__control295 to populate.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control295(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds a cell whose only content is static markup read from the page's string resource
    ''' through CreateResourceBasedLiteralControl, rather than from a string literal in this code.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(CreateResourceBasedLiteralControl(131226, 534, True))
        Return cell
    End Function

    ''' <summary>
    ''' Builds txtRetinoL8: a text input with a 40px width and a six-character cap, stored in its
    ''' page field. Unlike the SC boxes further down, it sets neither TemplateControl nor Name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL8() As HtmlInputText
        Dim input As New HtmlInputText()
        txtRetinoL8 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtRetinoL8"
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width :40px;")
        input.MaxLength = 6
        Return input
    End Function

    ''' <summary>
    ''' Wraps txtRetinoL8 in a td. Adding it through IParserAccessor makes the input a child of the
    ''' cell, so it renders inside that cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim retino8 As HtmlInputText = __BuildControltxtRetinoL8()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(retino8)
        Return cell
    End Function

    ''' <summary>
    ''' Spacer cell whose three non-breaking spaces keep it visibly wide even though it holds no
    ''' input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control301() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;"))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control302() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' Pins the spacer column at 20px. The &nbsp; content keeps the cell from collapsing.
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width:20px;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;"))
        Return cell
    End Function

    ''' <summary>
    ''' Fills Table4's third row with four cells, left to right: the resource text, the txtRetinoL8
    ''' box and two spacers. The order of the Add calls is the column order in the rendered row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control298(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control299()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control300()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control301()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control302()
        cells.Add(cell4)
    End Sub

    ''' <summary>
    ''' Builds Table4's third row by handing its Cells collection to __BuildControl__control298.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control298(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds txtRetinoL5. txtRetinoL6 and txtRetinoL7 below share its settings, and all three are
    ''' placed together in one cell by __BuildControl__control305.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL5() As HtmlInputText
        Dim input As New HtmlInputText()
        txtRetinoL5 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtRetinoL5"
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width :40px;")
        input.MaxLength = 6
        Return input
    End Function

    ''' <summary>
    ''' This builder sets MaxLength before the style, the reverse of txtRetinoL5. The rendered input
    ''' is the same either way.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL6() As HtmlInputText
        Dim input As New HtmlInputText()
        txtRetinoL6 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtRetinoL6"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width :40px;")
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL7() As HtmlInputText
        Dim input As New HtmlInputText()
        txtRetinoL7 = input
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.ID = "txtRetinoL7"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width :40px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds one cell holding txtRetinoL5, L6 and L7 in sequence, separated by literal runs of
    ''' non-breaking spaces. Children render in the order they are added, so moving an
    ''' AddParsedSubObject call moves that box on screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control305() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' ColSpan 3 lets this single cell cover three of the four columns laid out by the row
        ' above it.
        cell.ColSpan = 3
        Dim retino5, retino6, retino7 As HtmlInputText
        Dim parser As IParserAccessor = cell
        ' The line breaks and indentation inside these literals render as whitespace, which the
        ' browser collapses to one space. Only the &nbsp; entities give fixed spacing.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                                            "))
        retino5 = __BuildControltxtRetinoL5()
        parser.AddParsedSubObject(retino5)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))
        retino6 = __BuildControltxtRetinoL6()
        parser.AddParsedSubObject(retino6)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;&nbsp;&nbsp;&nbsp;&nbsp; "))
        retino7 = __BuildControltxtRetinoL7()
        parser.AddParsedSubObject(retino7)
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control304(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control305()
        cells.Add(cell1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control303() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control304(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds an empty td. Row __BuildControl__control306 holds only this cell, so Table4 ends with
    ''' a blank row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control308() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control307(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control308()
        cells.Add(cell1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control306() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control307(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Adds Table4's five rows top to bottom, taken from __BuildControl__control291, 294, 297, 303
    ''' and 306. The order of the Add calls is the display order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control290(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control291()
        rows.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control294()
        rows.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control297()
        rows.Add(row3)
        Dim row4 As HtmlTableRow = __BuildControl__control303()
        rows.Add(row4)
        Dim row5 As HtmlTableRow = __BuildControl__control306()
        rows.Add(row5)
    End Sub

    ''' <summary>
    ''' Builds Table4 and stores it in the Table4 field before its rows are built. Once this
    ''' returns, the field refers to the finished table.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable4() As HtmlTable
        Dim table As New HtmlTable()
        Table4 = table
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "Table4"
        table.CellPadding = 0
        table.CellSpacing = 0
        ' The Width attribute says 75%, but the inline style sets width: 100%. Inline CSS outranks
        ' the presentational attribute, so the table fills its containing cell.
        table.Width = "75%"
        ' The style gives a border width but no border style, and CSS draws no border unless a
        ' style is given. Table2 below sets both.
        DirectCast(table, IAttributeAccessor).SetAttribute("style", " border-width: thin; width: 100%;")
        __BuildControl__control290(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Builds the sixth cell of Table2's first row, which holds Table4 between two whitespace
    ''' literals. Table4's full width is therefore measured against this cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim innerTable As HtmlTable
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                      "))
        innerTable = __BuildControlTable4()
        parser.AddParsedSubObject(innerTable)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                  "))
        Return cell
    End Function

    ''' <summary>
    ''' Populates Table2's first row with six cells in column order. The last cell holds the nested
    ''' Table4.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control263()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control264()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control265()
        cells.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control266()
        cells.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control267()
        cells.Add(cell5)
        Dim cell6 As HtmlTableCell = __BuildControl__control289()
        cells.Add(cell6)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control262(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds an empty cell, the only content of Table2's second row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control311() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control310(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control311()
        cells.Add(cell1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control309() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control310(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Gives Table2 two rows: the six-cell content row, then a trailing row with one empty cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control260(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control261()
        rows.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control309()
        rows.Add(row2)
    End Sub

    ''' <summary>
    ''' Builds Table2 and sets its TemplateControl to the page. All of its rows, including the
    ''' nested Table4, are created during this one call, before the table is returned.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable2() As HtmlTable
        Dim table As New HtmlTable()
        Table2 = table
        table.TemplateControl = Me
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "Table2"
        table.CellPadding = 0
        table.CellSpacing = 0
        table.Width = "75%"
        DirectCast(table, IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 100%;")
        __BuildControl__control260(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Builds the chkboxdry checkbox. It shares the dropdownh class with the drop-down lists, so
    ''' any style rule for that class applies to it too.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkboxdry() As HtmlInputCheckBox
        Dim check As New HtmlInputCheckBox()
        chkboxdry = check
        check.TemplateControl = Me
        ' Setting type explicitly repeats what HtmlInputCheckBox already renders, so the emitted
        ' element is the same either way.
        DirectCast(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "chkboxdry"
        DirectCast(check, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(check, IAttributeAccessor).SetAttribute("style", "margin-top: 4px")
        Return check
    End Function

    ''' <summary>
    ''' Builds the Checkboxdialted checkbox with the same settings as chkboxdry; only the ID and
    ''' field differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlCheckboxdialted() As HtmlInputCheckBox
        Dim check As New HtmlInputCheckBox()
        Checkboxdialted = check
        check.TemplateControl = Me
        DirectCast(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "Checkboxdialted"
        DirectCast(check, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(check, IAttributeAccessor).SetAttribute("style", "margin-top: 4px")
        Return check
    End Function

    ''' <summary>
    ''' Builds the txtadviceDial text area. Its ID is txtadviceDial, but its Name is set to
    ''' "txtadvice", the same Name value given to the txtadvice area.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtadviceDial() As HtmlTextArea
        Dim area As New HtmlTextArea()
        txtadviceDial = area
        area.TemplateControl = Me
        area.ID = "txtadviceDial"
        DirectCast(area, IAttributeAccessor).SetAttribute("class", "NoVal")
        area.Cols = 20
        DirectCast(area, IAttributeAccessor).SetAttribute("maxlength", "500")
        area.Name = "txtadvice"
        ' The 100% width and 110px height come from this style. Rows = 1 and Cols = 20 below
        ' provide only the fallback size.
        DirectCast(area, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 110px; margin-top: 3px;")
        area.Rows = 1
        Return area
    End Function

    ''' <summary>
    ''' Builds the Hidden7 hidden input, which carries a value through the form post without
    ''' displaying it. No value is set here, so it starts empty until other code fills it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden7() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden7 = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "Hidden7"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds txtsphSCR: six characters, -30 to 30 attributes and 38px width. Unlike the Retino
    ''' boxes, it sets both TemplateControl and Name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphSCR() As HtmlInputText
        Dim input As New HtmlInputText()
        txtsphSCR = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtsphSCR"
        input.ID = "txtsphSCR"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("min", "-30")
        DirectCast(input, IAttributeAccessor).SetAttribute("max", "30")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width:38px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds Hidden8 in the same way as Hidden7, with only the ID differing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden8() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden8 = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "Hidden8"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds txtcylSCR with the same cap, bounds and width as txtsphSCR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylSCR() As HtmlInputText
        Dim input As New HtmlInputText()
        txtcylSCR = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtcylSCR"
        input.ID = "txtcylSCR"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("min", "-30")
        DirectCast(input, IAttributeAccessor).SetAttribute("max", "30")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width:38px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds txtaxisSCR. Its three-character cap admits "180" but refuses a fourth character, and
    ''' it sets no min or max.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCR() As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisSCR = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxisSCR"
        input.ID = "txtaxisSCR"
        input.MaxLength = 3
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 43px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds ddldryaccpsphR with the shared drop-down settings: no items, skin applied first, auto
    ''' postback off and class dropdownh.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldryaccpsphR() As DropDownList
        Dim list As New DropDownList()
        ddldryaccpsphR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddldryaccpsphR"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        list.CssClass = "select "
        Return list
    End Function

    ''' <summary>
    ''' Builds txtaddSCR, matching txtsphSCR in cap, bounds and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddSCR() As HtmlInputText
        Dim input As New HtmlInputText()
        txtaddSCR = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaddSCR"
        input.ID = "txtaddSCR"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("min", "-30")
        DirectCast(input, IAttributeAccessor).SetAttribute("max", "30")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width:38px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds Hidden9, another empty hidden field set up like Hidden7.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden9() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden9 = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "Hidden9"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds ddldryaccpR, set up like ddldryaccpsphR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldryaccpR() As DropDownList
        Dim list As New DropDownList()
        ddldryaccpR = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddldryaccpR"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        list.CssClass = "select "
        Return list
    End Function

    ''' <summary>
    ''' Builds Hidden10, another empty hidden field set up like Hidden7.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden10() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden10 = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "Hidden10"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds txtsphSCL, the left-hand match of txtsphSCR, with the same six-character cap and -30
    ''' to 30 attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphSCL() As HtmlInputText
        Dim input As New HtmlInputText()
        txtsphSCL = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtsphSCL"
        input.ID = "txtsphSCL"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("min", "-30")
        DirectCast(input, IAttributeAccessor).SetAttribute("max", "30")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width:38px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds Hidden11, another empty hidden field set up like Hidden7.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden11() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden11 = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "Hidden11"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds txtcylSCL, the left-hand match of txtcylSCR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylSCL() As HtmlInputText
        Dim input As New HtmlInputText()
        txtcylSCL = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtcylSCL"
        input.ID = "txtcylSCL"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("min", "-30")
        DirectCast(input, IAttributeAccessor).SetAttribute("max", "30")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width:38px;")
        Return input
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisSCL() As HtmlInputText
        Dim input As New HtmlInputText()
        txtaxisSCL = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaxisSCL"
        input.ID = "txtaxisSCL"
        ' The cap here is six characters, against three for txtaxisSCR, so this box accepts an
        ' entry such as "180.50" that the right-hand axis box refuses.
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width: 43px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds ddldryaccpsphL, the left-hand match of ddldryaccpsphR, with identical settings apart
    ''' from the ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldryaccpsphL() As DropDownList
        Dim list As New DropDownList()
        ddldryaccpsphL = list
        list.TemplateControl = Me
        list.ApplyStyleSheetSkin(Me)
        list.ID = "ddldryaccpsphL"
        list.AutoPostBack = False
        DirectCast(list, IAttributeAccessor).SetAttribute("class", "dropdownh")
        list.CssClass = "select "
        Return list
    End Function

    ''' <summary>
    ''' Builds Hidden12, the last of the empty hidden fields, set up like Hidden7.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden12() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden12 = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "Hidden12"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds txtaddSCL, the left-hand match of txtaddSCR: six characters, -30 to 30 attributes and
    ''' 38px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddSCL() As HtmlInputText
        Dim input As New HtmlInputText()
        txtaddSCL = input
        input.TemplateControl = Me
        DirectCast(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtaddSCL"
        input.ID = "txtaddSCL"
        input.MaxLength = 6
        DirectCast(input, IAttributeAccessor).SetAttribute("min", "-30")
        DirectCast(input, IAttributeAccessor).SetAttribute("max", "30")
        DirectCast(input, IAttributeAccessor).SetAttribute("style", "width:38px;")
        Return input
    End Function

End Class
End Namespace
