' Builds the control objects for an eye examination page: its head with title, stylesheet links
' and a script tag, a tab strip, and the text boxes and comment areas for dry eye, low vision and
' lid measurements. Each builder method creates one control, stores it in the field of the same
' name so page code can read it, sets its ID and attributes, and returns it to whoever nests it.
' The head and tab strip builders call the leaf builders in the order the markup should render,
' inserting literal text between them. The constructor loads the shared string resource once,
' before any builder that slices it can run.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class emr_eyeexaminwithrights_aspx
        Inherits Global.EyeExaminWithRights

        ''' <summary>
        ''' Shared by every instance of the page class. It stays False until the first instance has
        ''' stored the string resource and the dependency list, so later instances skip that work
        ''' and reuse the shared values.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Sets the virtual path on every instance. Only an instance created while the flag is
        ''' still False reads the string resource that the head builder slices, and records the
        ''' markup file and its code file as dependencies.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/EMR/EyeExaminWithRights.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' New String(1) allocates two slots, indexes 0 and 1, one for each path assigned
                ' below.
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/EMR/EyeExaminWithRights.aspx"
                dependencies(1) = "~/EMR/EyeExaminWithRights.aspx.vb"
                ' GetWrappedFileDependencies turns the two virtual paths into the form kept in the
                ' shared dependency field.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Set last, so the flag turns True only after both shared values have been
                ' assigned.
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False means methods are not attached to page events by their names alone. A
        ''' Page_Load-style handler in the base class runs only if it is wired up explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlTitle
            Dim ctrl As New HtmlTitle()
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' The href is relative to the page's folder, so from ~/EMR it resolves one level up to
            ' the site's css folder.
            ctrl.Href = "../css/EMRPatientRecord.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "../css/NSStyle.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "../css/EMRStyle.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim ctrl As New HtmlLink()
            ' Same pattern as the other links. Stylesheets linked later win over earlier ones when
            ' two rules have equal selector weight, so their order in the head matters.
            ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim ctrl As New HtmlLink()
            ctrl.Href = "../CSS/jquery.datetimepicker.css"
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return ctrl
        End Function

        ''' <summary>
        ''' Sets rel before href, unlike the earlier link builders. Browsers match rel
        ''' case-insensitively, so Stylesheet behaves like stylesheet.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlLink
            Dim ctrl As New HtmlLink()
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "Stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            ctrl.Href = "../CSS/wColorPicker.min.css"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As HtmlLink
            Dim ctrl As New HtmlLink()
            CType(ctrl, IAttributeAccessor).SetAttribute("rel", "Stylesheet")
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            ctrl.Href = "../CSS/wPaint.min.css"
            Return ctrl
        End Function

        ''' <summary>
        ''' Assembles the head in render order: the title, four stylesheet links, a 640-character
        ''' resource slice, two more links, an inline script tag, the last link, then a second
        ''' resource slice of 33858 characters. Each piece is emitted exactly where it is added, so
        ''' moving a call moves that piece in the output. For stylesheets, a move can also change
        ''' which rules win.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            ' Assigned before any children are added, so the Head1 field and the returned object
            ' are the same instance that receives every child below.
            Head1 = head
            head.ID = "Head1"
            ' The title is created with no text. Any title must be set on it later by page code.
            Dim title As HtmlTitle = __BuildControl__control2()
            Dim link As HtmlLink
            ' AddParsedSubObject is the same entry point the page parser uses. Each child is
            ' appended to the head's controls in call order.
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(title)
            link = __BuildControl__control3()
            parser.AddParsedSubObject(link)
            link = __BuildControl__control4()
            parser.AddParsedSubObject(link)
            link = __BuildControl__control5()
            parser.AddParsedSubObject(link)
            link = __BuildControl__control6()
            parser.AddParsedSubObject(link)
            ' Emits characters from offset 0, length 640, of the shared string resource. The True
            ' argument marks the slice as ASCII-only text.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 640, True))
            link = __BuildControl__control7()
            parser.AddParsedSubObject(link)
            link = __BuildControl__control8()
            parser.AddParsedSubObject(link)
            ' Written as literal markup rather than a control, so the server does not resolve the
            ' script path. It is relative to the page folder, like the link hrefs.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script type=""text/javascript"" src=""../jqueryui/js/wColorPicker.min.js""></script>" & vbCrLf & "    "))
            link = __BuildControl__control9()
            parser.AddParsedSubObject(link)
            ' Continues the resource exactly where the first slice ended. Offset 640 equals 0 +
            ' 640, so the two slices together cover characters 0 through 34497 (640 + 33858 − 1)
            ' with no gap or overlap.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(640, 33858, True))
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            ' A page may hold only one ScriptManager. This one is kept in ScriptManager1 so page
            ' code can reach it.
            Dim ctrl As New ScriptManager()
            ScriptManager1 = ctrl
            ctrl.ID = "ScriptManager1"
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltabMainEntry() As HtmlGenericControl
            ' Each tab item is an li holding a fixed anchor literal. Clicking it targets the
            ' element whose id matches the fragment, here tab2.
            Dim ctrl As New HtmlGenericControl("li")
            tabMainEntry = ctrl
            ctrl.ID = "tabMainEntry"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab2'>Refraction</a>"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltabDetailedEntry() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            tabDetailedEntry = ctrl
            ctrl.ID = "tabDetailedEntry"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab1'>Preliminary Procedure</a>"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltabdialated() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            tabdialated = ctrl
            ctrl.ID = "tabdialated"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab3'>Orthoptic Check Up</a>"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltabOtherProcdure() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            tabOtherProcdure = ctrl
            ctrl.ID = "tabOtherProcdure"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab6'>Contact Lens</a>"))
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltabPhysicalExam() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("li")
            tabPhysicalExam = ctrl
            ctrl.ID = "tabPhysicalExam"
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "")
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl("<a href='#tab5'>Dry Eye,LVA,Ptosis,Proptosis</a>"))
            Return ctrl
        End Function

        ''' <summary>
        ''' Builds the tab strip ul. Items are added in the order Refraction (#tab2), Preliminary
        ''' Procedure (#tab1), Orthoptic Check Up (#tab3), Contact Lens (#tab6), then Dry Eye
        ''' (#tab5), so the visible order follows these calls, not the anchor numbers. The
        ''' whitespace literals between items only shape the rendered text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlTabSection() As HtmlGenericControl
            Dim ctrl As New HtmlGenericControl("ul")
            TabSection = ctrl
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "tabs")
            ctrl.ID = "TabSection"
            ' The style value contains a vbCrLf line break. CSS treats it as whitespace, so both
            ' margin declarations still apply after the background colour.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "background-color: rgb(180, 180, 180);" & vbCrLf & "            margin-top: 0px; margin-bottom: 2px;")
            Dim item As HtmlGenericControl
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            item = __BuildControltabMainEntry()
            parser.AddParsedSubObject(item)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            item = __BuildControltabDetailedEntry()
            parser.AddParsedSubObject(item)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            item = __BuildControltabdialated()
            parser.AddParsedSubObject(item)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            item = __BuildControltabOtherProcdure()
            parser.AddParsedSubObject(item)
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
            item = __BuildControltabPhysicalExam()
            parser.AddParsedSubObject(item)
            parser.AddParsedSubObject(New LiteralControl("            " & vbCrLf & "        "))
            Return ctrl
        End Function

        ''' <summary>
        ''' Right-eye field, capped at 15 characters and sized to 80% of its container. The left-eye
        ''' partner built next gets no inline width and keeps the browser default.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxttbutR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txttbutR = ctrl
            ' Points the input at this page as the template that contains it.
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txttbutR"
            ctrl.ID = "txttbutR"
            ' MaxLength is rendered as the maxlength attribute, so the 15-character cap is applied
            ' by the browser. Nothing here trims a longer value posted to the server.
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:80%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxttbutL() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txttbutL = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txttbutL"
            ctrl.ID = "txttbutL"
            ' Like its right-eye counterpart, this field accepts at most 15 characters in the browser.
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' Same shape as the first dry eye pair: the right-eye input gets 80% width and the
        ''' left-eye input has no style.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtlissamineR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtlissamineR = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtlissamineR"
            ctrl.ID = "txtlissamineR"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:80%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtlissamineL() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtlissamineL = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtlissamineL"
            ctrl.ID = "txtlissamineL"
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' Third right/left pair in the same pattern: 15 characters each, with the width set only
        ''' on the right-eye field.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtschirmerR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtschirmerR = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtschirmerR"
            ctrl.ID = "txtschirmerR"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:80%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtschirmerL() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtschirmerL = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtschirmerL"
            ctrl.ID = "txtschirmerL"
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' HtmlTextArea has no MaxLength property, so the 500-character limit is written as a raw
        ''' attribute. It applies only in browsers that honour maxlength on text areas.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtdryeyecomment() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            txtdryeyecomment = ctrl
            ctrl.TemplateControl = Me
            ctrl.Name = "txtdryeyecomment"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NoVal")
            ctrl.ID = "txtdryeyecomment"
            CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
            ' The fixed 51px height gives the box a set starting size. Width follows the container
            ' at 85%.
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%; height: 51px;")
            Return ctrl
        End Function

        ''' <summary>
        ''' The ocular diagnosis pair breaks from the dry eye pairs: both eyes get the same 75%
        ''' width, so the two columns line up.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtoculardiagR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtoculardiagR = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtoculardiagR"
            ctrl.ID = "txtoculardiagR"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtoculardiagL() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtoculardiagL = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtoculardiagL"
            ctrl.ID = "txtoculardiagL"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Single field, not a right/left pair, with the 15-character cap and 75% width shared by
        ''' the low vision inputs that follow.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmobility() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtmobility = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtmobility"
            ctrl.ID = "txtmobility"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtpatientneed() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtpatientneed = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtpatientneed"
            ctrl.ID = "txtpatientneed"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        ''' <summary>
        ''' The trial distance and trial near fields use identical settings. A change to one usually
        ''' needs mirroring in the other to keep the rows consistent.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxttrialdis() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txttrialdis = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txttrialdis"
            ctrl.ID = "txttrialdis"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxttrialnear() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txttrialnear = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txttrialnear"
            ctrl.ID = "txttrialnear"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Keeps the same 15-character cap as the other low vision inputs, so a longer entry is cut
        ''' off in the browser.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtfinalpres() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtfinalpres = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtfinalpres"
            ctrl.ID = "txtfinalpres"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtlvadispened() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtlvadispened = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtlvadispened"
            ctrl.ID = "txtlvadispened"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:75%;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Same 500-character attribute limit as the dry eye comment. No height is set, so this box
        ''' keeps the browser's default height.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtlvacomments() As HtmlTextArea
            Dim ctrl As New HtmlTextArea()
            txtlvacomments = ctrl
            ctrl.TemplateControl = Me
            ctrl.Name = "txtlvacomments"
            CType(ctrl, IAttributeAccessor).SetAttribute("class", "NoVal")
            ctrl.ID = "txtlvacomments"
            CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 85%;")
            Return ctrl
        End Function

        ''' <summary>
        ''' Height, width, mrd1 and mrd2 each come as a right/left pair. Only the right-eye input
        ''' gets the 50% width, and the left-eye inputs carry no style attribute.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtheightR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtheightR = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtheightR"
            ctrl.ID = "txtheightR"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtheightL() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtheightL = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtheightL"
            ctrl.ID = "txtheightL"
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' Width pair follows the height pair exactly: right eye at 50% width, left eye unstyled,
        ''' both capped at 15 characters.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtwidthR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtwidthR = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtwidthR"
            ctrl.ID = "txtwidthR"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtwidthL() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtwidthL = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtwidthL"
            ctrl.ID = "txtwidthL"
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' First of the two mrd pairs, built and stored the same way. Each input is reachable
        ''' through its own field once its builder has run.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmrd1R() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtmrd1R = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtmrd1R"
            ctrl.ID = "txtmrd1R"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmrd1L() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtmrd1L = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtmrd1L"
            ctrl.ID = "txtmrd1L"
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' Second mrd pair. Its IDs differ from the first pair only by the digit, so the digit
        ''' keeps the posted values apart.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmrd2R() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtmrd2R = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtmrd2R"
            ctrl.ID = "txtmrd2R"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
            Return ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtmrd2L() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtmrd2L = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtmrd2L"
            ctrl.ID = "txtmrd2L"
            ctrl.MaxLength = 15
            Return ctrl
        End Function

        ''' <summary>
        ''' Follows the right-eye lid measurement pattern: stored in txtlpsR, capped at 15
        ''' characters and sized to 50% of its container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControltxtlpsR() As HtmlInputText
            Dim ctrl As New HtmlInputText()
            txtlpsR = ctrl
            ctrl.TemplateControl = Me
            CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ctrl.Name = "txtlpsR"
            ctrl.ID = "txtlpsR"
            ctrl.MaxLength = 15
            CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:50%;")
            Return ctrl
        End Function

    End Class

End Namespace
