Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Creates the hidden input that __BuildControl__control85 places near the end of the
    ''' UpdatePanel3 template. The page field hdntxtaddPMTLDial is pointed at the new instance
    ''' before any property is set, so server code reading that field sees this control once the
    ''' template has run. Setting TemplateControl to Me ties the control to this page for
    ''' relative-path resolution. No Name is set, so the posted field name comes from the ID and the
    ''' naming containers it sits in.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdntxtaddPMTLDial() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        hdntxtaddPMTLDial = newControl
        newControl.TemplateControl = Me
        ' The type attribute is written through IAttributeAccessor as a raw attribute, so it is
        ' emitted exactly as given.
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        newControl.ID = "hdntxtaddPMTLDial"
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the dropdown ddladdAccLDial, the last control added to the UpdatePanel3 template. No
    ''' list items are added in this method. Whatever options it shows must be placed in its Items
    ''' collection after construction; otherwise it renders as an empty select.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddladdAccLDial() As Global.System.Web.UI.WebControls.DropDownList
        Dim result As Global.System.Web.UI.WebControls.DropDownList
        Dim newControl As Global.System.Web.UI.WebControls.DropDownList = New Global.System.Web.UI.WebControls.DropDownList()
        ddladdAccLDial = newControl
        newControl.TemplateControl = Me
        ' Applies any skin from the page's stylesheet theme. This runs before the ID and
        ' attributes are set, so values assigned afterwards win over skin values for the same
        ' properties.
        newControl.ApplyStyleSheetSkin(Me)
        newControl.ID = "ddladdAccLDial"
        ' With AutoPostBack off, changing the selection does not submit the form. The chosen value
        ' only reaches the server with the next postback, such as the btSave click registered as a
        ' trigger on UpdatePanel3.
        newControl.AutoPostBack = False
        ' The class is added as a raw HTML attribute rather than through CssClass, so the markup
        ' carries it as written.
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "dropdownh")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Fills the content template of UpdatePanel3 by appending children to the container it is
    ''' handed, strictly in call order. Static markup chunks alternate with server controls, and
    ''' each control sits exactly where its builder call falls between two chunks. Moving a call, or
    ''' dropping a chunk, shifts the control into a different table cell or breaks the surrounding
    ''' HTML. Each __BuildControl... call it makes also assigns the matching page field, so those
    ''' fields are only set once this template has been instantiated.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control85(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim ctlTable1 As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim ctltxtaxisSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlddlvisionSCRDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtaddAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctlddladdSCRDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtsphAccLDial, ctlhdntxtcylAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctltxtaxisSCLtxtaxisSCL As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlddlvisionSCLDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtaddAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctlddladdSCLDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdnDialArmSphOD, ctlhdntxtsphSCRDial, ctlhdntxtcylSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctltxtaxisPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlddlvisionPmtRDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtaddSCRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctlddladdPMTRDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtsphSCLDial, ctlhdntxtcylSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctltxtaxisPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlddlvisionPmtLDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdnDialArmCylOD, ctlhdntxtaddSCLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctlddladdPMTLDial, ctlddlvisionunaidedsphRDial, ctlddlvisionunaidedcylRDial, ctlddlvisionunaidedPHRDial, ctlddlvisionunaidedsphLDial, ctlddlvisionunaidedcylLDial, ctlddlvisionunaidedPHLDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtsphPmtRDial, ctlhdntxtcylPmtRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctltxtDialArmAxisOD, ctltxtaxisAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlddlvisionAccRDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtaddPMTRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctlddladdAccRDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtsphPmtLDial, ctlhdntxtcylPmtLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctltxtaxisAccLDial As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlddlvisionAccLDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdntxtaddPMTLDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctlddladdAccLDial As Global.System.Web.UI.WebControls.DropDownList
        Dim ctlhdnDialArmSphOS, ctlhdnDialArmCylOS As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctltxtDialArmAxisOS As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlhdntxtsphAccRDial, ctlhdntxtcylAccRDial As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Adding children through IParserAccessor makes the container treat them like parsed
        ' markup. Literals and controls are appended to its Controls collection in exactly this
        ' sequence.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' Resource-based literal controls hold the static HTML between server controls. They take
        ' an offset and length into the page's markup resource; the final True flag marks the
        ' chunk as ASCII-only text.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(101685, 452, True))
        ' Table1 is placed first in the template, ahead of every arm and refraction field that
        ' follows.
        ctlTable1 = __BuildControlTable1()
        parser.AddParsedSubObject(ctlTable1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(102137, 1823, True))
        ' From here the pattern repeats per row: a hidden input for one value, then a hidden input
        ' for another, then a visible text box for the axis, each separated by a markup chunk.
        ' hdnDialArmSphOD, hdnDialArmCylOD and txtDialArmAxisOD form the OD group; the OS group
        ' follows the same shape.
        ctlhdnDialArmSphOD = __BuildControlhdnDialArmSphOD()
        parser.AddParsedSubObject(ctlhdnDialArmSphOD)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(103960, 324, True))
        ctlhdnDialArmCylOD = __BuildControlhdnDialArmCylOD()
        parser.AddParsedSubObject(ctlhdnDialArmCylOD)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(104284, 318, True))
        ctltxtDialArmAxisOD = __BuildControltxtDialArmAxisOD()
        parser.AddParsedSubObject(ctltxtDialArmAxisOD)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(104602, 540, True))
        ctlhdnDialArmSphOS = __BuildControlhdnDialArmSphOS()
        parser.AddParsedSubObject(ctlhdnDialArmSphOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(105142, 324, True))
        ctlhdnDialArmCylOS = __BuildControlhdnDialArmCylOS()
        parser.AddParsedSubObject(ctlhdnDialArmCylOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(105466, 322, True))
        ctltxtDialArmAxisOS = __BuildControltxtDialArmAxisOS()
        parser.AddParsedSubObject(ctltxtDialArmAxisOS)
        ' A long markup chunk separates the arm fields from the next block, which begins with the
        ' Acc right-side hidden fields.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(105788, 2786, True))
        ctlhdntxtsphAccRDial = __BuildControlhdntxtsphAccRDial()
        parser.AddParsedSubObject(ctlhdntxtsphAccRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(108574, 320, True))
        ctlhdntxtcylAccRDial = __BuildControlhdntxtcylAccRDial()
        parser.AddParsedSubObject(ctlhdntxtcylAccRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(108894, 314, True))
        ctltxtaxisSCRDial = __BuildControltxtaxisSCRDial()
        parser.AddParsedSubObject(ctltxtaxisSCRDial)
        ' An inline literal closes the current cell and opens a new centered cell with class
        ' style1. The next dropdown therefore lands in its own column. The left-side rows use the
        ' same literal with class style2.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ctlddlvisionSCRDial = __BuildControlddlvisionSCRDial()
        parser.AddParsedSubObject(ctlddlvisionSCRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(109208, 531, True))
        ctlhdntxtaddAccRDial = __BuildControlhdntxtaddAccRDial()
        parser.AddParsedSubObject(ctlhdntxtaddAccRDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ctlddladdSCRDial = __BuildControlddladdSCRDial()
        parser.AddParsedSubObject(ctlddladdSCRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(109739, 416, True))
        ' The left-side block mirrors the right-side one: sph and cyl hidden inputs, an axis text
        ' box, a vision dropdown, an add hidden input and an add dropdown, each placed between
        ' markup chunks.
        ctlhdntxtsphAccLDial = __BuildControlhdntxtsphAccLDial()
        parser.AddParsedSubObject(ctlhdntxtsphAccLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(110155, 320, True))
        ctlhdntxtcylAccLDial = __BuildControlhdntxtcylAccLDial()
        parser.AddParsedSubObject(ctlhdntxtcylAccLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(110475, 320, True))
        ' The field name ctltxtaxisSCLtxtaxisSCL is used as it stands. Its builder sets the page
        ' field of the same name.
        ctltxtaxisSCLtxtaxisSCL = __BuildControltxtaxisSCLtxtaxisSCL()
        parser.AddParsedSubObject(ctltxtaxisSCLtxtaxisSCL)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ctlddlvisionSCLDial = __BuildControlddlvisionSCLDial()
        parser.AddParsedSubObject(ctlddlvisionSCLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(110795, 388, True))
        ctlhdntxtaddAccLDial = __BuildControlhdntxtaddAccLDial()
        parser.AddParsedSubObject(ctlhdntxtaddAccLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(111183, 314, True))
        ctlddladdSCLDial = __BuildControlddladdSCLDial()
        parser.AddParsedSubObject(ctlddladdSCLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(111497, 2637, True))
        ' The SC rows start here with the same sph, cyl and axis sequence, followed by the Pmt
        ' vision and PMT add controls.
        ctlhdntxtsphSCRDial = __BuildControlhdntxtsphSCRDial()
        parser.AddParsedSubObject(ctlhdntxtsphSCRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(114134, 321, True))
        ctlhdntxtcylSCRDial = __BuildControlhdntxtcylSCRDial()
        parser.AddParsedSubObject(ctlhdntxtcylSCRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(114455, 315, True))
        ctltxtaxisPmtRDial = __BuildControltxtaxisPmtRDial()
        parser.AddParsedSubObject(ctltxtaxisPmtRDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ctlddlvisionPmtRDial = __BuildControlddlvisionPmtRDial()
        parser.AddParsedSubObject(ctlddlvisionPmtRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(114770, 346, True))
        ctlhdntxtaddSCRDial = __BuildControlhdntxtaddSCRDial()
        parser.AddParsedSubObject(ctlhdntxtaddSCRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(115116, 315, True))
        ctlddladdPMTRDial = __BuildControlddladdPMTRDial()
        parser.AddParsedSubObject(ctlddladdPMTRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(115431, 416, True))
        ctlhdntxtsphSCLDial = __BuildControlhdntxtsphSCLDial()
        parser.AddParsedSubObject(ctlhdntxtsphSCLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(115847, 321, True))
        ctlhdntxtcylSCLDial = __BuildControlhdntxtcylSCLDial()
        parser.AddParsedSubObject(ctlhdntxtcylSCLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(116168, 321, True))
        ctltxtaxisPmtLDial = __BuildControltxtaxisPmtLDial()
        parser.AddParsedSubObject(ctltxtaxisPmtLDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ctlddlvisionPmtLDial = __BuildControlddlvisionPmtLDial()
        parser.AddParsedSubObject(ctlddlvisionPmtLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(116489, 388, True))
        ctlhdntxtaddSCLDial = __BuildControlhdntxtaddSCLDial()
        parser.AddParsedSubObject(ctlhdntxtaddSCLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(116877, 316, True))
        ctlddladdPMTLDial = __BuildControlddladdPMTLDial()
        parser.AddParsedSubObject(ctlddladdPMTLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(117193, 1855, True))
        ' The unaided block holds six dropdowns, sph, cyl and PH for each side. They have no
        ' hidden or text companions, so this row carries dropdown values only.
        ctlddlvisionunaidedsphRDial = __BuildControlddlvisionunaidedsphRDial()
        parser.AddParsedSubObject(ctlddlvisionunaidedsphRDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ctlddlvisionunaidedcylRDial = __BuildControlddlvisionunaidedcylRDial()
        parser.AddParsedSubObject(ctlddlvisionunaidedcylRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(119048, 350, True))
        ctlddlvisionunaidedPHRDial = __BuildControlddlvisionunaidedPHRDial()
        parser.AddParsedSubObject(ctlddlvisionunaidedPHRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(119398, 410, True))
        ctlddlvisionunaidedsphLDial = __BuildControlddlvisionunaidedsphLDial()
        parser.AddParsedSubObject(ctlddlvisionunaidedsphLDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ctlddlvisionunaidedcylLDial = __BuildControlddlvisionunaidedcylLDial()
        parser.AddParsedSubObject(ctlddlvisionunaidedcylLDial)
        ' This literal also holds a non-breaking space, closes a cell and opens a new one
        ' containing the text OS. That label therefore renders in the cell just before the
        ' ddlvisionunaidedPHLDial dropdown.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            &nbsp;" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            OS"))
        ctlddlvisionunaidedPHLDial = __BuildControlddlvisionunaidedPHLDial()
        parser.AddParsedSubObject(ctlddlvisionunaidedPHLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(119808, 2574, True))
        ' The last block places the Pmt hidden inputs beside Acc axis and vision controls and the
        ' PMT add hidden inputs beside Acc add dropdowns. It follows the same chunk, control,
        ' chunk order as the earlier rows.
        ctlhdntxtsphPmtRDial = __BuildControlhdntxtsphPmtRDial()
        parser.AddParsedSubObject(ctlhdntxtsphPmtRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(122382, 367, True))
        ctlhdntxtcylPmtRDial = __BuildControlhdntxtcylPmtRDial()
        parser.AddParsedSubObject(ctlhdntxtcylPmtRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(122749, 315, True))
        ctltxtaxisAccRDial = __BuildControltxtaxisAccRDial()
        parser.AddParsedSubObject(ctltxtaxisAccRDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style1"">" & vbCrLf & "                                            "))
        ctlddlvisionAccRDial = __BuildControlddlvisionAccRDial()
        parser.AddParsedSubObject(ctlddlvisionAccRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(123064, 346, True))
        ctlhdntxtaddPMTRDial = __BuildControlhdntxtaddPMTRDial()
        parser.AddParsedSubObject(ctlhdntxtaddPMTRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(123410, 316, True))
        ctlddladdAccRDial = __BuildControlddladdAccRDial()
        parser.AddParsedSubObject(ctlddladdAccRDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(123726, 416, True))
        ctlhdntxtsphPmtLDial = __BuildControlhdntxtsphPmtLDial()
        parser.AddParsedSubObject(ctlhdntxtsphPmtLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(124142, 321, True))
        ctlhdntxtcylPmtLDial = __BuildControlhdntxtcylPmtLDial()
        parser.AddParsedSubObject(ctlhdntxtcylPmtLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(124463, 321, True))
        ctltxtaxisAccLDial = __BuildControltxtaxisAccLDial()
        parser.AddParsedSubObject(ctltxtaxisAccLDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ctlddlvisionAccLDial = __BuildControlddlvisionAccLDial()
        parser.AddParsedSubObject(ctlddlvisionAccLDial)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(124784, 575, True))
        ' hdntxtaddPMTLDial and ddladdAccLDial, built by the first two methods above, close the
        ' sequence. They are separated by an inline style2 cell break.
        ctlhdntxtaddPMTLDial = __BuildControlhdntxtaddPMTLDial()
        parser.AddParsedSubObject(ctlhdntxtaddPMTLDial)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td align=""center"" class=""style2"">" & vbCrLf & "                                            "))
        ctlddladdAccLDial = __BuildControlddladdAccLDial()
        parser.AddParsedSubObject(ctlddladdAccLDial)
        ' The closing chunk supplies the remaining HTML after the last dropdown, including the
        ' closing tags. Removing it would leave the table markup open.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(125359, 296, True))
    End Sub

    ''' <summary>
    ''' Creates an asynchronous postback trigger that fires on the Click event of the control whose
    ''' ID is btSave. The ID is matched when the trigger is resolved, so renaming that button
    ''' without updating this string detaches the trigger.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim result As Global.System.Web.UI.AsyncPostBackTrigger
        Dim newTrigger As Global.System.Web.UI.AsyncPostBackTrigger = New Global.System.Web.UI.AsyncPostBackTrigger()
        newTrigger.ControlID = "btSave"
        newTrigger.EventName = "Click"
        result = newTrigger
        Return result
    End Function

    ''' <summary>
    ''' Registers the btSave trigger in the trigger collection passed in, which is the Triggers
    ''' collection of UpdatePanel3. It is the only trigger added here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control102(ByVal __ctrl As Global.System.Web.UI.UpdatePanelTriggerCollection)
        Dim saveTrigger As Global.System.Web.UI.AsyncPostBackTrigger = __BuildControl__control103()
        __ctrl.Add(saveTrigger)
    End Sub

    ''' <summary>
    ''' Creates UpdatePanel3 and assigns it to its page field. Its content is not built now: the
    ''' panel keeps a template that calls __BuildControl__control85 when the panel instantiates its
    ''' contents. All fields set inside that method stay unassigned until then.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel3() As Global.System.Web.UI.UpdatePanel
        Dim result As Global.System.Web.UI.UpdatePanel
        Dim newControl As Global.System.Web.UI.UpdatePanel = New Global.System.Web.UI.UpdatePanel()
        UpdatePanel3 = newControl
        ' CompiledTemplateBuilder wraps the method as an ITemplate. InstantiateIn passes the
        ' container to __BuildControl__control85, which appends the whole refraction table into
        ' it.
        newControl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control85))
        newControl.ID = "UpdatePanel3"
        ' In Conditional mode the panel re-renders during a partial postback only when one of its
        ' triggers fires, when a child control posts back while ChildrenAsTriggers is on, or when
        ' Update is called. Otherwise its markup in the browser is left unchanged.
        newControl.UpdateMode = Global.System.Web.UI.UpdatePanelUpdateMode.Conditional
        ' The trigger collection is filled here, after the template is assigned, so the panel has
        ' its btSave trigger before it joins the page.
        __BuildControl__control102(newControl.Triggers)
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the div tab3_1 as a generic HTML container and assigns it to its page field. It wraps
    ''' UpdatePanel3 between two whitespace literals. It starts hidden through inline display:none,
    ''' so client code must change that style for the tab to appear.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltab3_1() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim result As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        tab3_1 = newControl
        newControl.ID = "tab3_1"
        ' The style value spans two lines with an embedded CRLF. Browsers treat that as whitespace
        ' inside the CSS, so the margin-left rule still applies.
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "            margin-left: 18px;")
        Dim ctlUpdatePanel3 As Global.System.Web.UI.UpdatePanel
        Dim parser As Global.System.Web.UI.IParserAccessor = newControl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "            "))
        ctlUpdatePanel3 = __BuildControlUpdatePanel3()
        parser.AddParsedSubObject(ctlUpdatePanel3)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "        "))
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the free-text input txtTonoOM. MaxLength 15 is rendered as the maxlength attribute.
    ''' It limits typing in the browser but is not checked when the value is posted back.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoOM() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        txtTonoOM = newControl
        newControl.TemplateControl = Me
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        newControl.Name = "txtTonoOM"
        newControl.ID = "txtTonoOM"
        newControl.MaxLength = 15
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Same setup as txtTonoOM, bound to txtTonoCT, with the same 15-character browser limit and
    ''' 70% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoCT() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        txtTonoCT = newControl
        newControl.TemplateControl = Me
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        newControl.Name = "txtTonoCT"
        newControl.ID = "txtTonoCT"
        newControl.MaxLength = 15
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtTonoNPL, a short numeric field. MaxLength 6 allows, for example, "123456" but
    ''' stops a seventh key in the browser. The NumTxt1 class and the keypress handler add
    ''' client-side filtering.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoNPL() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        txtTonoNPL = newControl
        newControl.TemplateControl = Me
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        newControl.Name = "txtTonoNPL"
        newControl.ID = "txtTonoNPL"
        newControl.MaxLength = 6
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NumTxt1")
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
        ' The handler returns the result of NumbersOnly. A false return from onkeypress cancels
        ' the keystroke, so which characters are accepted depends entirely on that client
        ' function.
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", " return NumbersOnly(event)")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the comments textarea. HtmlTextArea offers no MaxLength property, so the 500 limit is
    ''' set as a raw maxlength attribute. Browsers that honor it stop input at 500 characters; the
    ''' server receives whatever is posted.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoComments() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlTextArea = New Global.System.Web.UI.HtmlControls.HtmlTextArea()
        txtTonoComments = newControl
        newControl.TemplateControl = Me
        newControl.Name = "txtTonoComments"
        newControl.ID = "txtTonoComments"
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "500")
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 85%;")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtConfrontOD, a plain text input with a 15-character browser limit and 70% width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtConfrontOD() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        txtConfrontOD = newControl
        newControl.TemplateControl = Me
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        newControl.Name = "txtConfrontOD"
        newControl.ID = "txtConfrontOD"
        newControl.MaxLength = 15
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds txtConfrontOS with the same length and width settings as txtConfrontOD, assigned to
    ''' the txtConfrontOS field.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtConfrontOS() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        txtConfrontOS = newControl
        newControl.TemplateControl = Me
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        newControl.Name = "txtConfrontOD"
        newControl.ID = "txtConfrontOS"
        newControl.MaxLength = 15
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 70%;")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Creates an empty-looking header cell. The &amp;nbsp; keeps the td non-empty so it still
    ''' renders with borders and height, holding the first column above the row labels.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Header cell with the literal text Schiotz's, centered. It is the second column of the header
    ''' row built by __BuildControl__control107.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Schiotz's"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Header cell labelled Duct, centered. It sits above the column that, in the data rows, holds
    ''' SelcDuctRE for the RE row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("Duct"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Header cell labelled CCT, centered, the fourth column of the header row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Align = "center"
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("CCT"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Narrow trailing header cell. The 15px width is an inline style and the &amp;nbsp; keeps the
    ''' cell from collapsing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15px")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("&nbsp;"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Appends five cells to the row's cell collection in fixed order: spacer, Schiotz's, Duct,
    ''' CCT, then the narrow trailing cell. Data rows align with these columns by position, so
    ''' reordering these calls shifts every header away from its data column.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim spacerCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control108()
        __ctrl.Add(spacerCell)
        Dim schiotzCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control109()
        __ctrl.Add(schiotzCell)
        Dim ductCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control110()
        __ctrl.Add(ductCell)
        Dim cctCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control111()
        __ctrl.Add(cctCell)
        Dim trailingCell As Global.System.Web.UI.HtmlControls.HtmlTableCell = __BuildControl__control112()
        __ctrl.Add(trailingCell)
    End Sub

    ''' <summary>
    ''' Builds a bare table row with no attributes and fills its cells through
    ''' __BuildControl__control107. The header row therefore has five cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim row As Global.System.Web.UI.HtmlControls.HtmlTableRow = New Global.System.Web.UI.HtmlControls.HtmlTableRow()
        __BuildControl__control107(row.Cells)
        result = row
        Return result
    End Function

    ''' <summary>
    ''' Row label cell with the text RE and class style1. It occupies the same first column as the
    ''' spacer cell in the header row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("RE"))
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' Builds txtSchRE, a two-character numeric input. MaxLength 2 allows values such as "21", and
    ''' keypresses are filtered by the NumbersOnly client function. This builder does not set
    ''' TemplateControl, unlike the tonometry text boxes above.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtSchRE() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputText = New Global.System.Web.UI.HtmlControls.HtmlInputText()
        txtSchRE = newControl
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        newControl.Name = "txtSchRE"
        newControl.ID = "txtSchRE"
        newControl.MaxLength = 2
        ' The leading spaces in the handler string are harmless. The browser evaluates it as the
        ' same return statement.
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "  return NumbersOnly(event)")
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds hdnSchRE, a hidden input that sits right after txtSchRE in the same cell. Being
    ''' hidden, it posts a value that client script can set separately from the visible box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSchRE() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim result As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        hdnSchRE = newControl
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        newControl.ID = "hdnSchRE"
        result = newControl
        Return result
    End Function

    ''' <summary>
    ''' Builds the centered Schiotz's cell for the RE row. It appends whitespace, txtSchRE,
    ''' whitespace, then hdnSchRE, so the visible box renders before its hidden companion in the
    ''' same td.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim result As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim cell As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        cell.Align = "center"
        CType(cell, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")
        Dim ctlTxtSchRE As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim ctlHdnSchRE As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim parser As Global.System.Web.UI.IParserAccessor = cell
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        ctlTxtSchRE = __BuildControltxtSchRE()
        parser.AddParsedSubObject(ctlTxtSchRE)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                "))
        ctlHdnSchRE = __BuildControlhdnSchRE()
        parser.AddParsedSubObject(ctlHdnSchRE)
        result = cell
        Return result
    End Function

    ''' <summary>
    ''' First option of SelcDuctRE, with value "0" and text Select. It is marked Selected, so a
    ''' fresh form shows Select and posts "0" until the user chooses another option.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "0"
        item.Selected = True
        item.Text = "Select"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Option Patient, with value "1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "1"
        item.Text = "Patient"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Option Not Patient, with value "2". Choosing it posts "2" as the value of SelcDuctRE.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "2"
        item.Text = "Not Patient"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Option Partially Patient, with value "3", the last of the four options.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As Global.System.Web.UI.WebControls.ListItem
        Dim result As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "3"
        item.Text = "Partially Patient"
        result = item
        Return result
    End Function

    ''' <summary>
    ''' Builds SelcDuctRE as an HTML select, assigns its page field and adds four options in order:
    ''' Select, Patient, Not Patient, Partially Patient, with values "0" to "3". The posted value is
    ''' the option value, not its text. Server code comparing against text would miss, and "0" marks
    ''' that no choice was made.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSelcDuctRE() As Global.System.Web.UI.HtmlControls.HtmlSelect
        Dim result As Global.System.Web.UI.HtmlControls.HtmlSelect
        Dim newControl As Global.System.Web.UI.HtmlControls.HtmlSelect = New Global.System.Web.UI.HtmlControls.HtmlSelect()
        SelcDuctRE = newControl
        newControl.ID = "SelcDuctRE"
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "dropdownh")
        CType(newControl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 60%;")
        newControl.Name = "SelcDuctRE"
        ' The Select item is created before the parser reference is taken but added first. The
        ' added order, not the build order, decides option order, so Select stays at the top as
        ' the default.
        Dim selectItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control118()
        Dim patientItem, notPatientItem, partialItem As Global.System.Web.UI.WebControls.ListItem
        Dim parser As Global.System.Web.UI.IParserAccessor = newControl
        ' HtmlSelect accepts ListItem objects as parsed children and appends each one to its Items
        ' collection. This yields options with indexes 0 to 3 matching their values.
        parser.AddParsedSubObject(selectItem)
        patientItem = __BuildControl__control119()
        parser.AddParsedSubObject(patientItem)
        notPatientItem = __BuildControl__control120()
        parser.AddParsedSubObject(notPatientItem)
        partialItem = __BuildControl__control121()
        parser.AddParsedSubObject(partialItem)
        result = newControl
        Return result
    End Function
End Class
End Namespace
