Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a centred "style1" cell that holds the txtLEH input followed by the text D. Its
        ' place in the row is set by control151, which adds it as the fourth of five cells, not by
        ' anything in this method.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        ' The "td" tag name passed to the constructor is the element the cell renders as; passing
        ' "th" instead would make it a header cell.
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        ' HtmlTableCell has no property for class, so the class is written as a raw attribute
        ' through IAttributeAccessor and renders as class="style1". The stylesheet rule of that
        ' name decides how the cell looks.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        ' Children added through the parser accessor render in the order they are added, so the
        ' whitespace literal, the input and the unit text appear in that sequence.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        ' The input comes from its own builder method and becomes the cell's second child, between
        ' the two literals.
        temp0 = Me.__BuildControltxtLEH()

        __parser.AddParsedSubObject(temp0)
        ' The unit text follows the input inside the same cell: two spaces, two &nbsp; entities,
        ' then D. Changing this literal changes only the visible label, not the input.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  &nbsp;&nbsp; D"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a narrow spacer cell that closes the row. The same spacer shape, with class
        ' style2, width 15px and a single &nbsp;, ends each of the rows built by control151,
        ' control158, control165 and control172.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")
        ' The inline style pins this cell to 15px. An inline style takes precedence over a width
        ' that the style2 class might set.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The single &nbsp; gives the cell content, so it renders as a spacer rather than as an
        ' empty element.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control151(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the cell collection of the row built by control150 with five cells. The order of
        ' the Add calls is the left-to-right column order in the rendered table.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        ' The first three cells come from control152, control153 and control154, in that order.
        __ctrl1 = Me.__BuildControl__control152

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control153

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control154

        __ctrl.Add(__ctrl1)

        ' The txtLEH cell goes fourth and the 15px spacer goes fifth. This matches the column
        ' positions of the inputs and spacers in the rows that follow, so reordering these calls
        ' would misalign the columns.
        __ctrl1 = Me.__BuildControl__control155

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control156

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates an empty row and hands its own Cells collection to control151, which fills the
        ' row in place. Nothing is copied or returned from control151.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        ' Cells is the row's live collection, so each Add inside control151 places a cell directly
        ' in this row.
        Me.__BuildControl__control151(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds an empty first-column cell with class style2 and no children, so it renders as an
        ' empty <td class="style2"></td>. control158 places it in front of the row label, and
        ' control166, control173 and control180 build the same cell for the three rows after it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the label cell of the row, whose only child is the literal text " Axil Length ".
        ' The text is shown to the user, and no code reads it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Axil Length "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtALRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtALRE() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the txtALRE input. The page field is set before any attribute, so the field and
        ' the control placed in the tree are the same object, and server code that later reads
        ' Me.txtALRE sees this input and the value posted into it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtALRE = __ctrl

        ' The type attribute is set explicitly to text, so the element renders as a plain text
        ' box.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtALRE"
        ' ID is the name server code uses to find this input among the page's controls. It matches
        ' the field it is stored in.
        __ctrl.ID = "txtALRE"
        ' MaxLength renders as maxlength="5", which the browser enforces while the user types. For
        ' example, "23.45" fits exactly, and a sixth typed character such as in "23.456" is
        ' refused. Nothing in this method limits a value that reaches the server by another route.
        __ctrl.MaxLength = CType(5, Integer)
        ' The NumTxt class is set only on txtALRE, txtALLE and txtIolPower in this file. Any style
        ' or script keyed on that class therefore touches those three inputs and not the IOL power
        ' or A-Const inputs.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NumTxt")
        ' The 60% width is measured against the containing cell and leaves room beside the box for
        ' the MM text.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the third cell of the " Axil Length " row: a whitespace literal, the txtALRE
        ' input, then the text MM.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                             "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        ' Calling the input builder here is also the moment the txtALRE field is assigned. The
        ' field stays unset until the row that contains this cell is built.
        temp0 = Me.__BuildControltxtALRE()

        __parser.AddParsedSubObject(temp0)
        ' The MM label and its trailing whitespace render inside the same cell, after the box.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp; MM" & vbCrLf & "                                              "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtALLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtALLE() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the txtALLE input with the same settings as txtALRE: type text, a maximum of 5
        ' characters, the NumTxt class and 60% width. control162 places it in the fourth column,
        ' directly under the column that holds txtLEH in the row above.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtALLE = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtALLE"
        __ctrl.ID = "txtALLE"
        ' Same 5-character browser limit as txtALRE, so both columns accept values of the same
        ' length, such as "23.45".
        __ctrl.MaxLength = CType(5, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the fourth cell of the " Axil Length " row, which holds txtALLE followed by the
        ' text MM.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The leading whitespace literal has the same form as the one in control155, which keeps
        ' the rendered markup of the two columns alike.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        temp0 = Me.__BuildControltxtALLE()

        __parser.AddParsedSubObject(temp0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" &nbsp; MM"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the 15px spacer that ends the " Axil Length " row, with the same shape as
        ' control156.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control158(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Fills the " Axil Length " row with five cells in this order: empty, label, txtALRE,
        ' txtALLE, spacer. txtALRE therefore lands in column 3 and txtALLE in column 4, the same
        ' columns that txtPIOLPRE/txtPIOLPLE and txtAIolPRE/txtAIolPLE use below. Swapping Add
        ' calls would misalign them.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control159

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control160

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control161

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control162

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control163

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates the " Axil Length " row and fills its cells through control158. control135 adds
        ' it as the fourth row of the table.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control158(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the empty first-column cell of the " Pc IOL Power " row, matching control159.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the label cell " Pc IOL Power " for the row built by control164.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" Pc IOL Power "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtPIOLPRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPIOLPRE() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds txtPIOLPRE and assigns the page field first. It differs from the length inputs:
        ' MaxLength is 6 and no NumTxt class is set. Six characters allow a signed value such as
        ' "+21.50".
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtPIOLPRE = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtPIOLPRE"
        __ctrl.ID = "txtPIOLPRE"
        ' The 6-character limit is enforced by the browser through the rendered maxlength
        ' attribute. A seventh character, as in "+21.505", is refused while typing.
        __ctrl.MaxLength = CType(6, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the third cell of the " Pc IOL Power " row: several whitespace lines, txtPIOLPRE,
        ' then two &nbsp; and the text D.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                              " & vbCrLf & "                                             "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        ' Building this cell assigns Me.txtPIOLPRE, so that field stays unset until control165
        ' runs.
        temp0 = Me.__BuildControltxtPIOLPRE()

        __parser.AddParsedSubObject(temp0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D" & vbCrLf & "                                              "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtPIOLPLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPIOLPLE() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds txtPIOLPLE with the same settings as txtPIOLPRE: a maximum of 6 characters, 60%
        ' width and no NumTxt class.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtPIOLPLE = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtPIOLPLE"
        __ctrl.ID = "txtPIOLPLE"
        __ctrl.MaxLength = CType(6, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the fourth cell of the " Pc IOL Power " row, which holds txtPIOLPLE followed by
        ' the text D.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        temp0 = Me.__BuildControltxtPIOLPLE()

        __parser.AddParsedSubObject(temp0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the 15px spacer that ends the " Pc IOL Power " row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control165(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Adds the five cells of the " Pc IOL Power " row: empty, label, txtPIOLPRE cell,
        ' txtPIOLPLE cell, spacer. The positions match the columns of the row above.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control166

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control167

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control168

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control169

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control170

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates the " Pc IOL Power " row. control135 adds it as the fifth row of the table.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control165(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the empty first-column cell of the " A/c IOL Power " row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the label cell " A/c IOL Power ".
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" A/c IOL Power "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtAIolPRE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAIolPRE() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the input stored in Me.txtAIolPRE. The field is assigned before the attributes
        ' are set, so page code reaches this exact object.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtAIolPRE = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtCctLE"
        ' The ID matches the field name, and server-side lookup by ID resolves to this input.
        __ctrl.ID = "txtAIolPRE"
        ' Same 6-character browser limit as the " Pc IOL Power " inputs.
        __ctrl.MaxLength = CType(6, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the third cell of the " A/c IOL Power " row: whitespace, the txtAIolPRE input,
        ' then two &nbsp; and D.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" " & vbCrLf & "                                             "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        temp0 = Me.__BuildControltxtAIolPRE()

        __parser.AddParsedSubObject(temp0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D" & vbCrLf & "                                              "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtAIolPLE control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAIolPLE() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the input stored in Me.txtAIolPLE with a 6-character limit and 60% width, and no
        ' NumTxt class.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtAIolPLE = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtCctRE"
        ' The ID matches the field name, so server code that finds controls by ID reaches this
        ' input.
        __ctrl.ID = "txtAIolPLE"
        __ctrl.MaxLength = CType(6, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the fourth cell of the " A/c IOL Power " row, which holds txtAIolPLE followed by
        ' D.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        temp0 = Me.__BuildControltxtAIolPLE()

        __parser.AddParsedSubObject(temp0)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;&nbsp; D"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the 15px spacer that ends the " A/c IOL Power " row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("&nbsp;"))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control172(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Adds the five " A/c IOL Power " cells in the same column order as the two rows above,
        ' which keeps each input under its counterpart.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control173

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control174

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control175

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control176

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control177

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates the " A/c IOL Power " row. control135 adds it as the sixth row of the table.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control172(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the empty first-column cell of the last row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtAConst control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAConst() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds txtAConst with a 6-character limit and a 30% width. The narrower width leaves
        ' room in its two-column cell for the " A-Const " label that precedes it.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtAConst = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtAConst"
        __ctrl.ID = "txtAConst"
        __ctrl.MaxLength = CType(6, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 30%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a cell that spans two columns and holds the " A-Const " label and then txtAConst.
        ' This row has only three cells, so the spans make it add up to the five columns of the
        ' rows above: 1 + 2 + 2 = 5.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")
        ' ColSpan renders as colspan="2", which covers columns 2 and 3.
        __ctrl.ColSpan = CType(2, Integer)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' Unlike the earlier rows, the label here is a literal inside the same cell as the input,
        ' not a separate cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(" A-Const " & vbCrLf & "                                             " & vbCrLf & "                                             "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        temp0 = Me.__BuildControltxtAConst()

        __parser.AddParsedSubObject(temp0)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControltxtIolPower control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtIolPower() As System.Web.UI.HtmlControls.HtmlInputText

        ' Builds txtIolPower with a 5-character limit, the NumTxt class and a 30% width.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText

        Me.txtIolPower = __ctrl

        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtIolPower"
        __ctrl.ID = "txtIolPower"
        __ctrl.MaxLength = CType(5, Integer)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NumTxt")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 30%;")

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the cell that spans columns 4 and 5 and holds the "IOL Power" text followed by
        ' txtIolPower.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        __ctrl.Align = "center"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")
        ' Together with the span in control181, this span keeps the last row the same width as the
        ' five-cell rows.
        __ctrl.ColSpan = CType(2, Integer)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("IOL Power" & vbCrLf & "                                              " & vbCrLf & "                                           " & vbCrLf & "                                            "))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        temp0 = Me.__BuildControltxtIolPower()

        __parser.AddParsedSubObject(temp0)
        ' The trailing whitespace literal renders after the input, inside the cell.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            "))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control179(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' Adds the three cells of the last row: an empty cell, the A-Const cell and the IOL Power
        ' cell.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control180

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control181

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control182

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Creates the last row, which control135 adds as the seventh row of the table.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control179(__ctrl.Cells)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control135(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        ' Fills the table's row collection with seven rows, top to bottom in Add order:
        ' control136, control143, control150, then the " Axil Length ", " Pc IOL Power ", " A/c
        ' IOL Power " rows and the A-Const/IOL Power row.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow

        ' The first two rows come from control136 and control143.
        __ctrl1 = Me.__BuildControl__control136

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control143

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control150

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control157

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control164

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control171

        __ctrl.Add(__ctrl1)

        ' The row with the two double-width cells is added last, so it renders at the bottom of
        ' the table.
        __ctrl1 = Me.__BuildControl__control178

        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControltableTonoMetry2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltableTonoMetry2() As System.Web.UI.HtmlControls.HtmlTable

        ' Builds tableTonoMetry2, assigns the page field before configuring it, and fills the
        ' table with rows through control135.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTable
        __ctrl = New System.Web.UI.HtmlControls.HtmlTable

        Me.tableTonoMetry2 = __ctrl

        ' Records this page as the template control that contains the table.
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "HundredPerW")
        __ctrl.ID = "tableTonoMetry2"
        ' CellPadding and CellSpacing of 0 render as cellpadding="0" and cellspacing="0", which
        ' removes default gaps between cells.
        __ctrl.CellPadding = CType(0, Integer)
        __ctrl.CellSpacing = CType(0, Integer)
        ' The Width property and the raw style attribute both set 100%. They render as a width
        ' attribute and an inline style respectively.
        __ctrl.Width = "100%"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", " width: 100%;")

        ' The rows are built only after the table's own attributes are set. Each input field named
        ' in the row builders is assigned during this call.
        Me.__BuildControl__control135(__ctrl.Rows)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control104(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the given container with markup text and server controls in strict order. Several
        ' literals open or close td, tr and table tags around the controls, so the rendered HTML
        ' is only well formed if the order of these calls stays as it is.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The literal's text comes from the page's stored markup rather than from a string in this
        ' method. The trailing True is passed the same way to each such call here.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(125655, 1917, True))

        Dim temp0 As System.Web.UI.HtmlControls.HtmlInputText
        ' Each input is built by its own builder, which also assigns the matching page field.
        ' Those fields are set only once this method has run.
        temp0 = Me.__BuildControltxtTonoOM()

        __parser.AddParsedSubObject(temp0)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(127572, 498, True))

        Dim temp1 As System.Web.UI.HtmlControls.HtmlInputText
        temp1 = Me.__BuildControltxtTonoCT()

        __parser.AddParsedSubObject(temp1)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(128070, 736, True))

        Dim temp2 As System.Web.UI.HtmlControls.HtmlInputText
        temp2 = Me.__BuildControltxtTonoNPL()

        __parser.AddParsedSubObject(temp2)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(128806, 532, True))

        Dim temp3 As System.Web.UI.HtmlControls.HtmlTextArea
        temp3 = Me.__BuildControltxtTonoComments()

        __parser.AddParsedSubObject(temp3)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(129338, 976, True))

        Dim temp4 As System.Web.UI.HtmlControls.HtmlInputText
        temp4 = Me.__BuildControltxtConfrontOD()

        __parser.AddParsedSubObject(temp4)
        ' This literal closes one cell and opens the next, so txtConfrontOD and txtConfrontOS
        ' render in adjacent cells.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                            </td>" & vbCrLf & "                                            <td>" & vbCrLf & "                                                "))

        Dim temp5 As System.Web.UI.HtmlControls.HtmlInputText
        temp5 = Me.__BuildControltxtConfrontOS()

        __parser.AddParsedSubObject(temp5)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(130314, 378, True))

        Dim temp6 As System.Web.UI.HtmlControls.HtmlTable
        ' tableTonoMetry1 is placed before tableTonoMetry2 and sits in the table row that the next
        ' literal closes.
        temp6 = Me.__BuildControltableTonoMetry1()

        __parser.AddParsedSubObject(temp6)
        ' This literal ends the current row, opens a new row and opens a cell with width 55%,
        ' which becomes the parent of tableTonoMetry2.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                           <tr>" & vbCrLf & "                            " & vbCrLf & "                                <td style=""width: 55%;"">" & vbCrLf & "                                    "))

        Dim temp7 As System.Web.UI.HtmlControls.HtmlTable
        temp7 = Me.__BuildControltableTonoMetry2()

        __parser.AddParsedSubObject(temp7)
        ' This literal closes the cell, the row and the outer table opened in the earlier
        ' literals. Dropping it would leave those tags unclosed.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                       " & vbCrLf & "                    "))
    End Sub

    '''<summary>
    '''__BuildControl__control184 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As System.Web.UI.AsyncPostBackTrigger

        ' Builds an async postback trigger that fires on the Click event of the control with ID
        ' "btSave". The ID is matched as a string, so it must equal that button's ID; otherwise
        ' the trigger cannot find its control.
        Dim __ctrl As System.Web.UI.AsyncPostBackTrigger
        __ctrl = New System.Web.UI.AsyncPostBackTrigger

        __ctrl.ControlID = "btSave"

        ' EventName names the server event whose postback is sent asynchronously.
        __ctrl.EventName = "Click"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control183(ByVal __ctrl As System.Web.UI.UpdatePanelTriggerCollection)

        ' Adds the single btSave trigger to the trigger collection passed in, so the panel that
        ' owns that collection refreshes when btSave is clicked.
        Dim __ctrl1 As System.Web.UI.AsyncPostBackTrigger

        __ctrl1 = Me.__BuildControl__control184

        __ctrl.Add(__ctrl1)
    End Sub
End Class
End Namespace
