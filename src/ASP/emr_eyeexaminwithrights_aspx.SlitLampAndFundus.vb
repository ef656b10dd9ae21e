Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    '''<summary>
    '''__BuildControl__control325 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control325() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds the heading cell of the ocular examination table. The underlined title is a
        ' literal span with inline margin and text-decoration, so restyling the heading means
        ' editing that markup string, not a property.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        ' The heading spans two columns, while the rows below have up to three cells. It covers
        ' the label column and the OD column.
        __ctrl.ColSpan = 2

        ' The left alignment and 20% width are inline style, written through IAttributeAccessor
        ' exactly as given.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style16")

        ' The cast exposes AddParsedSubObject, which appends each child to the cell in call order.
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' ChrW(13) & ChrW(10) is a CR LF pair. With the indentation around it, it is whitespace
        ' that HTML collapses, so only the span and its leading non-breaking space show.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <span style=""margin-left:2%; text-deco" & _
                    "ration :underline;"">&nbsp;OCULAR EXAMINATION</span>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Fills the heading row's cell collection with its single cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control324(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The builder is called without parentheses. Visual Basic allows this for a parameterless
        ' function, so it still runs and returns a new cell.
        __ctrl1 = Me.__BuildControl__control325

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control323 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control323() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Heading row. The row is created first, and its Cells collection is passed to the filler,
        ' which adds the heading cell before the row is returned.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control324(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Blank first cell of the OD/OS header row. It holds only whitespace, so it shows nothing
    ''' above the section labels while taking the 20% label column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control328() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style15")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' OD column header, centered and bold. The second cell of each following data row sits under
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control329() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;font-weight:bold;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            OD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' OS column header, centered and bold. The third cell of each following data row sits under
    ''' it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control330() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align:center;font-weight:bold;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            OS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the header cells in column order: blank, OD, OS. Swapping two calls swaps the headers
    ''' but does not move any input below them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control327(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control328

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control329

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control330

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control326 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control326() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Header row holding the blank, OD and OS cells. It is the second row of the table.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control327(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Label cell for the slit lamp row. It uses the same 20% width, left alignment and style16
    ''' class as the other section labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control333() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style16")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <span style=""margin-left:2%;"">SLIT LAMP EXAMINATION</span>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtSlitLampR as a multi-line textarea. The page field is set before the ID, so
    ''' code-behind reading txtSlitLampR.Value reads this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtSlitLampR() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtSlitLampR = __ctrl
        __ctrl.ID = "txtSlitLampR"

        ' style21 and NoVal are CSS class names written as one class attribute. They render as
        ' given and carry no server-side behaviour here.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtSlitLampR, 42% wide, in the OD column. The whitespace literals before and after
    ''' the textarea only format the markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control334() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtSlitLampR)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtSlitLampL, the OS-column counterpart of txtSlitLampR, with the same classes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtSlitLampL() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtSlitLampL = __ctrl
        __ctrl.ID = "txtSlitLampL"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtSlitLampL, 42% wide, in the OS column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control335() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtSlitLampL)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the slit lamp cells in order: label, R textarea, L textarea. The R box therefore falls
    ''' under OD and the L box under OS.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control332(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control333

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control334

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control335

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control331 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control331() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Slit lamp row. It is the third row of the table.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control332(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Label cell for the fundus row. The title is split across two string pieces joined with
    ''' &amp;, but renders as one word.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control338() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style16")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <span style=""margin-left:2%;"">FUNDUS EXAMINATI" & _
                    "ON</span>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds chkdialated as a stand-alone checkbox. It is not grouped with chkundialated, so both
    ''' can be checked or both left clear. Nothing in this markup makes the two exclusive.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkdialated() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox()
        Me.chkdialated = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkdialated"

        ' The class dropdownh is shared with the selects, so a style change to that class also
        ' affects these checkboxes. The 4px top margin nudges the box down to line up with its
        ' label text.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "dropdownh")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 4px")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds chkundialated the same way as chkdialated: its own field, its own ID and the same
    ''' class and margin.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkundialated() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox()
        Me.chkundialated = __ctrl
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkundialated"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "dropdownh")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 4px")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell holding two label texts, each followed by its checkbox. The texts are plain literals,
    ''' not label elements, so clicking a text does not toggle its box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control339() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Dialated &nbsp;&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControlchkdialated)

        ' This literal separates the two checkboxes. After the collapsing CR LF and indent, five
        ' non-breaking spaces make the visible gap before the second label.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;Undialted &nbs" & _
                    "p;&nbsp;&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControlchkundialated)

        Return __ctrl

    End Function

    ''' <summary>
    ''' The fundus row gets only two cells: the label and the checkbox cell in the OD position. The
    ''' OS column stays empty in this row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control337(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control338

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control339

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control336 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control336() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Fundus row. It is the fourth row of the table.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control337(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Label for the direct ophthalmoscopy row. Two non-breaking spaces and the "a)" prefix indent
    ''' it as a sub-item under the fundus heading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control342() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style16")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <span style=""margin-left:2%;"">&nbsp;&nbsp;a) DI" & _
                    "RECT OPHTHALMOSCOPY</span>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtOphthalmologyDR, a textarea stored in its page field, with the same classes as the
    ''' slit lamp boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtOphthalmologyDR() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtOphthalmologyDR = __ctrl
        __ctrl.ID = "txtOphthalmologyDR"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtOphthalmologyDR, 42% wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control343() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtOphthalmologyDR)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtOphthalmologyDL, the OS-column partner of txtOphthalmologyDR.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtOphthalmologyDL() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtOphthalmologyDL = __ctrl
        __ctrl.ID = "txtOphthalmologyDL"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtOphthalmologyDL, 42% wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control344() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtOphthalmologyDL)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds label, DR cell, then DL cell. R comes before L, matching the OD-then-OS header order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control341(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control342

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control343

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control344

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control340 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control340() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Direct ophthalmoscopy row. It is the fifth row of the table.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control341(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Label for the indirect ophthalmoscopy row, indented with a "b)" prefix like the direct row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control347() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style16")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <span style=""margin-left:2%;"">&nbsp;&nbsp;b) IN" & _
                    "DIRECT OPHTHALMOSCOPY</span>  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtOphthalmologyL. It is built by the lower-numbered cell method, but the row filler
    ''' places it in the OS column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtOphthalmologyL() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtOphthalmologyL = __ctrl
        __ctrl.ID = "txtOphthalmologyL"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtOphthalmologyL (control348). The row filler adds it after the R cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control348() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtOphthalmologyL)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtOphthalmologyR with the same classes as the other examination textareas.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtOphthalmologyR() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtOphthalmologyR = __ctrl
        __ctrl.ID = "txtOphthalmologyR"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtOphthalmologyR (control349). It goes in the OD column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control349() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtOphthalmologyR)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the label, then control349 (R box), then control348 (L box). The order of the Add calls
    ''' decides the columns, not the builder numbers, so R sits under OD. Keep this order if cells
    ''' are renumbered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control346(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control347

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control349

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control348

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control345 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control345() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Indirect ophthalmoscopy row. It is the sixth row of the table.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control346(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Label cell for the gonioscopy row, in the same style as the other section labels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control352() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:20%;text-align:left;")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style16")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <span style=""margin-left:2%;"">GONIOSCOPY</span> " & _
                    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtGonioscopyL and stores it in its page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtGonioscopyL() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtGonioscopyL = __ctrl
        __ctrl.ID = "txtGonioscopyL"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtGonioscopyL (control353). The row filler adds it last, in the OS column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control353() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtGonioscopyL)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtGonioscopyR and stores it in its page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtGonioscopyR() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        Me.txtGonioscopyR = __ctrl
        __ctrl.ID = "txtGonioscopyR"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style21 NoVal")

        Return __ctrl

    End Function

    ''' <summary>
    ''' Cell for txtGonioscopyR (control354). It goes in the OD column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control354() As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        Dim __parser As Global.System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:42%;")

        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        __parser.AddParsedSubObject(Me.__BuildControltxtGonioscopyR)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "))

        Return __ctrl

    End Function

    ''' <summary>
    ''' Same pattern as the indirect row: the label (control352), then the R cell (control354), then
    ''' the L cell (control353).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control351(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control352

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control354

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control353

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control350 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control350() As Global.System.Web.UI.HtmlControls.HtmlTableRow

        ' Gonioscopy row. It is the seventh and last row of the table.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow()

        Me.__BuildControl__control351(__ctrl.Cells)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Adds the seven rows in display order: heading, OD/OS header, slit lamp, fundus with
    ''' checkboxes, direct, indirect and gonioscopy. A new row needs its own builder plus an Add
    ''' call here, at the position where it should appear.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control322(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)

        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl1 = Me.__BuildControl__control323

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control326

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control331

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control336

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control340

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control345

        __ctrl.Add(__ctrl1)

        __ctrl1 = Me.__BuildControl__control350

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control321 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control321() As Global.System.Web.UI.HtmlControls.HtmlTable

        ' Builds the ocular examination table. Unlike Table3, it gets no ID and no page field, so
        ' code-behind cannot reach the table itself. Its inputs are reached through their own
        ' fields.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTable

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTable()
        __ctrl.TemplateControl = Me

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "HundredPerW")

        __ctrl.CellPadding = 0

        __ctrl.CellSpacing = 0

        ' The width attribute says 100%, but the inline style below sets width: 90%, and the
        ' inline style takes precedence in browsers. line-height: 29px sets the height of each
        ' text line.
        __ctrl.Width = "100%"

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 90%;line-height:29px;")

        ' Rows are added after the table's attributes, through the Rows collection, in the order
        ' the filler method defines.
        Me.__BuildControl__control322(__ctrl.Rows)

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds the hidden input hdntxtsphAccR. It shows nothing, but its Value travels with each
    ''' form post and can be read on the server through the page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtsphAccR() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdntxtsphAccR = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdntxtsphAccR"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds hdntxtcylAccR, a second hidden input set up the same way and read through its own
    ''' page field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdntxtcylAccR() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdntxtcylAccR = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdntxtcylAccR"

        Return __ctrl

    End Function

    ''' <summary>
    ''' Builds txtaxisSCR1, a 50px text box stored in its page field and tied to this page through
    ''' TemplateControl.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtaxisSCR1() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        Me.txtaxisSCR1 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.Name = "txtaxispowerR0"
        __ctrl.ID = "txtaxisSCR1"
        ' maxlength 3 lets the browser accept "123" but blocks a fourth character. A posted value
        ' is not length-checked by this control.
        __ctrl.MaxLength = 3

        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 50px;")

        Return __ctrl

    End Function
End Class
End Namespace
