Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Creates the txtlpsL input, stores it in the page field and returns it;
    ''' __BuildControl__control10 appends it to the template container directly after the markup
    ''' span that ends at 43415. DebuggerNonUserCode marks the method as non-user code, so with Just
    ''' My Code enabled the debugger steps over it instead of stopping inside.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtlpsL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        ' The field is assigned before any property is set, so page code reading txtlpsL sees this
        ' same instance. The assignment happens only when this builder runs, which in this file is
        ' only from inside the UpdatePanel5 template, so before the template is instantiated the
        ' field still holds its earlier value.
        txtlpsL = ctrl
        ' Ties the control to this page as its owning template control, so that URL and resource
        ' resolution use the page rather than an intermediate container.
        ctrl.TemplateControl = Me
        ' Writes type="text" into the control's attribute collection through IAttributeAccessor,
        ' so the attribute appears explicitly on the rendered input tag.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtlpsL"
        ctrl.ID = "txtlpsL"
        ' MaxLength renders as a maxlength attribute, so the browser stops typing at 15
        ' characters; every paired field built for this table uses the same 15-character limit.
        ctrl.MaxLength = 15
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtcontrastsensR and stores it in its field; the L counterpart is built in the next
    ''' method and placed after a 315-character markup span.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcontrastsensR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcontrastsensR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcontrastsensR"
        ctrl.ID = "txtcontrastsensR"
        ctrl.MaxLength = 15
        ' Only the R builders in this group set an inline width of 50%; their L counterparts set
        ' no style, so the two columns can render at different widths unless a stylesheet sizes
        ' them.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Same pattern as the R builder above, but with no inline style, so the input keeps the
    ''' browser's default width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcontrastsensL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcontrastsensL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcontrastsensL"
        ctrl.ID = "txtcontrastsensL"
        ctrl.MaxLength = 15
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtcolourvisionR, with the same 15-character limit and 50% inline width as the other
    ''' R fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcolourvisionR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcolourvisionR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcolourvisionR"
        ctrl.ID = "txtcolourvisionR"
        ctrl.MaxLength = 15
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtcolourvisionL; unlike txtcontrastsensL, the fragment that follows it in the
    ''' template carries no "mm" suffix.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcolourvisionL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcolourvisionL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcolourvisionL"
        ctrl.ID = "txtcolourvisionL"
        ctrl.MaxLength = 15
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txteomR, an R field with a 50% inline width; its value is exposed to page code
    ''' through the txteomR field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxteomR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txteomR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txteomR"
        ctrl.ID = "txteomR"
        ctrl.MaxLength = 15
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txteomL with the shared 15-character limit and no inline style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxteomL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txteomL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txteomL"
        ctrl.ID = "txteomL"
        ctrl.MaxLength = 15
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txthertelexopthR; in the template it is followed by a 441-character resource span,
    ''' the longest separator between an R/L pair in this row group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxthertelexopthR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txthertelexopthR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txthertelexopthR"
        ctrl.ID = "txthertelexopthR"
        ctrl.MaxLength = 15
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txthertelexopthL; the literal appended after it begins with "mm", so that unit text
    ''' renders in the same cell right after the input.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxthertelexopthL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txthertelexopthL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txthertelexopthL"
        ctrl.ID = "txthertelexopthL"
        ctrl.MaxLength = 15
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtpupilReacR, the last R field of the template, with the usual 15-character limit
    ''' and 50% width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtpupilReacR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpupilReacR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpupilReacR"
        ctrl.ID = "txtpupilReacR"
        ctrl.MaxLength = 15
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtpupilReacL; after it the template adds one closing resource span and ends.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtpupilReacL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpupilReacL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpupilReacL"
        ctrl.ID = "txtpupilReacL"
        ctrl.MaxLength = 15
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Fills the content template of UpdatePanel5. It alternates static markup with input controls
    ''' and appends each one to __ctrl in call order, so the rendered output reproduces the table
    ''' row by row. Each R/L pair is separated by the markup for the cells between them. Moving or
    ''' dropping an AddParsedSubObject call moves a field into another cell or breaks the nesting of
    ''' the table tags. The builders for the fields without an explicit local type here return the
    ''' control that is appended.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control10(ByVal __ctrl As Control)
        ' The locals only carry each built control from its builder to the AddParsedSubObject
        ' call; page code reaches the same instances through the fields the builders set.
        Dim ctlTbutR, ctlMobility, ctlPatientNeed, ctlTrialDis, ctlTrialNear, ctlFinalPres, ctlLvaDispened As HtmlInputText
        Dim ctlLvaComments As HtmlTextArea
        Dim ctlHeightR, ctlHeightL, ctlWidthR, ctlTbutL, ctlWidthL, ctlMrd1R, ctlMrd1L, ctlMrd2R, ctlMrd2L, ctlLpsR, ctlLpsL, ctlContrastSensR, ctlContrastSensL, ctlColourVisionR, ctlLissamineR, ctlColourVisionL, ctlEomR, ctlEomL, ctlHertelExopthR, ctlHertelExopthL, ctlPupilReacR, ctlPupilReacL, ctlLissamineL, ctlSchirmerR, ctlSchirmerL As HtmlInputText
        Dim ctlDryEyeComment As HtmlTextArea
        Dim ctlOcularDiagR, ctlOcularDiagL As HtmlInputText
        ' Children are added through IParserAccessor so that the container's own handling of
        ' parsed children applies. For a plain Control this appends to its Controls collection in
        ' order.
        Dim parser As IParserAccessor = __ctrl
        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag, and
        ' returns a literal served from the page's string resource. The spans used here run back
        ' to back: 34498 + 1667 = 36165, the offset of the next resource call. Lengthening any
        ' span therefore shifts every later offset.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(34498, 1667, True))
        ctlTbutR = __BuildControltxttbutR()
        parser.AddParsedSubObject(ctlTbutR)
        ' Short fragments are built inline as LiteralControl strings rather than read from the
        ' resource. Both kinds render their text as raw HTML with no encoding. The vbCrLf and
        ' indentation only keep the page source readable.
        parser.AddParsedSubObject(New LiteralControl("</td><td class =""style1 "">&nbsp;&nbsp;&nbsp;</td> <td>&nbsp;</td>" & vbCrLf & "                                                    <td class =""style15s "">TBUT</td>" & vbCrLf & "                                                    <td class =""style7"">"))
        ctlTbutL = __BuildControltxttbutL()
        parser.AddParsedSubObject(ctlTbutL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ' The lissamine pair follows the same R, resource span, L order as the TBUT row; 36165 +
        ' 314 = 36479 is where the schirmer separator starts.
        ctlLissamineR = __BuildControltxtlissamineR()
        parser.AddParsedSubObject(ctlLissamineR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36165, 314, True))
        ctlLissamineL = __BuildControltxtlissamineL()
        parser.AddParsedSubObject(ctlLissamineL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlSchirmerR = __BuildControltxtschirmerR()
        parser.AddParsedSubObject(ctlSchirmerR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36479, 295, True))
        ctlSchirmerL = __BuildControltxtschirmerL()
        parser.AddParsedSubObject(ctlSchirmerL)
        ' The 387-character span closes the schirmer row and opens the cell for the comment box.
        ' 36774 + 387 = 37161 is the offset of the span after the comment.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(36774, 387, True))
        ' ctlDryEyeComment is typed HtmlTextArea rather than HtmlInputText, matching the
        ' multi-line control that this builder returns.
        ctlDryEyeComment = __BuildControltxtdryeyecomment()
        parser.AddParsedSubObject(ctlDryEyeComment)
        ' A 1492-character span separates the comment box from the ocular diagnosis row. The next
        ' resource call starts at 37161 + 1492 = 38653.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(37161, 1492, True))
        ctlOcularDiagR = __BuildControltxtoculardiagR()
        parser.AddParsedSubObject(ctlOcularDiagR)
        ' Closes the R diagnosis cell and opens the L one inline. The diagnosis pair has no
        ' resource span between its two inputs.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    " & vbCrLf & "                                                    <td class =""style1 "">"))
        ctlOcularDiagL = __BuildControltxtoculardiagL()
        parser.AddParsedSubObject(ctlOcularDiagL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38653, 313, True))
        ctlMobility = __BuildControltxtmobility()
        parser.AddParsedSubObject(ctlMobility)
        ' The label "Patient Need(Distance/Near)" is rendered inline with a width of 30%. Editing
        ' this text does not move any resource offset, because inline literals are separate from
        ' the resource spans.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                     <td class =""style15s"" style =""width:30%;"">&nbsp;&nbsp;Patient Need(Distance/Near)</td> " & vbCrLf & "                                                    <td class =""style7"">"))
        ctlPatientNeed = __BuildControltxtpatientneed()
        parser.AddParsedSubObject(ctlPatientNeed)
        ' 38966 + 364 = 39330, the start of the span that separates txttrialnear from
        ' txtfinalpres.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(38966, 364, True))
        ctlTrialDis = __BuildControltxttrialdis()
        parser.AddParsedSubObject(ctlTrialDis)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                      <td class =""style15"">&nbsp;&nbsp;Trial for Near</td> " & vbCrLf & "                                                    <td class =""style7"">"))
        ctlTrialNear = __BuildControltxttrialnear()
        parser.AddParsedSubObject(ctlTrialNear)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39330, 315, True))
        ctlFinalPres = __BuildControltxtfinalpres()
        parser.AddParsedSubObject(ctlFinalPres)
        ' The label text "LVA Dispened" is rendered exactly as written in this string.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                      <td class =""style15"">&nbsp;&nbsp;LVA Dispened</td> " & vbCrLf & "                                                    <td class =""style7"">"))
        ctlLvaDispened = __BuildControltxtlvadispened()
        parser.AddParsedSubObject(ctlLvaDispened)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(39645, 358, True))
        ' ctlLvaComments is another HtmlTextArea, followed by the 1715-character span that leads
        ' into the height/width/MRD rows.
        ctlLvaComments = __BuildControltxtlvacomments()
        parser.AddParsedSubObject(ctlLvaComments)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(40003, 1715, True))
        ctlHeightR = __BuildControltxtheightR()
        parser.AddParsedSubObject(ctlHeightR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(41718, 295, True))
        ctlHeightL = __BuildControltxtheightL()
        parser.AddParsedSubObject(ctlHeightL)
        ' The fragment starts with "mm", so the unit renders directly after the L input inside the
        ' same cell. The rest of the fragment closes the row and opens the next one. The width,
        ' MRD1 and MRD2 pairs below reuse this exact fragment.
        parser.AddParsedSubObject(New LiteralControl("mm" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlWidthR = __BuildControltxtwidthR()
        parser.AddParsedSubObject(ctlWidthR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42013, 366, True))
        ctlWidthL = __BuildControltxtwidthL()
        parser.AddParsedSubObject(ctlWidthL)
        parser.AddParsedSubObject(New LiteralControl("mm" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlMrd1R = __BuildControltxtmrd1R()
        parser.AddParsedSubObject(ctlMrd1R)
        ' 42379 + 376 = 42755; the MRD1 and MRD2 separators have the same 376-character length and
        ' follow one another.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42379, 376, True))
        ctlMrd1L = __BuildControltxtmrd1L()
        parser.AddParsedSubObject(ctlMrd1L)
        parser.AddParsedSubObject(New LiteralControl("mm" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlMrd2R = __BuildControltxtmrd2R()
        parser.AddParsedSubObject(ctlMrd2R)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(42755, 376, True))
        ctlMrd2L = __BuildControltxtmrd2L()
        parser.AddParsedSubObject(ctlMrd2L)
        parser.AddParsedSubObject(New LiteralControl("mm" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlLpsR = __BuildControltxtlpsR()
        parser.AddParsedSubObject(ctlLpsR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43131, 284, True))
        ctlLpsL = __BuildControltxtlpsL()
        parser.AddParsedSubObject(ctlLpsL)
        ' The 1250-character span after txtlpsL closes this group and leads into the contrast
        ' sensitivity row. Its end, 43415 + 1250 = 44665, is the next offset.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(43415, 1250, True))
        ctlContrastSensR = __BuildControltxtcontrastsensR()
        parser.AddParsedSubObject(ctlContrastSensR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44665, 315, True))
        ctlContrastSensL = __BuildControltxtcontrastsensL()
        parser.AddParsedSubObject(ctlContrastSensL)
        ' In the second group, "mm" follows txtcontrastsensL and txthertelexopthL. The colour
        ' vision, EOM and pupil reaction fragments close their cells without it.
        parser.AddParsedSubObject(New LiteralControl("mm" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlColourVisionR = __BuildControltxtcolourvisionR()
        parser.AddParsedSubObject(ctlColourVisionR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(44980, 318, True))
        ctlColourVisionL = __BuildControltxtcolourvisionL()
        parser.AddParsedSubObject(ctlColourVisionL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlEomR = __BuildControltxteomR()
        parser.AddParsedSubObject(ctlEomR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45298, 310, True))
        ctlEomL = __BuildControltxteomL()
        parser.AddParsedSubObject(ctlEomL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlHertelExopthR = __BuildControltxthertelexopthR()
        parser.AddParsedSubObject(ctlHertelExopthR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(45608, 441, True))
        ctlHertelExopthL = __BuildControltxthertelexopthL()
        parser.AddParsedSubObject(ctlHertelExopthL)
        parser.AddParsedSubObject(New LiteralControl("mm" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctlPupilReacR = __BuildControltxtpupilReacR()
        parser.AddParsedSubObject(ctlPupilReacR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46049, 295, True))
        ctlPupilReacL = __BuildControltxtpupilReacL()
        parser.AddParsedSubObject(ctlPupilReacL)
        ' The last span closes the template's markup. 46344 + 532 = 46876 is the end of the final
        ' resource range used in this method.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46344, 532, True))
    End Sub

    ''' <summary>
    ''' Builds the panel's only trigger in this file: a Click on the control with ID btSave raises
    ''' an asynchronous postback that refreshes UpdatePanel5. The ID is resolved by string when the
    ''' panel registers its triggers, so renaming the button needs this literal changed too.
    ''' EventName must name an event that control exposes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control12() As AsyncPostBackTrigger
        Dim result As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btSave"
        trigger.EventName = "Click"
        result = trigger
        Return result
    End Function

    ''' <summary>
    ''' Adds the one trigger to the panel's Triggers collection; UpdatePanel5 receives it right
    ''' after its update mode is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control12()
        __ctrl.Add(trigger)
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel5 and wires up its template and trigger. The template holds only a
    ''' delegate, so __BuildControl__control10 runs, and the inner fields are set, only when the
    ''' panel instantiates its content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel5() As UpdatePanel
        Dim result As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel5 = panel
        ' CompiledTemplateBuilder wraps the delegate as an ITemplate. Each InstantiateIn call runs
        ' __BuildControl__control10 against the container it is given, creating a fresh set of
        ' inputs each time.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control10))
        panel.ID = "UpdatePanel5"
        ' In Conditional mode this panel re-renders during an asynchronous postback only when one
        ' of its triggers fires, a postback starts from inside it, or Update is called. Without
        ' the btSave trigger, a click on btSave would refresh it only if that button sits inside
        ' the panel.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        __BuildControl__control11(panel.Triggers)
        result = panel
        Return result
    End Function

    ''' <summary>
    ''' Builds the tab5 div and places UpdatePanel5 inside it between two whitespace literals. The
    ''' inline display:none means the tab renders hidden until its style is changed on the client or
    ''' the server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab5() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        tab5 = div
        div.ID = "tab5"
        ' The style value contains a line break and spaces; CSS treats them as whitespace between
        ' declarations, so the rules still apply.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; " & vbCrLf & "            margin-top: 21px; margin-left: 18px;display:none;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = div
        ' These literals hold only line breaks and spaces; they keep the page source indented and
        ' add nothing visible.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "          " & vbCrLf & "            "))
        panel = __BuildControlUpdatePanel5()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        result = div
        Return result
    End Function

    ''' <summary>
    ''' Builds txtlenstype with a 50-character limit, the largest in this file, and a width of 100%
    ''' of its cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtlenstype() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtlenstype = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtlenstype"
        ctrl.ID = "txtlenstype"
        ctrl.MaxLength = 50
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtlenscmp, with a 25-character limit and full cell width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtlenscmp() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtlenscmp = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtlenscmp"
        ctrl.ID = "txtlenscmp"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' The brnd fields get an 80% width. Here both the R and the L builders set a style, unlike the
    ''' first group where only the R fields do.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtbrndR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtbrndR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtbrndR"
        ctrl.ID = "txtbrndR"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtbaseR, 25 characters at 50% width; txtbaseL below is identical apart from its name
    ''' and ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtbaseR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtbaseR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtbaseR"
        ctrl.ID = "txtbaseR"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtpowerR with the same 25-character limit and 50% width as the base and diameter
    ''' fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtpowerR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpowerR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpowerR"
        ctrl.ID = "txtpowerR"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtdiamtrR, the third R field at 50% width in this group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtdiamtrR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtdiamtrR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtdiamtrR"
        ctrl.ID = "txtdiamtrR"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtbrndL with the same 80% width and 25-character limit as txtbrndR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtbrndL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtbrndL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtbrndL"
        ctrl.ID = "txtbrndL"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtbaseL; its MaxLength and style match txtbaseR, so both columns render at the same
    ''' size.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtbaseL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtbaseL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtbaseL"
        ctrl.ID = "txtbaseL"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtpowerL, mirroring txtpowerR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtpowerL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtpowerL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpowerL"
        ctrl.ID = "txtpowerL"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtdiamtrL, mirroring txtdiamtrR.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtdiamtrL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtdiamtrL = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtdiamtrL"
        ctrl.ID = "txtdiamtrL"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtdisposibility with a 15-character limit and full cell width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtdisposibility() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtdisposibility = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtdisposibility"
        ctrl.ID = "txtdisposibility"
        ctrl.MaxLength = 15
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtwearinghr, whose 3-character limit is the tightest in this file: "168" fits, but a
    ''' fourth character is refused by the browser.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtwearinghr() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtwearinghr = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtwearinghr"
        ctrl.ID = "txtwearinghr"
        ctrl.MaxLength = 3
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txttypsolution, 25 characters at full cell width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxttypsolution() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txttypsolution = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txttypsolution"
        ctrl.ID = "txttypsolution"
        ctrl.MaxLength = 25
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtsphSAR with a fixed 40px width and a 6-character limit, so a value such as
    ''' "-10.25" fits exactly and a seventh character is refused.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtsphSAR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtsphSAR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtsphSAR"
        ctrl.ID = "txtsphSAR"
        ctrl.MaxLength = 6
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtcylSAR with the same 6-character limit and 40px width as txtsphSAR, so the two
    ''' render side by side at equal size.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcylSAR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtcylSAR = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylSAR"
        ctrl.ID = "txtcylSAR"
        ctrl.MaxLength = 6
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px;")
        result = ctrl
        Return result
    End Function

End Class
End Namespace
