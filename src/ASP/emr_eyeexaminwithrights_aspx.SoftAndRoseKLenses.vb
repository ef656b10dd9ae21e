Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the HTML input controls behind the R and L soft, RoseK, over and rosek fields of this
    ''' page, with one private function per control. Each function creates a new HtmlInputText, or
    ''' an HtmlTextArea for txtRoseKcomment. It stores the control in the page field of the same
    ''' name, ties it to the page through TemplateControl, then sets type, name, ID, a length limit
    ''' and an inline style before returning it. The functions share no state besides those fields
    ''' and never call one another, so they can run in any order. A field refers to its control only
    ''' once that field's own builder has run.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftbrndR() As HtmlInputText
        Dim result As HtmlInputText
        ' A new instance is made on every call. Calling the builder twice would leave txtsoftbrndR
        ' pointing at the second control, while the first one stays wherever the caller put it.
        Dim control As HtmlInputText = New HtmlInputText()
        ' The field is assigned before any property is set. Because it holds a reference to the
        ' same object, each setting below is visible through txtsoftbrndR as well as through the
        ' returned value.
        txtsoftbrndR = control
        ' Makes this page the control's template control, the owner ASP.NET consults when the
        ' control needs its surrounding template context.
        control.TemplateControl = Me
        ' The parameterless HtmlInputText constructor already gives type text. Setting it through
        ' IAttributeAccessor keeps the rendered attribute explicit and matches the other builders
        ' here.
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftbrndR"
        ' ID is what FindControl looks up and what the rendered client id is built from. It must
        ' stay unique among sibling controls, and every builder here reuses its field's name for
        ' both Name and ID.
        control.ID = "txtsoftbrndR"
        ' MaxLength renders as the HTML maxlength attribute, so the browser stops typing at 25
        ' characters. It does not check or cut values posted to the server.
        control.MaxLength = 25
        ' A percentage width follows the containing element: in a 200px cell this box is 160px
        ' wide. The matching L builder uses the same 80%.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 80%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Same pattern as txtsoftbrndR, but with a 50% width: in a 200px cell the box is 100px wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftbaseR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        ' As in every builder here, the field is set first so it and the returned value are the
        ' same configured object.
        txtsoftbaseR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftbaseR"
        control.ID = "txtsoftbaseR"
        ' Limit of 25 characters, shared by all the soft, RoseK and rosek single-line fields.
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtsoftpowerR with the same settings as txtsoftbaseR: a 25-character limit and a 50%
    ''' width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftpowerR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsoftpowerR = control
        ' Without this assignment, the control would have no template control of its own before it
        ' is placed on the page.
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftpowerR"
        control.ID = "txtsoftpowerR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtsoftdiamtrR with the same 25-character limit and 50% width as the other soft R
    ''' fields after the first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftdiamtrR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsoftdiamtrR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftdiamtrR"
        ' The ID string must match the field name if other page code finds this control by ID
        ' rather than through the field.
        control.ID = "txtsoftdiamtrR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtsoftbrndR, with identical limit and 80% width, so both columns line
    ''' up when their cells are the same width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftbrndL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        ' Assigning here is what makes txtsoftbrndL usable from the rest of the class after this
        ' function returns.
        txtsoftbrndL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftbrndL"
        control.ID = "txtsoftbrndL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 80%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtsoftbaseR: a 25-character limit and 50% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftbaseL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsoftbaseL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftbaseL"
        control.ID = "txtsoftbaseL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtsoftpowerR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftpowerL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsoftpowerL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftpowerL"
        control.ID = "txtsoftpowerL"
        ' The browser enforces this limit only while typing; a longer value can still reach the
        ' server by other means.
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtsoftdiamtrR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsoftdiamtrL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsoftdiamtrL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsoftdiamtrL"
        control.ID = "txtsoftdiamtrL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' The RoseK fields switch from percentage to a fixed width. At 130px this box keeps its size
    ''' whatever width its cell has, unlike the 50% soft fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKcentR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        ' Assigned before configuration, like every other field in this class.
        txtRoseKcentR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKcentR"
        control.ID = "txtRoseKcentR"
        control.MaxLength = 25
        ' A fixed 130px width, shared by all eight RoseK single-line builders, R and L alike.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtRoseKcentR: a 25-character limit and 130px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKcentL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKcentL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKcentL"
        control.ID = "txtRoseKcentL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtRoseKstabR with the same 25-character limit and fixed 130px width as the other
    ''' RoseK fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKstabR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKstabR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKstabR"
        ' Uses the field name as ID, like every builder here, so a search by ID and the field
        ' reach the same control.
        control.ID = "txtRoseKstabR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtRoseKstabR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKstabL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKstabL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKstabL"
        control.ID = "txtRoseKstabL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtRoseKmovR: a 25-character limit and fixed 130px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKmovR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKmovR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKmovR"
        control.ID = "txtRoseKmovR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtRoseKmovR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKmovL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKmovL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKmovL"
        control.ID = "txtRoseKmovL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtRoseKstatR: a 25-character limit and fixed 130px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKstatR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKstatR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKstatR"
        control.ID = "txtRoseKstatR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtRoseKstatR. It is the last of the eight RoseK single-line fields, all
    ''' sized alike.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKstatL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtRoseKstatL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtRoseKstatL"
        control.ID = "txtRoseKstatL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 130px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' The only builder here that returns an HtmlTextArea instead of an HtmlInputText. It is also
    ''' the only one that sets a class, and it sets no type because a textarea has none.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtRoseKcomment() As HtmlTextArea
        Dim result As HtmlTextArea
        ' HtmlTextArea has no type or MaxLength property, so those steps from the other builders
        ' are absent or done as raw attributes.
        Dim control As HtmlTextArea = New HtmlTextArea()
        txtRoseKcomment = control
        control.TemplateControl = Me
        control.Name = "txtRoseKcomment"
        ' Adds class NoVal. Among these builders only this control carries it, so any stylesheet
        ' or script keyed on that class picks out this control alone.
        DirectCast(control, IAttributeAccessor).SetAttribute("class", "NoVal")
        control.ID = "txtRoseKcomment"
        ' Set as a raw attribute because HtmlTextArea exposes no MaxLength property. The string
        ' "500" is written out as is, and a browser that honours maxlength on textareas stops
        ' input at 500 characters.
        DirectCast(control, IAttributeAccessor).SetAttribute("maxlength", "500")
        ' Both dimensions are relative: in a 400px by 100px container the area is 340px wide and
        ' 80px high, because height follows the container's height.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 85%; height:80%")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' The Over fields use a much tighter limit than the rest: 6 characters with a fixed 50px
    ''' width. A 7-character entry such as 1234567 stops at 123456.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphOverR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsphOverR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsphOverR"
        control.ID = "txtsphOverR"
        ' The 6-character limit applies to all twelve Over builders, six for R and six for L.
        control.MaxLength = 6
        ' The fixed 50px width is shared by every Over field, so the R and L rows stay aligned
        ' regardless of cell width.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtcylOverR with the same 6-character limit and 50px width as txtsphOverR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylOverR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtcylOverR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtcylOverR"
        control.ID = "txtcylOverR"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtpwrOverR: a 6-character limit and 50px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrOverR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtpwrOverR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtpwrOverR"
        control.ID = "txtpwrOverR"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtvaOverR: a 6-character limit and 50px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtvaOverR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtvaOverR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtvaOverR"
        control.ID = "txtvaOverR"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtaddpwroverR, written with a lower-case "over" in its name. Its settings match the
    ''' other Over fields: a 6-character limit and 50px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddpwroverR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        ' The field name's casing must match its declaration exactly only where the language
        ' requires it. VB is case-insensitive here, but the ID string below keeps the lower-case
        ' form for client-side lookups.
        txtaddpwroverR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaddpwroverR"
        control.ID = "txtaddpwroverR"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtaddvaoverR: a 6-character limit and 50px width. It is the last of the six R Over
    ''' fields.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddvaoverR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtaddvaoverR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaddvaoverR"
        control.ID = "txtaddvaoverR"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' First of the six L Over fields, mirroring txtsphOverR: a 6-character limit and 50px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtsphOverL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtsphOverL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtsphOverL"
        control.ID = "txtsphOverL"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtcylOverR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtcylOverL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtcylOverL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtcylOverL"
        control.ID = "txtcylOverL"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtpwrOverR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtpwrOverL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtpwrOverL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtpwrOverL"
        control.ID = "txtpwrOverL"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtvaOverR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtvaOverL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtvaOverL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtvaOverL"
        control.ID = "txtvaOverL"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtaddpwroverR, keeping the same lower-case "over" in both Name and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddpwroverL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtaddpwroverL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaddpwroverL"
        control.ID = "txtaddpwroverL"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtaddvaoverR, and the last Over builder. Like all twelve, it allows 6
    ''' characters at 50px.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtaddvaoverL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtaddvaoverL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtaddvaoverL"
        control.ID = "txtaddvaoverL"
        control.MaxLength = 6
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' The rosek group, in lower case, is separate from the RoseK fields above and is sized like
    ''' the soft group. It differs only in this first field, which is 70% wide instead of 80%.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekbrndR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekbrndR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekbrndR"
        control.ID = "txtrosekbrndR"
        control.MaxLength = 25
        ' In a 200px cell this box is 140px wide, 20px narrower than the matching soft field.
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtrosekbaseR: a 25-character limit and 50% width, the same as txtsoftbaseR.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekbaseR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekbaseR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekbaseR"
        control.ID = "txtrosekbaseR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtrosekpowerR: a 25-character limit and 50% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekpowerR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekpowerR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekpowerR"
        control.ID = "txtrosekpowerR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Builds txtrosekdiamtrR: a 25-character limit and 50% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekdiamtrR() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekdiamtrR = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekdiamtrR"
        control.ID = "txtrosekdiamtrR"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtrosekbrndR, with the same 70% width and 25-character limit.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekbrndL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekbrndL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekbrndL"
        control.ID = "txtrosekbrndL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtrosekbaseR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekbaseL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekbaseL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekbaseL"
        control.ID = "txtrosekbaseL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Left counterpart of txtrosekpowerR, with the same limit and width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekpowerL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekpowerL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekpowerL"
        control.ID = "txtrosekpowerL"
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function

    ''' <summary>
    ''' Last builder here, the left counterpart of txtrosekdiamtrR. Like every other builder, it
    ''' returns the same object it stored in its field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtrosekdiamtrL() As HtmlInputText
        Dim result As HtmlInputText
        Dim control As HtmlInputText = New HtmlInputText()
        txtrosekdiamtrL = control
        control.TemplateControl = Me
        DirectCast(control, IAttributeAccessor).SetAttribute("type", "text")
        control.Name = "txtrosekdiamtrL"
        control.ID = "txtrosekdiamtrL"
        ' A 25-character limit, as in every soft, RoseK and rosek single-line field.
        control.MaxLength = 25
        DirectCast(control, IAttributeAccessor).SetAttribute("style", "width: 50%;")
        result = control
        Return result
    End Function
End Class
End Namespace
