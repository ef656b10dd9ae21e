Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    <DebuggerNonUserCode()>
    Private Function __BuildControlddldryaccpL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ' The field is assigned before any property is set, and the same instance is returned, so
        ' the page field and the caller's reference always point to one control.
        ddldryaccpL = ctrl
        ctrl.TemplateControl = Me
        ' The skin is applied before ID, AutoPostBack and CssClass are set, so these explicit
        ' values replace any matching values from the page's style sheet theme.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddldryaccpL"
        ' With AutoPostBack off, changing the selection does not submit the form. The chosen value
        ' reaches the server only when some other element posts the page.
        ctrl.AutoPostBack = False
        ' This class value goes into the control's Attributes collection. That collection is kept
        ' apart from the CssClass property set on the next line.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ctrl.CssClass = "select "
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the txtdrugfordilation free-text box. It stores the new input in its page field, sets
    ''' the markup attributes and returns it, and the caller adds it to its parent.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtdrugfordilation() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtdrugfordilation = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtdrugfordilation"
        ctrl.ID = "txtdrugfordilation"
        ' The 50-character cap is a browser attribute. It limits typing but does not limit the
        ' posted value, so server code reading this box cannot rely on it.
        ctrl.MaxLength = 50
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 90%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtspDA. It is one of a family of narrow six-character text boxes, and txtcylDA,
    ''' txtpwrDA and the left-hand boxes below share its shape, differing mainly in ID, width and
    ''' bounds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtspDA() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtspDA = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtspDA"
        ctrl.ID = "txtspDA"
        ' Six characters fit a signed value with two decimals: "-12.25" is exactly six, and the
        ' browser refuses a seventh keystroke.
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:38px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylDA() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcylDA = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylDA"
        ctrl.ID = "txtcylDA"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:38px;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrDA() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtpwrDA = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpwrDA"
        ctrl.ID = "txtpwrDA"
        ctrl.MaxLength = 6
        ' The power boxes are 43px wide, a little wider than the 38px sphere, cylinder and add
        ' boxes beside them.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 43px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddldialaccR in the same way as ddldryaccpL. The list starts with no items, the skin
    ''' is applied first and auto postback is off.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldialaccR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddldialaccR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddldialaccR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ctrl.CssClass = "select "
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtaddDA. Besides the six-character cap it carries min and max attributes of -30 and
    ''' 30.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddDA() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaddDA = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaddDA"
        ctrl.ID = "txtaddDA"
        ctrl.MaxLength = 6
        ' min and max are written only as markup attributes. Nothing in this method checks the
        ' number, so any range check belongs to the code that reads the posted value.
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-30")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "30")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:38px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddldialacctR with the same drop-down settings as ddldialaccR. Only the ID differs.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldialacctR() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddldialacctR = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddldialacctR"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ctrl.CssClass = "select "
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtsphDAL, the left-hand counterpart of txtspDA. Unlike txtspDA, it also carries the
    ''' -30 to 30 min and max attributes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphDAL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtsphDAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtsphDAL"
        ctrl.ID = "txtsphDAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-30")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "30")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:38px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtcylDAL. Like txtsphDAL, it carries the -30 to 30 bounds that its right-hand
    ''' counterpart txtcylDA does not set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylDAL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcylDAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylDAL"
        ctrl.ID = "txtcylDAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-30")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "30")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:38px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtpwrDAL, which matches txtpwrDA apart from the ID, including the 43px width and the
    ''' absence of min and max.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrDAL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtpwrDAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtpwrDAL"
        ctrl.ID = "txtpwrDAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 43px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddldialaccL, the left-hand match of ddldialaccR. The list is empty, auto postback is
    ''' off and the skin is applied before the explicit settings.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldialaccL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddldialaccL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddldialaccL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ctrl.CssClass = "select "
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtaddDAL, which mirrors txtaddDA: six characters, -30 to 30 attributes and 38px
    ''' width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddDAL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaddDAL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaddDAL"
        ctrl.ID = "txtaddDAL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-30")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "30")
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width:38px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddldialacctL, which mirrors ddldialacctR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddldialacctL() As DropDownList
        Dim result As DropDownList
        Dim ctrl As DropDownList = New DropDownList()
        ddldialacctL = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ddldialacctL"
        ctrl.AutoPostBack = False
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "dropdownh")
        ctrl.CssClass = "select "
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtarmSphR11. In this group the sphere and cylinder boxes take 50% of their
    ''' container's width, while the axis boxes use a fixed 50px.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtarmSphR11() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtarmSphR11 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtarmSphR11"
        ctrl.ID = "txtarmSphR11"
        ctrl.MaxLength = 6
        ' A percentage width makes the box grow and shrink with its containing element instead of
        ' keeping a fixed pixel size.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width :50%;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylarmR11() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcylarmR11 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylarmR11"
        ctrl.ID = "txtcylarmR11"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width :50%;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtaxisarmR11. It keeps the six-character cap of its neighbours but has a fixed 50px
    ''' width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisarmR11() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisarmR11 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxisarmR11"
        ctrl.ID = "txtaxisarmR11"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtspharmL11. With txtcylarmL11 and txtaxisarmL11 below, it repeats the right-hand
    ''' settings exactly, and only the IDs and fields differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtspharmL11() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtspharmL11 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtspharmL11"
        ctrl.ID = "txtspharmL11"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width :50%;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylarmL11() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcylarmL11 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylarmL11"
        ctrl.ID = "txtcylarmL11"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width :50%;")
        result = ctrl
        Return result
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaxisarmL11() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtaxisarmL11 = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtaxisarmL11"
        ctrl.ID = "txtaxisarmL11"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtATR, a five-character box with a keypress hook, -5 to 5 attributes and class iop1.
    ''' Its Name is set to "txtcylpowerR19" while its ID and field are txtATR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtATR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtATR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR19"
        ctrl.ID = "txtATR"
        ' Five characters fit a value such as "-4.50".
        ctrl.MaxLength = 5
        ' The handler returns the result of numDotOnly, so when that call yields false the browser
        ' discards the keystroke before it reaches the box.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        ' Class iop1 sets these keypress-filtered boxes apart from the class-iop inputs ddlATR and
        ' ddlATL.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddlATR. Despite its prefix, the code makes a plain HtmlInputText with a
    ''' five-character cap and class iop, and gives it no keypress hook and no bounds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlATR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ddlATR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "ddlATR"
        ctrl.ID = "ddlATR"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtATTR, configured like txtATR except that its Name is "txtcylpowerR21".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtATTR() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtATTR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR21"
        ctrl.ID = "txtATTR"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtATL, configured like txtATR except that its Name is "txtcylpowerR20".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtATL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtATL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR20"
        ctrl.ID = "txtATL"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds ddlATL, which mirrors ddlATR: a text input with a five-character cap and class iop.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlATL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        ddlATL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "ddlATL"
        ctrl.ID = "ddlATL"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtATTL, configured like txtATR except that its Name is "txtcylpowerR22".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtATTL() As HtmlInputText
        Dim result As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtATTL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcylpowerR22"
        ctrl.ID = "txtATTL"
        ctrl.MaxLength = 5
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", " return numDotOnly(event)")
        CType(ctrl, IAttributeAccessor).SetAttribute("min", "-5")
        CType(ctrl, IAttributeAccessor).SetAttribute("max", "5")
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "iop1")
        result = ctrl
        Return result
    End Function

    ''' <summary>
    ''' Builds the txtadvice text area. It stores the area in its field, sets the class, size and
    ''' length limit, and returns it to the caller.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtadvice() As HtmlTextArea
        Dim result As HtmlTextArea
        Dim ctrl As HtmlTextArea = New HtmlTextArea()
        txtadvice = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "txtadvice"
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "NoVal")
        ctrl.Cols = 20
        ' HtmlTextArea has no MaxLength property, so the 500-character limit is written as a raw
        ' maxlength attribute on the textarea element.
        CType(ctrl, IAttributeAccessor).SetAttribute("maxlength", "500")
        ctrl.Name = "txtadvice"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 80%; height: 45px; margin-top: 3px;")
        ' Rows and Cols give only a default size. The inline style's 80% width and 45px height
        ' decide what is actually displayed.
        ctrl.Rows = 1
        result = ctrl
        Return result
    End Function
End Class
End Namespace
