Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Hidden input assigned to the page field hdnImgEditor. It is created inside control21, so the
    ''' field is set only when UpdatePanel1 instantiates its content template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnImgEditor() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnImgEditor = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnImgEditor"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input that sits right after hdnImgEditor, inside the same relative-positioned div,
    ''' with only a single space literal between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnIsSignature() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnIsSignature = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnIsSignature"
        Return ctrl
    End Function

    ''' <summary>
    ''' Hess chart text box. It takes up to 50 characters, and its inline width of 140 percent lets
    ''' it grow wider than its containing cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxthesschart() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txthesschart = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txthesschart"
        ctrl.ID = "txthesschart"
        ctrl.MaxLength = 50
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 140%;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input placed directly after txthesschart, separated from it only by a non-breaking
    ''' space literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnhesschart() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnhesschart = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnhesschart"
        Return ctrl
    End Function

    ''' <summary>
    ''' HtmlTextArea has no MaxLength property, so the 500-character limit is written as a raw
    ''' maxlength attribute, and nothing here checks the length on the server. Cols 20 and Rows 1
    ''' become the cols and rows attributes, but the inline style's 80 percent width and 45 px
    ''' height decide the rendered size.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtorthcmnt() As HtmlTextArea
        Dim ctrl As New HtmlTextArea()
        txtorthcmnt = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "txtorthcmnt"
        ctrl.Cols = 20
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
        ctrl.Name = "txtorthcmnt"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%; height: 45px; margin-top: 3px;")
        ctrl.Rows = 1
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the content of UpdatePanel1 by alternating static markup with input controls and
    ''' appending each piece to the container in document order. Every AddParsedSubObject call
    ''' appends the next child, so the order of calls is the order of the rendered HTML. Moving a
    ''' builder call moves its control into a different table cell. Static chunks come either from
    ''' CreateResourceBasedLiteralControl, which reads a span of the page's embedded markup
    ''' resource, or from inline LiteralControl strings. The locals only hold each control between
    ''' being built and being appended.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As Control)
        Dim ctltxtCornealReflex, ctltxtblurR, ctltxtblurL, ctltxtclrR, ctltxtclrL, ctltxtsynapFR, ctltxtsynapFL As HtmlInputText
        Dim ctlddlsmp As HtmlSelect
        Dim ctltxtsynapADD, ctltxtsynapABD As HtmlInputText
        Dim ctlddlfusion As HtmlSelect
        Dim ctltxtOcularMoveL As HtmlInputText
        Dim ctlddlStereopsis As HtmlSelect
        Dim ctltxtflytestR, ctltxtflytestL, ctltxtrandomR, ctltxtrandomL, ctltxtpbctDis, ctltxtpbctNear, ctltxtworthdot As HtmlInputText
        Dim ctlTable5 As HtmlTable
        Dim ctlimgDiplopiachart As HtmlImage
        Dim ctltxtOcularMoveR As HtmlInputText
        Dim ctlhdnImgEditor, ctlhdnIsSignature As HtmlInputHidden
        Dim ctltxthesschart As HtmlInputText
        Dim ctlhdnhesschart As HtmlInputHidden
        Dim ctltxtorthcmnt As HtmlTextArea
        Dim ctltxtcovertestdis, ctltxtcovertestnear, ctltxtTonoNPC, ctltxtnpcrcvrypoint, ctltxtnpaR, ctltxtnpaL As HtmlInputText
        ' Casting the container to IParserAccessor lets this method add children through the same
        ' entry point the page parser uses for markup.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(85241, 1013, True))
        ctltxtCornealReflex = __BuildControltxtCornealReflex()
        parser.AddParsedSubObject(ctltxtCornealReflex)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(86254, 1054, True))
        ctltxtOcularMoveR = __BuildControltxtOcularMoveR()
        parser.AddParsedSubObject(ctltxtOcularMoveR)
        ' This inline literal closes the OD cell, writes an OS label cell and opens the next cell.
        ' As a result, txtOcularMoveL lands in the OS column next to txtOcularMoveR.
        parser.AddParsedSubObject(New LiteralControl("&nbsp; </td>" & vbCrLf & "                                                    <td class=""style7"">OS</td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                    "))
        ctltxtOcularMoveL = __BuildControltxtOcularMoveL()
        parser.AddParsedSubObject(ctltxtOcularMoveL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(87308, 1110, True))
        ctltxtcovertestdis = __BuildControltxtcovertestdis()
        parser.AddParsedSubObject(ctltxtcovertestdis)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtcovertestnear = __BuildControltxtcovertestnear()
        parser.AddParsedSubObject(ctltxtcovertestnear)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(88418, 896, True))
        ctltxtTonoNPC = __BuildControltxtTonoNPC()
        parser.AddParsedSubObject(ctltxtTonoNPC)
        ' The "cm" unit is static text after the box, so the input itself holds only the number.
        ' The same pattern repeats for the NPA, blur and clear boxes below.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;cm</td>" & vbCrLf & "                                                    <td>"))
        ctltxtnpcrcvrypoint = __BuildControltxtnpcrcvrypoint()
        parser.AddParsedSubObject(ctltxtnpcrcvrypoint)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(89314, 851, True))
        ctltxtnpaR = __BuildControltxtnpaR()
        parser.AddParsedSubObject(ctltxtnpaR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;cm</td>" & vbCrLf & "                                                     <td class=""style7"">OS&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtnpaL = __BuildControltxtnpaL()
        parser.AddParsedSubObject(ctltxtnpaL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(90165, 769, True))
        ctltxtblurR = __BuildControltxtblurR()
        parser.AddParsedSubObject(ctltxtblurR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;cm</td>" & vbCrLf & "                                                     <td class=""style7"">OS&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtblurL = __BuildControltxtblurL()
        parser.AddParsedSubObject(ctltxtblurL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(90934, 855, True))
        ctltxtclrR = __BuildControltxtclrR()
        parser.AddParsedSubObject(ctltxtclrR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;cm</td>" & vbCrLf & "                                                     <td class=""style7"">OS&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtclrL = __BuildControltxtclrL()
        parser.AddParsedSubObject(ctltxtclrL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(91789, 1071, True))
        ctltxtsynapFR = __BuildControltxtsynapFR()
        parser.AddParsedSubObject(ctltxtsynapFR)
        ' The FL, SMP, ABD and Fusion labels are static text cells placed between the controls
        ' they head. The ddlsmp and ddlfusion selects are appended right after their label cells.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                     <td class =""style15"">&nbsp;FL</td> <td>"))
        ctltxtsynapFL = __BuildControltxtsynapFL()
        parser.AddParsedSubObject(ctltxtsynapFL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                     <td class =""style15"">&nbsp;SMP</td> " & vbCrLf & "                                                     <td>" & vbCrLf & "                                                        "))
        ctlddlsmp = __BuildControlddlsmp()
        parser.AddParsedSubObject(ctlddlsmp)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(92860, 266, True))
        ctltxtsynapADD = __BuildControltxtsynapADD()
        parser.AddParsedSubObject(ctltxtsynapADD)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                     <td class =""style15"">&nbsp;ABD</td> <td>"))
        ctltxtsynapABD = __BuildControltxtsynapABD()
        parser.AddParsedSubObject(ctltxtsynapABD)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                     <td class =""style15"">&nbsp;Fusion</td> " & vbCrLf & "                                                     <td>" & vbCrLf & "                                                        "))
        ctlddlfusion = __BuildControlddlfusion()
        parser.AddParsedSubObject(ctlddlfusion)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(93126, 386, True))
        ctlddlStereopsis = __BuildControlddlStereopsis()
        parser.AddParsedSubObject(ctlddlStereopsis)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(93512, 806, True))
        ctltxtflytestR = __BuildControltxtflytestR()
        parser.AddParsedSubObject(ctltxtflytestR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                     <td class=""style7"">OS&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtflytestL = __BuildControltxtflytestL()
        parser.AddParsedSubObject(ctltxtflytestL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94318, 387, True))
        ctltxtrandomR = __BuildControltxtrandomR()
        parser.AddParsedSubObject(ctltxtrandomR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                     <td class=""style7"">OS&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtrandomL = __BuildControltxtrandomL()
        parser.AddParsedSubObject(ctltxtrandomL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(94705, 957, True))
        ctltxtpbctDis = __BuildControltxtpbctDis()
        parser.AddParsedSubObject(ctltxtpbctDis)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctltxtpbctNear = __BuildControltxtpbctNear()
        parser.AddParsedSubObject(ctltxtpbctNear)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(95662, 777, True))
        ctltxtworthdot = __BuildControltxtworthdot()
        parser.AddParsedSubObject(ctltxtworthdot)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(96439, 755, True))
        ctlTable5 = __BuildControlTable5()
        parser.AddParsedSubObject(ctlTable5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97194, 646, True))
        ctlimgDiplopiachart = __BuildControlimgDiplopiachart()
        parser.AddParsedSubObject(ctlimgDiplopiachart)
        ' Closes an absolutely positioned div and the div around it, then opens a relatively
        ' positioned div. The two hidden inputs that follow therefore sit together after the
        ' diplopia image.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                              <div style =""position :absolute; ""></div></div>" & vbCrLf & "                                              <div style =""position:relative ;"">"))
        ctlhdnImgEditor = __BuildControlhdnImgEditor()
        parser.AddParsedSubObject(ctlhdnImgEditor)
        parser.AddParsedSubObject(New LiteralControl(" "))
        ctlhdnIsSignature = __BuildControlhdnIsSignature()
        parser.AddParsedSubObject(ctlhdnIsSignature)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(97840, 1115, True))
        ctltxthesschart = __BuildControltxthesschart()
        parser.AddParsedSubObject(ctltxthesschart)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & "                                                    "))
        ctlhdnhesschart = __BuildControlhdnhesschart()
        parser.AddParsedSubObject(ctlhdnhesschart)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(98955, 1036, True))
        ctltxtorthcmnt = __BuildControltxtorthcmnt()
        parser.AddParsedSubObject(ctltxtorthcmnt)
        ' The last resource block is appended after the comment text area, so whatever markup it
        ' holds follows txtorthcmnt in the output.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(99991, 420, True))
    End Sub

    ''' <summary>
    ''' Trigger that refreshes UpdatePanel1 asynchronously when the control with ID btSave raises
    ''' Click. ControlID is a string resolved by ID at run time, so renaming btSave without updating
    ''' it here breaks this trigger.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As AsyncPostBackTrigger
        Dim ctrl As New AsyncPostBackTrigger()
        ctrl.ControlID = "btSave"
        ctrl.EventName = "Click"
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the single btSave trigger to the panel's trigger collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control83(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control84()
        __ctrl.Add(trigger)
    End Sub

    ''' <summary>
    ''' The ContentTemplate is a CompiledTemplateBuilder that wraps control21, so control21 runs
    ''' when the panel instantiates its template, not here. Until that happens, fields such as
    ''' txtorthcmnt and txthesschart stay unassigned. With Conditional UpdateMode, the panel
    ''' re-renders during an async postback only when its trigger fires, a child control posts back,
    ''' or Update is called.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel1() As UpdatePanel
        Dim ctrl As New UpdatePanel()
        UpdatePanel1 = ctrl
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control21))
        ctrl.ID = "UpdatePanel1"
        ctrl.UpdateMode = UpdatePanelUpdateMode.Conditional
        __BuildControl__control83(ctrl.Triggers)
        Return ctrl
    End Function

    ''' <summary>
    ''' The tab3 div carries an inline display: none, so it starts hidden until its style changes on
    ''' the client. It holds UpdatePanel1 between two whitespace literals, and its minimum height
    ''' keeps the area at 380 px even when the panel is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab3() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        tab3 = ctrl
        ctrl.ID = "tab3"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "        margin-left: 18px;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        panel = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' This title cell spans three rows (RowSpan 3). It fills column 1 of its own row and of the
    ''' two rows below, so those rows start placing their own cells at column 2.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.RowSpan = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style16")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp; Wet Retinoscopy&nbsp;" & vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control88(ByVal __ctrl As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control89()
        __ctrl.Add(cell)
    End Sub

    ''' <summary>
    ''' The title row contains only the single Wet Retinoscopy cell built by control89.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        __BuildControl__control88(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' The OD label cell spans two rows, so it also covers column 2 of the left row built by
    ''' control97.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style1")
        ctrl.RowSpan = 2
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            OD" & vbCrLf & "                                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden input appended after the resource markup in the cell built by control93. It is
    ''' assigned to its page field like the other hidden inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphpowerR2Dial() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdntxtsphpowerR2Dial = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphpowerR2Dial"
        Return ctrl
    End Function

    ''' <summary>
    ''' First value cell beside the OD label. A resource markup block supplies its visible content,
    ''' followed by the hidden input. A thin solid left border separates it from the label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style2")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100411, 317, True))
        hidden = __BuildControlhdntxtsphpowerR2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' The OS label cell also spans two rows, so it covers column 4 of both the right and left
    ''' rows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style1")
        ctrl.RowSpan = 2
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            &nbsp;OS" & vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerR2Dial() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdntxtcylpowerR2Dial = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylpowerR2Dial"
        Return ctrl
    End Function

    ''' <summary>
    ''' Second value cell, beside the OS label. It holds the cylinder hidden input after its
    ''' resource markup and uses the same left border as the first value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style2")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(100728, 317, True))
        hidden = __BuildControlhdntxtcylpowerR2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Empty centered cell that completes the right row and fills column 6.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style2")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Worked grid for this row: column 1 is already taken by the title cell. OD goes to column 2
    ''' (spanning this row and the next), the sphere cell to column 3, OS to column 4 (also spanning
    ''' two rows), the cylinder cell to column 5 and the empty cell to column 6. Adding or removing
    ''' a cell here shifts every later cell one column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control91(ByVal __ctrl As HtmlTableCellCollection)
        Dim cellOD As HtmlTableCell = __BuildControl__control92()
        __ctrl.Add(cellOD)
        Dim cellSphR As HtmlTableCell = __BuildControl__control93()
        __ctrl.Add(cellSphR)
        Dim cellOS As HtmlTableCell = __BuildControl__control94()
        __ctrl.Add(cellOS)
        Dim cellCylR As HtmlTableCell = __BuildControl__control95()
        __ctrl.Add(cellCylR)
        Dim cellEmpty As HtmlTableCell = __BuildControl__control96()
        __ctrl.Add(cellEmpty)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        __BuildControl__control91(ctrl.Cells)
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtsphpowerL2Dial() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdntxtsphpowerL2Dial = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtsphpowerL2Dial"
        Return ctrl
    End Function

    ''' <summary>
    ''' Left-row sphere cell. It adds a thin top border to the left border, separating it from the
    ''' right-row cell directly above it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style20")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            border-top-style: solid; border-top-width: thin; margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(101045, 317, True))
        hidden = __BuildControlhdntxtsphpowerL2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtcylpowerL2Dial() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdntxtcylpowerL2Dial = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdntxtcylpowerL2Dial"
        Return ctrl
    End Function

    ''' <summary>
    ''' Left-row cylinder cell, with the same borders as the left sphere cell and its own resource
    ''' markup before the hidden input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style20")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-left-style: solid; border-left-width: thin;" & vbCrLf & "                                                            border-top-style: solid; border-top-width: thin; margin-left: 10px;")
        Dim hidden As HtmlInputHidden
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(101362, 323, True))
        hidden = __BuildControlhdntxtcylpowerL2Dial()
        parser.AddParsedSubObject(hidden)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As HtmlTableCell
        Dim ctrl As New HtmlTableCell("td")
        ctrl.Align = "center"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "style20")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Column 1 is still held by the title cell, and columns 2 and 4 by the OD and OS labels
    ''' spanning down from the row above. So these three cells fall into columns 3, 5 and 6. The
    ''' left sphere cell sits under the right sphere cell, and the left cylinder cell under the
    ''' right cylinder cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control98(ByVal __ctrl As HtmlTableCellCollection)
        Dim cellSphL As HtmlTableCell = __BuildControl__control99()
        __ctrl.Add(cellSphL)
        Dim cellCylL As HtmlTableCell = __BuildControl__control100()
        __ctrl.Add(cellCylL)
        Dim cellEmpty As HtmlTableCell = __BuildControl__control101()
        __ctrl.Add(cellEmpty)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As HtmlTableRow
        Dim ctrl As New HtmlTableRow()
        __BuildControl__control98(ctrl.Cells)
        Return ctrl
    End Function

    ''' <summary>
    ''' The rows are added in the order title, right, left. The row spans only line up in this
    ''' order: the three-row title and the two-row OD/OS labels assume the right and left rows
    ''' follow directly beneath them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As HtmlTableRowCollection)
        Dim rowTitle As HtmlTableRow = __BuildControl__control87()
        __ctrl.Add(rowTitle)
        Dim rowRight As HtmlTableRow = __BuildControl__control90()
        __ctrl.Add(rowRight)
        Dim rowLeft As HtmlTableRow = __BuildControl__control97()
        __ctrl.Add(rowLeft)
    End Sub

    ''' <summary>
    ''' Table built from the rows in control86. CellPadding and CellSpacing are 0, so the thin cell
    ''' borders meet without gaps. The inline style gives the table a thin solid border of its own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTable1() As HtmlTable
        Dim ctrl As New HtmlTable()
        Table1 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "HundredPerW")
        ctrl.ID = "Table1"
        ctrl.CellPadding = 0
        ctrl.CellSpacing = 0
        ctrl.Width = "75%"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "border-style: solid; border-width: thin; width: 100%;")
        __BuildControl__control86(ctrl.Rows)
        Return ctrl
    End Function

    ''' <summary>
    ''' Hidden inputs for the OD dial-arm sphere and cylinder. Each is assigned to its page field
    ''' and tied to this page through TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnDialArmSphOD() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnDialArmSphOD = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDialArmSphOD"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnDialArmCylOD() As HtmlInputHidden
        Dim ctrl As New HtmlInputHidden()
        hdnDialArmCylOD = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDialArmCylOD"
        Return ctrl
    End Function

    ''' <summary>
    ''' Axis box for the OD dial arm. MaxLength 3 allows up to three characters, for example 180.
    ''' The keypress attribute returns the result of the client function NumbersOnly, so the browser
    ''' drops a keystroke whenever that function returns false.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtDialArmAxisOD() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtDialArmAxisOD = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtDialArmAxisOD"
        ctrl.ID = "txtDialArmAxisOD"
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        Return ctrl
    End Function
End Class
End Namespace
