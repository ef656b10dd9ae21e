Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "5"
        item.Text = "Year(s)"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds the ddlPgduration select and fills it with six options. Each option comes from its
    ''' own builder method, and the options are attached in the order of the calls below. That order
    ''' is the order in which they render, from top to bottom.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlPgduration() As HtmlSelect
        Dim result As HtmlSelect
        Dim dropDown As New HtmlSelect()
        ' The page field is pointed at the new instance before any setup. Code elsewhere in the
        ' page class that reads ddlPgduration then works with this exact control once it sits in
        ' the control tree.
        ddlPgduration = dropDown
        ' TemplateControl ties the select to this page as the template that contains it.
        dropDown.TemplateControl = Me
        dropDown.ID = "ddlPgduration"
        ' SetAttribute through IAttributeAccessor writes class and style as plain markup
        ' attributes. They render exactly as given, and nothing here checks that the CSS class
        ' names exist.
        DirectCast(dropDown, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(dropDown, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        dropDown.Name = "ddlPgduration"
        Dim item1 As ListItem = __BuildControl__control248()
        Dim item2, item3, item4, item5, item6 As ListItem
        ' On an HtmlSelect, AddParsedSubObject puts each ListItem into the Items collection. An
        ' option's index follows the call sequence: item1 is index 0 and item6 is index 5. To
        ' reorder the options, reorder these calls.
        Dim parser As IParserAccessor = dropDown
        parser.AddParsedSubObject(item1)
        item2 = __BuildControl__control249()
        parser.AddParsedSubObject(item2)
        item3 = __BuildControl__control250()
        parser.AddParsedSubObject(item3)
        item4 = __BuildControl__control251()
        parser.AddParsedSubObject(item4)
        item5 = __BuildControl__control252()
        parser.AddParsedSubObject(item5)
        item6 = __BuildControl__control253()
        parser.AddParsedSubObject(item6)
        result = dropDown
        Return result
    End Function

    ''' <summary>
    ''' First option of ddlpgtype. Selected = True makes it the initial choice, so the select posts
    ''' "0" until the user picks another entry. Callers can compare ddlpgtype.Value against "0" to
    ''' detect that nothing was chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control254() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "select"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' The options valued "1" to "5" start here. The server reads the value, not the label, so a
    ''' label can be reworded freely. Changing a value changes what any code comparing
    ''' ddlpgtype.Value receives.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "Single Vision(SV)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "Kryptok Bifocals(KBF)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "D Bifocal(DBF)"
        result = item
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "4"
        item.Text = "Progressive"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Last option of ddlpgtype, with value "5". The same string is the value of the "Year(s)"
    ''' option in ddlPgduration. The two do not clash, because each select posts its own field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control259() As ListItem
        Dim result As ListItem
        Dim item As New ListItem()
        item.Value = "5"
        item.Text = "Reading Glass"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds ddlpgtype the same way as ddlPgduration. It differs in width (80% instead of 100%)
    ''' and in its options, the first of which is preselected with value "0".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlpgtype() As HtmlSelect
        Dim result As HtmlSelect
        Dim dropDown As New HtmlSelect()
        ' As with ddlPgduration, the field is set before configuration, so later property changes
        ' apply to the instance code-behind sees.
        ddlpgtype = dropDown
        dropDown.TemplateControl = Me
        dropDown.ID = "ddlpgtype"
        DirectCast(dropDown, IAttributeAccessor).SetAttribute("class", "dropdownh")
        DirectCast(dropDown, IAttributeAccessor).SetAttribute("style", "width: 80%;")
        dropDown.Name = "ddlpgtype"
        Dim item1 As ListItem = __BuildControl__control254()
        Dim item2, item3, item4, item5, item6 As ListItem
        Dim parser As IParserAccessor = dropDown
        parser.AddParsedSubObject(item1)
        item2 = __BuildControl__control255()
        parser.AddParsedSubObject(item2)
        item3 = __BuildControl__control256()
        parser.AddParsedSubObject(item3)
        item4 = __BuildControl__control257()
        parser.AddParsedSubObject(item4)
        item5 = __BuildControl__control258()
        parser.AddParsedSubObject(item5)
        item6 = __BuildControl__control259()
        parser.AddParsedSubObject(item6)
        result = dropDown
        Return result
    End Function

    ''' <summary>
    ''' Spacer cell 40px wide. Its single space gives it content, so it still renders as a cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width:40px;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(" "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Cell holding three non-breaking spaces. Unlike ordinary spaces, these do not collapse in
    ''' HTML, so they keep a small visible gap.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Label cell showing "OD" in class style15, padded with non-breaking spaces on both sides. The
    ''' padded text cannot wrap, so the browser treats the 20px width as a minimum and widens the
    ''' cell to fit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control265() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width:20px;")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style15 ")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;OD&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds txtRetinoR1, a 40px text box. MaxLength renders as the maxlength attribute, which
    ''' only stops typing past six characters in the browser. A posted value is not length-checked
    ''' by this control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR1() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        ' The field is assigned first, so code-behind reading txtRetinoR1.Value reads this
        ' instance.
        txtRetinoR1 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR1"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Wraps txtRetinoR1 in a cell of its own, with no spacing literals around it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim textBox As HtmlInputText = __BuildControltxtRetinoR1()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Cell whose only content is one non-breaking space. It is the single cell of the spacer row
    ''' built by the next two methods.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Fills the collection it receives instead of returning a cell. The caller passes row.Cells,
    ''' so the cell lands in that row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control270(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control271()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' Spacer row: a single cell with a non-breaking space. It becomes the first row of Table3 and
    ''' holds no input.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control270(row.Cells)
        result = row
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR2() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR2 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.Name = "txtRetinoR2"
        textBox.ID = "txtRetinoR2"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Same shape as the other retinoscopy boxes: 40px wide and at most six characters. Setting
    ''' MaxLength before or after the style makes no difference, because both only set attributes
    ''' that render together.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR3() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR3 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR3"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR4() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR4 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR4"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Builds one cell that holds txtRetinoR2, R3 and R4 side by side. The gaps between the boxes
    ''' come from runs of non-breaking spaces: nine between R2 and R3, and three before R4. The
    ''' line-break-and-indent text in the literals collapses to single spaces in HTML.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control274() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim textBox1, textBox2, textBox3 As HtmlInputText
        Dim parser As IParserAccessor = cell
        ' Only the two leading non-breaking spaces move R2 visibly. The CR LF and indentation that
        ' follow them collapse.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                                            "))
        textBox1 = __BuildControltxtRetinoR2()
        parser.AddParsedSubObject(textBox1)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))
        textBox2 = __BuildControltxtRetinoR3()
        parser.AddParsedSubObject(textBox2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;&nbsp;&nbsp; "))
        textBox3 = __BuildControltxtRetinoR4()
        parser.AddParsedSubObject(textBox3)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds the three-box cell as the only cell of its row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control273(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control274()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' Row holding txtRetinoR2 to R4. It is the second row added to Table3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control272() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control273(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' The cell's markup comes from the page's string resource through
    ''' CreateResourceBasedLiteralControl, not from an inline literal. Its text is edited in that
    ''' resource, and the arguments select the slice of it that is used.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(130692, 534, True))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds txtRetinoR8 with the same 40px, six-character setup as the other retinoscopy boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR8() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR8 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR8"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' txtRetinoR8 sits in the second column of its row, directly after the resource-text cell.
        Dim textBox As HtmlInputText = __BuildControltxtRetinoR8()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' "OS" label cell in class style15. It has four leading non-breaking spaces against the three
    ''' of the OD label, so the label sits slightly further right.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("class", "style15 ")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;OS&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL1() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoL1 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoL1"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' txtRetinoL1 fills the fourth column, right after the OS label. This mirrors R8's place
        ' after the resource-text cell.
        Dim textBox As HtmlInputText = __BuildControltxtRetinoL1()
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(textBox)
        result = cell
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Second trailing spacer, fixed at 20px wide like the OD label cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        DirectCast(cell, IAttributeAccessor).SetAttribute("style", "width:20px;")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Adds this row's cells in column order: resource-text cell, txtRetinoR8, OS label,
    ''' txtRetinoL1 and two spacers. With six cells it is the widest row of Table3, so it defines
    ''' the table's six-column grid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control276(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control277()
        __ctrl.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control278()
        __ctrl.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control279()
        __ctrl.Add(cell3)
        Dim cell4 As HtmlTableCell = __BuildControl__control280()
        __ctrl.Add(cell4)
        Dim cell5 As HtmlTableCell = __BuildControl__control281()
        __ctrl.Add(cell5)
        Dim cell6 As HtmlTableCell = __BuildControl__control282()
        __ctrl.Add(cell6)
    End Sub

    ''' <summary>
    ''' Row with R8, the OS label and L1. It is the third row added to Table3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control276(row.Cells)
        result = row
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR5() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR5 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR5"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR6() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR6 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR6"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoR7() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoR7 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoR7"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Cell for txtRetinoR5 to R7. ColSpan 3 makes it cover the first three of the six columns set
    ''' by the OS-label row. Spacing here is six non-breaking spaces between R5 and R6 and five
    ''' before R7, against nine and three in the R2 to R4 cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ColSpan = 3
        Dim textBox1, textBox2, textBox3 As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                                            "))
        textBox1 = __BuildControltxtRetinoR5()
        parser.AddParsedSubObject(textBox1)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))
        textBox2 = __BuildControltxtRetinoR6()
        parser.AddParsedSubObject(textBox2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;&nbsp;&nbsp;&nbsp;&nbsp; "))
        textBox3 = __BuildControltxtRetinoR7()
        parser.AddParsedSubObject(textBox3)
        result = cell
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control284(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control285()
        __ctrl.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control284(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Empty cell. It is the only cell of the last row added to Table3, so that row has no content.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        result = cell
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control287(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control288()
        __ctrl.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control287(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Adds Table3's five rows in display order: spacer, R2 to R4, the R8/OS/L1 row, R5 to R7, and
    ''' the empty row. Changing the order of the calls moves the rows on screen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control268(ByVal __ctrl As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control269()
        __ctrl.Add(row1)
        Dim row2 As HtmlTableRow = __BuildControl__control272()
        __ctrl.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control275()
        __ctrl.Add(row3)
        Dim row4 As HtmlTableRow = __BuildControl__control283()
        __ctrl.Add(row4)
        Dim row5 As HtmlTableRow = __BuildControl__control286()
        __ctrl.Add(row5)
    End Sub

    ''' <summary>
    ''' Builds Table3 and stores it in the page field of the same name, so code-behind can reach it
    ''' directly.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable3() As HtmlTable
        Dim result As HtmlTable
        Dim table As New HtmlTable()
        Table3 = table
        DirectCast(table, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        table.ID = "Table3"
        table.CellPadding = 0
        table.CellSpacing = 0
        ' Width renders as the width attribute. The inline style set next also declares width:
        ' 100%, and browsers give the inline style precedence, so changing this property alone has
        ' no visible effect.
        table.Width = "75%"
        DirectCast(table, IAttributeAccessor).SetAttribute("style", " border-width: thin; width: 100%;")
        ' Rows are added last, after the table's own attributes are in place.
        __BuildControl__control268(table.Rows)
        result = table
        Return result
    End Function

    ''' <summary>
    ''' Cell that hosts Table3. The whitespace literals before and after it only format the markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim table As HtmlTable
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        table = __BuildControlTable3()
        parser.AddParsedSubObject(table)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Cell with a single non-breaking space for another one-cell spacer row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        result = cell
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control292(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control293()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' Spacer row with one cell, built the same way as the first row of Table3.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As HtmlTableRow
        Dim result As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control292(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Builds txtRetinoL2, the first of the three L boxes that pair with txtRetinoR2 to R4, with
    ''' the same 40px, six-character setup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL2() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoL2 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoL2"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL3() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoL3 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoL3"
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        textBox.MaxLength = 6
        result = textBox
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRetinoL4() As HtmlInputText
        Dim result As HtmlInputText
        Dim textBox As New HtmlInputText()
        txtRetinoL4 = textBox
        DirectCast(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.ID = "txtRetinoL4"
        textBox.MaxLength = 6
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "width :40px;")
        result = textBox
        Return result
    End Function

    ''' <summary>
    ''' Cell holding txtRetinoL2 to L4, spaced like the R2 to R4 cell: nine non-breaking spaces,
    ''' then three. In matching columns, the two groups line up box for box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As HtmlTableCell
        Dim result As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim textBox1, textBox2, textBox3 As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;" & vbCrLf & "                                                            "))
        textBox1 = __BuildControltxtRetinoL2()
        parser.AddParsedSubObject(textBox1)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))
        textBox2 = __BuildControltxtRetinoL3()
        parser.AddParsedSubObject(textBox2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;&nbsp;&nbsp; "))
        textBox3 = __BuildControltxtRetinoL4()
        parser.AddParsedSubObject(textBox3)
        result = cell
        Return result
    End Function

End Class
End Namespace
