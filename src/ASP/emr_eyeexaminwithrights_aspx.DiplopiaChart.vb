' Builds one section of the page's server control tree: an outer bordered table, Table5, whose
' first row ends in two cells that each wrap an inner table (Table6 and Table7) of small text
' inputs, plus a separate image control. Each builder creates one control, stores it in the
' matching page field when there is one, sets its ID and attributes, and then fills it by calling
' the builders for its children. Children are attached through IParserAccessor.AddParsedSubObject
' or the Rows and Cells collections in the order they are built, and that order is the rendered
' HTML order. A page field such as Me.Table6 or Me.txtextrocR5 is only set once its builder runs,
' so each field is Nothing until the part of the tree holding it has been built.
Namespace ASP
Partial Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Cell whose only child is the input returned by __BuildControltxtextrocL1.
    ''' DebuggerNonUserCode makes the debugger step over this and every other builder here when only
    ''' user code is being debugged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL1

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Spacer cell whose only content is three non-breaking spaces, which give it the width of
    ''' three characters instead of letting it render empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;"))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Same three-space spacer as __BuildControl__control52, but an inline style also fixes it at
    ''' 20px; it is the last column of its row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20px;")

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;"))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the row from __BuildControl__control46 with six cells, left to right in call order:
    ''' the cells from __BuildControl__control48, 49 and 50, then the L1 input cell, then the two
    ''' spacers. Reordering the Add calls reorders the rendered columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control48

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control49

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control50

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control51

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control52

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control53

        __ctrl.Add(__ctrl6)

    End Sub

    ''' <summary>
    ''' Creates an empty row and hands its Cells collection to __BuildControl__control47, so the
    ''' cells are attached directly to this row instance before it is returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control47(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the txtextrocR5 input and stores it in the page field before setting anything else,
    ''' so the field and the control tree refer to the same object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR5() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocR5 = __ctrl

        ' Writes type="text" into the attribute collection so it appears explicitly on the
        ' rendered input tag.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        ' The posted form field name is derived from this ID, and the posted value is loaded back
        ' into txtextrocR5 through that name on postback; changing the ID changes which posted
        ' value the control receives.
        __ctrl.ID = "txtextrocR5"

        ' The inline style fixes the box at 40px, the same width used for every input in this
        ' section.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        ' MaxLength renders as the maxlength attribute, so the browser stops typing after 6
        ' characters; the limit is applied in the browser only.
        __ctrl.MaxLength = 6

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocR6 the same way as R5: page field assigned first, then the fixed ID, a
    ''' 6-character limit and a 40px width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR6() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocR6 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocR6"

        __ctrl.MaxLength = 6

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocR7 with the same ID, width and length settings as R5 and R6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocR7() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocR7 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocR7"

        __ctrl.MaxLength = 6

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell that lays out R5, R6 and R7 on one line. The literals render as written, and the
    ''' browser collapses each run of CR/LF and indentation into one space while keeping every
    ''' &amp;nbsp;, so the gaps come to three space widths before R5 (2 + 1), six between R5 and R6,
    ''' and seven between R6 and R7 (1 + 5 + 1).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' ColSpan = 3 makes this single cell cover the first three columns of the six-column row
        ' above it.
        __ctrl.ColSpan = 3

        ' The parser accessor is taken once because several children follow; each
        ' AddParsedSubObject call appends to the end of the cell's children, so the calls must
        ' stay in this order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocR5

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocR6

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        &nbsp;&nbsp;&nbsp;&nbsp;&nbsp; "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocR7

        __parser.AddParsedSubObject(__ctrl3)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Gives the row from __BuildControl__control54 its only cell, the three-column cell holding
    ''' R5, R6 and R7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control56

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for the R5–R7 cell; the cells are added through __BuildControl__control55 before
    ''' the row is returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control55(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell with no children, rendered as an empty td.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the single empty cell to the last row of Table6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control59

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for the empty last row of Table6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control58(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds Table6's five rows top to bottom: the rows from __BuildControl__control40 and
    ''' control43, then the L1 row, the R5–R7 row and the empty row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control40

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control43

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control46

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control54

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control57

        __ctrl.Add(__ctrl5)

    End Sub

    ''' <summary>
    ''' Builds Table6 and assigns Me.Table6 before setting its properties, so the field refers to
    ''' the fully configured table once this returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTable6() As System.Web.UI.HtmlControls.HtmlTable

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTable()

        Me.Table6 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "HundredPerW")

        __ctrl.ID = "Table6"

        ' Zero padding and spacing render as cellpadding="0" and cellspacing="0", so the gaps
        ' inside the table come only from the spacer cells and the &nbsp; literals.
        __ctrl.CellPadding = 0

        __ctrl.CellSpacing = 0

        ' Width renders a width="75%" attribute, but the inline style set next also declares
        ' width: 100%, and in browsers a style declaration takes precedence over the
        ' presentational width attribute.
        __ctrl.Width = "75%"

        ' This style sets only a border width and no border style, so with the CSS default border
        ' style of none the inner table draws no border.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", " border-width: thin; width: 100%;")

        ' Rows are added after the table's own properties are set; because they go into this
        ' table's Rows collection, they render inside it.
        Me.__BuildControl__control39(__ctrl.Rows)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell that nests Table6; the literals on either side hold only a line break and indentation,
    ''' which render as whitespace around the inner table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))

        ' Calling __BuildControlTable6 here is also what assigns Me.Table6, so that field stays
        ' Nothing until this cell is built.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTable = Me.__BuildControlTable6

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                   "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell holding one non-breaking space, which keeps the otherwise empty first row of Table7
    ''' from rendering with no content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the single non-breaking-space cell to the first row of Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control63(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control64

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for the first row of Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control63(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL2 with a fixed ID, a 6-character limit and a 40px width, assigning the page
    ''' field first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL2() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL2 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL2"

        __ctrl.MaxLength = 6

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL3 with the same settings as L2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL3() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL3 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL3"

        __ctrl.MaxLength = 6

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL4 with the same settings as L2 and L3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL4() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL4 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL4"

        __ctrl.MaxLength = 6

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Holds L2, L3 and L4 on one line, but unlike the R5–R7 cell it has no ColSpan and so fills
    ''' one column. After whitespace collapsing, the gaps are three space widths before L2, nine
    ''' between L2 and L3, and five between L3 and L4 (1 + 3 + 1).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL2

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL3

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            &nbsp;&nbsp;&nbsp; "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL4

        __parser.AddParsedSubObject(__ctrl3)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the L2–L4 cell as the only cell of its row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control67

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for the L2–L4 row, the second row of Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control66(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' The cell's literal content comes from the page's resource data through
    ''' CreateResourceBasedLiteralControl, where the two numbers give its offset and length and True
    ''' marks the text as ASCII-only, so the text itself cannot be edited in this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(Me.CreateResourceBasedLiteralControl(84776, 465, True))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL8 with a fixed ID, a 40px width and a 6-character limit; the page field is
    ''' assigned before the properties are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL8() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL8 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL8"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        __ctrl.MaxLength = 6

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell whose only child is the L8 input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL8

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Three-space spacer cell, the same as __BuildControl__control52.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;"))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Three-space spacer fixed at 20px, the same as __BuildControl__control53.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20px;")

        CType(__ctrl,System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;"))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the third row of Table7 with four cells in this order: the resource text, the L8 input
    ''' and two spacers. The L1 row of Table6 has six cells instead, because it starts with three
    ''' cells built elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control70

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control71

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control72

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control73

        __ctrl.Add(__ctrl4)

    End Sub

    ''' <summary>
    ''' Row shell for the L8 row; its cells are added by __BuildControl__control69.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control69(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL5 with a fixed ID, a 40px width and a 6-character limit, assigning the page
    ''' field first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL5() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL5 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL5"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        __ctrl.MaxLength = 6

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL6 with the same settings as L5.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL6() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL6 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL6"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        __ctrl.MaxLength = 6

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtextrocL7 with the same settings as L5 and L6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtextrocL7() As System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputText()

        Me.txtextrocL7 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")

        __ctrl.ID = "txtextrocL7"

        __ctrl.MaxLength = 6

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width :40px;")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Three-column cell for L5, L6 and L7 that uses the same spacing pattern as the R5–R7 cell:
    ''' three space widths before L5, six between L5 and L6, and seven between L6 and L7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' Spans the first three of the four columns in the L8 row above it.
        __ctrl.ColSpan = 3

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL5

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;"))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL6

        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            &nbsp;&nbsp;&nbsp;&nbsp;&nbsp; "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtextrocL7

        __parser.AddParsedSubObject(__ctrl3)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the L5–L7 cell as the only cell of its row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control76

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for the L5–L7 row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control75(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Empty cell for the last row of Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the single empty cell to the last row of Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control79

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for the empty last row of Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control78(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds Table7's five rows top to bottom: the non-breaking-space row, the L2–L4 row, the
    ''' resource text and L8 row, the L5–L7 row and an empty row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control62

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control65

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control68

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control74

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control77

        __ctrl.Add(__ctrl5)

    End Sub

    ''' <summary>
    ''' Builds Table7 with the same class, zero padding and spacing, and width settings as Table6,
    ''' assigning Me.Table7 first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTable7() As System.Web.UI.HtmlControls.HtmlTable

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTable()

        Me.Table7 = __ctrl

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "HundredPerW")

        __ctrl.ID = "Table7"

        __ctrl.CellPadding = 0

        __ctrl.CellSpacing = 0

        __ctrl.Width = "75%"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", " border-width: thin; width: 100%;")

        Me.__BuildControl__control61(__ctrl.Rows)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell that nests Table7 between whitespace literals; building this cell is what assigns
    ''' Me.Table7.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTable = Me.__BuildControlTable7

        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                     "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Six cells for Table5's first row: the four from __BuildControl__control34 to control37, then
    ''' the cell holding Table6 and the cell holding Table7, so the two inner tables sit side by
    ''' side at the right end of the row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control33(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control34

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control35

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control36

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control37

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control38

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control60

        __ctrl.Add(__ctrl6)

    End Sub

    ''' <summary>
    ''' Row shell for Table5's content row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control33(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Empty cell for Table5's second row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the single empty cell to Table5's second row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control82

        __ctrl.Add(__ctrl1)

    End Sub

    ''' <summary>
    ''' Row shell for Table5's empty second row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As System.Web.UI.HtmlControls.HtmlTableRow

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control81(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Table5 gets two rows: the content row holding both inner tables, then a row with one empty
    ''' cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control31(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control32

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableRow = Me.__BuildControl__control80

        __ctrl.Add(__ctrl2)

    End Sub

    ''' <summary>
    ''' Top table of this section. Unlike Table6 and Table7, it also sets TemplateControl to the
    ''' page and adds border-style: solid, so it is the only table here whose border is drawn.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTable5() As System.Web.UI.HtmlControls.HtmlTable

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTable()

        Me.Table5 = __ctrl

        ' Sets TemplateControl so that this control is tied to the page it was built for.
        __ctrl.TemplateControl = Me

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "HundredPerW")

        __ctrl.ID = "Table5"

        __ctrl.CellPadding = 0

        __ctrl.CellSpacing = 0

        __ctrl.Width = "75%"

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 100%;")

        ' Rows are built last, so every nested control is created, and its page field assigned,
        ' only when this call reaches it.
        Me.__BuildControl__control31(__ctrl.Rows)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the imgDiplopiachart image and assigns the page field first; it is returned without
    ''' being attached to a parent here, so the caller decides where it sits in the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlimgDiplopiachart() As System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlImage()

        Me.imgDiplopiachart = __ctrl

        ' TemplateControl is set to the page, as on Table5; the Src below is a relative path, so
        ' where the image loads from depends on where the rendered page is served from.
        __ctrl.TemplateControl = Me

        __ctrl.Src = "../img/3x3.png"

        ' The class and data-init values are written as raw attributes and render unchanged on the
        ' img tag.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("class", "ImgDraw")

        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("data-init", "1")

        ' The fixed ID gives the image a known identifier that code on the page can use to look it
        ' up.
        __ctrl.ID = "imgDiplopiachart"

        Return __ctrl

    End Function

End Class
End Namespace
