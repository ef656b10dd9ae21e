Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the inner content of UpdatePanel2: the panel's CompiledTemplateBuilder calls it with
    ''' the template container as __ctrl. Static HTML and server controls are appended as children
    ''' in one strict sequence, so the order of the AddParsedSubObject calls is the order in which
    ''' the markup and inputs render. Each server control comes from its own __BuildControl helper,
    ''' and the shown helpers, such as the keratometry inputs below, also store the control in the
    ''' page field of the same name before returning it. Moving a call moves that control in the
    ''' page output.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control185(ByVal __ctrl As Control)
        ' These locals only carry each control from its builder to the parser, so each is typed to
        ' match its builder's return type rather than its name prefix. Several groups are declared
        ' on one line. Adding a control to the template means declaring a local here, calling its
        ' builder, and adding it in the right place in the sequence below.
        Dim ctlddlvisionunaidedsphR, ctlddlvisionaidedsphL, ctlddlvisionaidedcylL, ctlddlvisionaidedPHL, ctlddlpupilReactionR, ctlddlpupilreactionL, ctlddlAnteriorChambR, ctlddlAnteriorChambL As DropDownList
        Dim ctlhdntxtsphPowerR As HtmlInputHidden
        Dim ctltxtsphPowerR As HtmlInputText
        Dim ctlhdntxtcylpowerR As HtmlInputHidden
        Dim ctlddlvisionunaidedcylR As DropDownList
        Dim ctltxtcylpowerR, ctltxtaxispowerR As HtmlInputText
        Dim ctlddlvisionpowerR As DropDownList
        Dim ctlhdntxtaddPGPR As HtmlInputHidden
        Dim ctltxtaddPGPR As HtmlInputText
        Dim ctlddladdPGPR As DropDownList
        Dim ctlhdntxtsphpowerL As HtmlInputHidden
        Dim ctltxtsphpowerL As HtmlInputText
        Dim ctlhdntxtcylpowerL As HtmlInputHidden
        Dim ctltxtcylpowerL As HtmlInputText
        Dim ctlddlvisionunaidedPHR As DropDownList
        Dim ctltxtaxispowerL As HtmlInputText
        Dim ctlddlvisionpowerL As DropDownList
        Dim ctlhdntxtaddPGPL As HtmlInputHidden
        Dim ctltxtaddPGPL As HtmlInputText
        Dim ctlddladdPGPL As DropDownList
        Dim ctltxtCorneaR, ctltxtCorneaL As HtmlInputText
        Dim ctlddlcovertestR, ctlddlcovertestL, ctlddlocularmoveR, ctlddlvisionunaidedsphL, ctlddlocularmoveL As DropDownList
        Dim ctltxtpgduration As HtmlInputText
        Dim ctlddlPgduration, ctlddlpgtype As HtmlSelect
        Dim ctlTable2 As HtmlTable
        Dim ctlchkboxdry, ctlCheckboxdialted As HtmlInputCheckBox
        Dim ctltxtadviceDial As HtmlTextArea
        Dim ctlHidden7 As HtmlInputHidden
        Dim ctltxtsphSCR As HtmlInputText
        Dim ctlddlvisionunaidedcylL As DropDownList
        Dim ctlHidden8 As HtmlInputHidden
        Dim ctltxtcylSCR, ctltxtaxisSCR As HtmlInputText
        Dim ctlddldryaccpsphR As DropDownList
        Dim ctltxtaddSCR As HtmlInputText
        Dim ctlHidden9 As HtmlInputHidden
        Dim ctlddldryaccpR As DropDownList
        Dim ctlHidden10 As HtmlInputHidden
        Dim ctltxtsphSCL As HtmlInputText
        Dim ctlHidden11 As HtmlInputHidden
        Dim ctlddlvisionunaidedPHL As DropDownList
        Dim ctltxtcylSCL, ctltxtaxisSCL As HtmlInputText
        Dim ctlddldryaccpsphL As DropDownList
        Dim ctlHidden12 As HtmlInputHidden
        Dim ctltxtaddSCL As HtmlInputText
        Dim ctlddldryaccpL As DropDownList
        Dim ctltxtdrugfordilation, ctltxtspDA, ctltxtcylDA, ctltxtpwrDA As HtmlInputText
        Dim ctlddlvisionaidedsphR, ctlddldialaccR As DropDownList
        Dim ctltxtaddDA As HtmlInputText
        Dim ctlddldialacctR As DropDownList
        Dim ctltxtsphDAL, ctltxtcylDAL, ctltxtpwrDAL As HtmlInputText
        Dim ctlddldialaccL As DropDownList
        Dim ctltxtaddDAL As HtmlInputText
        Dim ctlddldialacctL As DropDownList
        Dim ctltxtarmSphR11 As HtmlInputText
        Dim ctlddlvisionaidedcylR As DropDownList
        Dim ctltxtcylarmR11, ctltxtaxisarmR11, ctltxtspharmL11, ctltxtcylarmL11, ctltxtaxisarmL11, ctltxtATR, ctlddlATR, ctltxtATTR, ctltxtATL, ctlddlATL As HtmlInputText
        Dim ctlddlvisionaidedPHR As DropDownList
        Dim ctltxtATTL As HtmlInputText
        Dim ctltxtadvice As HtmlTextArea
        ' For a Control, IParserAccessor.AddParsedSubObject appends the object to the container's
        ' child collection. Every literal and control below therefore becomes a sibling child of
        ' the template container, in the order it is added.
        Dim parser As IParserAccessor = __ctrl
        ' CreateResourceBasedLiteralControl takes an offset and a length into the page's embedded
        ' string resource, and the flag marks the text as ASCII-only. The next resource call
        ' starts at 134022, which is 131760 + 2262. Each large static block is therefore the slice
        ' that follows the previous one in the same resource.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(131760, 2262, True))
        ctlddlvisionunaidedsphR = __BuildControlddlvisionunaidedsphR()
        parser.AddParsedSubObject(ctlddlvisionunaidedsphR)
        ' Short runs of markup are kept inline as LiteralControl and take no resource space. Each
        ' one closes the current table cell and opens the next cell with its alignment and CSS
        ' class.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">" & vbCrLf & "                                                    "))
        ctlddlvisionunaidedcylR = __BuildControlddlvisionunaidedcylR()
        parser.AddParsedSubObject(ctlddlvisionunaidedcylR)
        ' Offset 134022 + length 398 = 134420, which is where the next resource block at the
        ' following call begins. The inline literal in between does not shift the resource
        ' offsets.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(134022, 398, True))
        ctlddlvisionunaidedPHR = __BuildControlddlvisionunaidedPHR()
        parser.AddParsedSubObject(ctlddlvisionunaidedPHR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(134420, 474, True))
        ctlddlvisionunaidedsphL = __BuildControlddlvisionunaidedsphL()
        parser.AddParsedSubObject(ctlddlvisionunaidedsphL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddlvisionunaidedcylL = __BuildControlddlvisionunaidedcylL()
        parser.AddParsedSubObject(ctlddlvisionunaidedcylL)
        ' The inline text ends with the label "OS" inside the opening cell. The left-eye PH
        ' dropdown therefore renders directly after that label in the same cell.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                   " & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    OS"))
        ctlddlvisionunaidedPHL = __BuildControlddlvisionunaidedPHL()
        parser.AddParsedSubObject(ctlddlvisionunaidedPHL)
        ' 134894 + 2195 = 137089, the offset used by the aided row below. That shows this block
        ' spans the end of the unaided rows and the start of the aided ones.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(134894, 2195, True))
        ' The aided-vision row repeats the unaided row's structure exactly: the same inline cell
        ' literals and resource lengths of 398 and 474 around the right and left PH dropdowns. A
        ' column added to one of these rows needs the matching markup in the other.
        ctlddlvisionaidedsphR = __BuildControlddlvisionaidedsphR()
        parser.AddParsedSubObject(ctlddlvisionaidedsphR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">" & vbCrLf & "                                                    "))
        ctlddlvisionaidedcylR = __BuildControlddlvisionaidedcylR()
        parser.AddParsedSubObject(ctlddlvisionaidedcylR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(137089, 398, True))
        ctlddlvisionaidedPHR = __BuildControlddlvisionaidedPHR()
        parser.AddParsedSubObject(ctlddlvisionaidedPHR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(137487, 474, True))
        ctlddlvisionaidedsphL = __BuildControlddlvisionaidedsphL()
        parser.AddParsedSubObject(ctlddlvisionaidedsphL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddlvisionaidedcylL = __BuildControlddlvisionaidedcylL()
        parser.AddParsedSubObject(ctlddlvisionaidedcylL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                   " & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    OS"))
        ctlddlvisionaidedPHL = __BuildControlddlvisionaidedPHL()
        parser.AddParsedSubObject(ctlddlvisionaidedPHL)
        ' 137961 + 1142 = 139103, the offset of the block between the pupil-reaction pair and the
        ' anterior-chamber pair. Each of these pairs puts the right-eye control first and the
        ' left-eye control second, separated by one inline cell break.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(137961, 1142, True))
        ctlddlpupilReactionR = __BuildControlddlpupilReactionR()
        parser.AddParsedSubObject(ctlddlpupilReactionR)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                                         <td align=""center"" class=""style6"">"))
        ctlddlpupilreactionL = __BuildControlddlpupilreactionL()
        parser.AddParsedSubObject(ctlddlpupilreactionL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(139103, 286, True))
        ctlddlAnteriorChambR = __BuildControlddlAnteriorChambR()
        parser.AddParsedSubObject(ctlddlAnteriorChambR)
        parser.AddParsedSubObject(New LiteralControl(" </td>" & vbCrLf & "                                         <td align=""center"" class=""style6"">"))
        ctlddlAnteriorChambL = __BuildControlddlAnteriorChambL()
        parser.AddParsedSubObject(ctlddlAnteriorChambL)
        ' 139389 + 1587 = 140976, the offset used after the left-eye add dropdown. Everything in
        ' the powered-glass table between these two points is written with inline literals.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(139389, 1587, True))
        ' In this table the sphere, cylinder and add inputs for each eye are each preceded by
        ' their own hidden input in the same cell. The axis inputs and the vision dropdowns have
        ' no hidden partner.
        ctlhdntxtsphPowerR = __BuildControlhdntxtsphPowerR()
        parser.AddParsedSubObject(ctlhdntxtsphPowerR)
        ctltxtsphPowerR = __BuildControltxtsphPowerR()
        parser.AddParsedSubObject(ctltxtsphPowerR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td class=""style1"">"))
        ctlhdntxtcylpowerR = __BuildControlhdntxtcylpowerR()
        parser.AddParsedSubObject(ctlhdntxtcylpowerR)
        ctltxtcylpowerR = __BuildControltxtcylpowerR()
        parser.AddParsedSubObject(ctltxtcylpowerR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctltxtaxispowerR = __BuildControltxtaxispowerR()
        parser.AddParsedSubObject(ctltxtaxispowerR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctlddlvisionpowerR = __BuildControlddlvisionpowerR()
        parser.AddParsedSubObject(ctlddlvisionpowerR)
        ' This literal closes the right-eye vision cell, writes a centred "OD" label cell, and
        ' opens the cell that holds the right-eye add inputs. The add columns therefore sit to the
        ' right of a second eye label within the same row.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">OD</td>" & vbCrLf & "                                                <td>"))
        ctlhdntxtaddPGPR = __BuildControlhdntxtaddPGPR()
        parser.AddParsedSubObject(ctlhdntxtaddPGPR)
        ctltxtaddPGPR = __BuildControltxtaddPGPR()
        parser.AddParsedSubObject(ctltxtaddPGPR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctlddladdPGPR = __BuildControlddladdPGPR()
        parser.AddParsedSubObject(ctlddladdPGPR)
        ' This literal closes the right-eye row and opens the left-eye row with its "OS" label.
        ' The left row then adds its controls in the same column order as the right row: hidden
        ' and text sphere, hidden and text cylinder, axis, vision, label, hidden and text add, add
        ' dropdown.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                            </tr>" & vbCrLf & "                                            <tr>" & vbCrLf & "                                                <td class=""style2"">OS</td>" & vbCrLf & "                                                <td>"))
        ctlhdntxtsphpowerL = __BuildControlhdntxtsphpowerL()
        parser.AddParsedSubObject(ctlhdntxtsphpowerL)
        ctltxtsphpowerL = __BuildControltxtsphpowerL()
        parser.AddParsedSubObject(ctltxtsphpowerL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctlhdntxtcylpowerL = __BuildControlhdntxtcylpowerL()
        parser.AddParsedSubObject(ctlhdntxtcylpowerL)
        ctltxtcylpowerL = __BuildControltxtcylpowerL()
        parser.AddParsedSubObject(ctltxtcylpowerL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctltxtaxispowerL = __BuildControltxtaxispowerL()
        parser.AddParsedSubObject(ctltxtaxispowerL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctlddlvisionpowerL = __BuildControlddlvisionpowerL()
        parser.AddParsedSubObject(ctlddlvisionpowerL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">OS </td>" & vbCrLf & "                                                <td>"))
        ctlhdntxtaddPGPL = __BuildControlhdntxtaddPGPL()
        parser.AddParsedSubObject(ctlhdntxtaddPGPL)
        ctltxtaddPGPL = __BuildControltxtaddPGPL()
        parser.AddParsedSubObject(ctltxtaddPGPL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctlddladdPGPL = __BuildControlddladdPGPL()
        parser.AddParsedSubObject(ctlddladdPGPL)
        ' 140976 + 748 = 141724, the offset used after the two cornea inputs. The cornea, cover
        ' test and ocular movement sections each place the right-eye control before the left-eye
        ' control.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(140976, 748, True))
        ctltxtCorneaR = __BuildControltxtCorneaR()
        parser.AddParsedSubObject(ctltxtCorneaR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                             </td>" & vbCrLf & "                                         <td align=""center"" class=""style6"">"))
        ctltxtCorneaL = __BuildControltxtCorneaL()
        parser.AddParsedSubObject(ctltxtCorneaL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(141724, 303, True))
        ctlddlcovertestR = __BuildControlddlcovertestR()
        parser.AddParsedSubObject(ctlddlcovertestR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td><td align=""center"" class=""style6"">" & vbCrLf & "                                                            "))
        ctlddlcovertestL = __BuildControlddlcovertestL()
        parser.AddParsedSubObject(ctlddlcovertestL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(142027, 413, True))
        ctlddlocularmoveR = __BuildControlddlocularmoveR()
        parser.AddParsedSubObject(ctlddlocularmoveR)
        parser.AddParsedSubObject(New LiteralControl(" </td>   " & vbCrLf & "                                                      <td align=""center"" class=""style7"">    "))
        ctlddlocularmoveL = __BuildControlddlocularmoveL()
        parser.AddParsedSubObject(ctlddlocularmoveL)
        ' 142440 + 683 = 143123, the offset of the block between the duration dropdown and the
        ' type dropdown. The duration is split into a free-text input and an HtmlSelect that sit
        ' in adjacent cells.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(142440, 683, True))
        ctltxtpgduration = __BuildControltxtpgduration()
        parser.AddParsedSubObject(ctltxtpgduration)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td>"))
        ctlddlPgduration = __BuildControlddlPgduration()
        parser.AddParsedSubObject(ctlddlPgduration)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(143123, 284, True))
        ctlddlpgtype = __BuildControlddlpgtype()
        parser.AddParsedSubObject(ctlddlpgtype)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(143407, 555, True))
        ' Table2 is built as a complete HtmlTable by its own builder and added here as a single
        ' child. Its rows and cells are therefore not part of this sequence.
        ctlTable2 = __BuildControlTable2()
        parser.AddParsedSubObject(ctlTable2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(143962, 666, True))
        ' Each of the two checkboxes and the dilation advice textarea is separated by a resource
        ' block: 143962 + 666 = 144628 and 144628 + 370 = 144998.
        ctlchkboxdry = __BuildControlchkboxdry()
        parser.AddParsedSubObject(ctlchkboxdry)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(144628, 370, True))
        ctlCheckboxdialted = __BuildControlCheckboxdialted()
        parser.AddParsedSubObject(ctlCheckboxdialted)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(144998, 688, True))
        ctltxtadviceDial = __BuildControltxtadviceDial()
        parser.AddParsedSubObject(ctltxtadviceDial)
        ' 145686 + 2997 = 148683. This block leads into the first row of the SC grid, where
        ' Hidden7 and Hidden8 sit in front of the right-eye sphere and cylinder inputs.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(145686, 2997, True))
        ctlHidden7 = __BuildControlHidden7()
        parser.AddParsedSubObject(ctlHidden7)
        ctltxtsphSCR = __BuildControltxtsphSCR()
        parser.AddParsedSubObject(ctltxtsphSCR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">" & vbCrLf & "                                                    &nbsp;"))
        ctlHidden8 = __BuildControlHidden8()
        parser.AddParsedSubObject(ctlHidden8)
        ctltxtcylSCR = __BuildControltxtcylSCR()
        parser.AddParsedSubObject(ctltxtcylSCR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">" & vbCrLf & "                                                    "))
        ctltxtaxisSCR = __BuildControltxtaxisSCR()
        parser.AddParsedSubObject(ctltxtaxisSCR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">" & vbCrLf & "                                                    "))
        ctlddldryaccpsphR = __BuildControlddldryaccpsphR()
        parser.AddParsedSubObject(ctlddldryaccpsphR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(148683, 388, True))
        ' In the right-eye SC row, Hidden9 is added after the add text input rather than before
        ' it. In the left-eye row, Hidden12 comes before its add input, so the DOM order differs
        ' between the two eyes.
        ctltxtaddSCR = __BuildControltxtaddSCR()
        parser.AddParsedSubObject(ctltxtaddSCR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        ctlHidden9 = __BuildControlHidden9()
        parser.AddParsedSubObject(ctlHidden9)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style1"">" & vbCrLf & "                                                    "))
        ctlddldryaccpR = __BuildControlddldryaccpR()
        parser.AddParsedSubObject(ctlddldryaccpR)
        ' 149071 + 480 = 149551 and 149551 + 444 = 149995. These blocks separate the right-eye SC
        ' row from the left-eye row, and the left-eye row from the dilation section.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(149071, 480, True))
        ' The left-eye SC row mirrors the right one: Hidden10 before the sphere input, Hidden11
        ' before the cylinder input, then the axis input and the sphere acceptance dropdown.
        ctlHidden10 = __BuildControlHidden10()
        parser.AddParsedSubObject(ctlHidden10)
        ctltxtsphSCL = __BuildControltxtsphSCL()
        parser.AddParsedSubObject(ctltxtsphSCL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    &nbsp;"))
        ctlHidden11 = __BuildControlHidden11()
        parser.AddParsedSubObject(ctlHidden11)
        ctltxtcylSCL = __BuildControltxtcylSCL()
        parser.AddParsedSubObject(ctltxtcylSCL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    &nbsp;"))
        ctltxtaxisSCL = __BuildControltxtaxisSCL()
        parser.AddParsedSubObject(ctltxtaxisSCL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddldryaccpsphL = __BuildControlddldryaccpsphL()
        parser.AddParsedSubObject(ctlddldryaccpsphL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(149551, 444, True))
        ctlHidden12 = __BuildControlHidden12()
        parser.AddParsedSubObject(ctlHidden12)
        ctltxtaddSCL = __BuildControltxtaddSCL()
        parser.AddParsedSubObject(ctltxtaddSCL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddldryaccpL = __BuildControlddldryaccpL()
        parser.AddParsedSubObject(ctlddldryaccpL)
        ' 149995 + 1085 = 151080, the offset of the 2983-character block that leads from the
        ' dilation drug input into the dilated-acceptance table.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(149995, 1085, True))
        ctltxtdrugfordilation = __BuildControltxtdrugfordilation()
        parser.AddParsedSubObject(ctltxtdrugfordilation)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(151080, 2983, True))
        ' The dilated-acceptance rows hold three text inputs per eye (sphere, cylinder, power)
        ' plus an acceptance dropdown, an add input and a second dropdown. Unlike the SC and
        ' powered-glass rows, none of these inputs has a hidden partner.
        ctltxtspDA = __BuildControltxtspDA()
        parser.AddParsedSubObject(ctltxtspDA)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    &nbsp;"))
        ctltxtcylDA = __BuildControltxtcylDA()
        parser.AddParsedSubObject(ctltxtcylDA)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctltxtpwrDA = __BuildControltxtpwrDA()
        parser.AddParsedSubObject(ctltxtpwrDA)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddldialaccR = __BuildControlddldialaccR()
        parser.AddParsedSubObject(ctlddldialaccR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(154063, 388, True))
        ctltxtaddDA = __BuildControltxtaddDA()
        parser.AddParsedSubObject(ctltxtaddDA)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                   " & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddldialacctR = __BuildControlddldialacctR()
        parser.AddParsedSubObject(ctlddldialacctR)
        ' 154451 + 480 = 154931, the same 480 and 444 spacing around the left-eye row as in the SC
        ' grid above. That points to the two grids sharing the same surrounding markup.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(154451, 480, True))
        ctltxtsphDAL = __BuildControltxtsphDAL()
        parser.AddParsedSubObject(ctltxtsphDAL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    &nbsp;"))
        ctltxtcylDAL = __BuildControltxtcylDAL()
        parser.AddParsedSubObject(ctltxtcylDAL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    &nbsp;"))
        ctltxtpwrDAL = __BuildControltxtpwrDAL()
        parser.AddParsedSubObject(ctltxtpwrDAL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                </td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddldialaccL = __BuildControlddldialaccL()
        parser.AddParsedSubObject(ctlddldialaccL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(154931, 444, True))
        ctltxtaddDAL = __BuildControltxtaddDAL()
        parser.AddParsedSubObject(ctltxtaddDAL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                <td align=""center"" class=""style2"">" & vbCrLf & "                                                    "))
        ctlddldialacctL = __BuildControlddldialacctL()
        parser.AddParsedSubObject(ctlddldialacctL)
        ' 155375 + 2463 = 157838. The six inputs that follow (three for the right eye, three for
        ' the left) are each separated by their own resource block rather than by inline cell
        ' literals.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(155375, 2463, True))
        ctltxtarmSphR11 = __BuildControltxtarmSphR11()
        parser.AddParsedSubObject(ctltxtarmSphR11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(157838, 295, True))
        ctltxtcylarmR11 = __BuildControltxtcylarmR11()
        parser.AddParsedSubObject(ctltxtcylarmR11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(158133, 295, True))
        ctltxtaxisarmR11 = __BuildControltxtaxisarmR11()
        parser.AddParsedSubObject(ctltxtaxisarmR11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(158428, 825, True))
        ctltxtspharmL11 = __BuildControltxtspharmL11()
        parser.AddParsedSubObject(ctltxtspharmL11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(159253, 294, True))
        ctltxtcylarmL11 = __BuildControltxtcylarmL11()
        parser.AddParsedSubObject(ctltxtcylarmL11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(159547, 360, True))
        ctltxtaxisarmL11 = __BuildControltxtaxisarmL11()
        parser.AddParsedSubObject(ctltxtaxisarmL11)
        ' 159907 + 1491 = 161398. The tension section gives each eye a text input, then a control
        ' built by its ddl-named builder (typed HtmlInputText here), then a further text input.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(159907, 1491, True))
        ctltxtATR = __BuildControltxtATR()
        parser.AddParsedSubObject(ctltxtATR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(161398, 261, True))
        ctlddlATR = __BuildControlddlATR()
        parser.AddParsedSubObject(ctlddlATR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(161659, 338, True))
        ctltxtATTR = __BuildControltxtATTR()
        parser.AddParsedSubObject(ctltxtATTR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(161997, 456, True))
        ctltxtATL = __BuildControltxtATL()
        parser.AddParsedSubObject(ctltxtATL)
        ' The inline text puts the unit "mmHg" right after the left-eye ATL input, then a "Contact
        ' ATn OS" label cell, then opens the cell for the next left-eye control.
        parser.AddParsedSubObject(New LiteralControl("mmHg" & vbCrLf & "                                                </td>" & vbCrLf & "                                                <td>Contact ATn &nbsp;OS</td>" & vbCrLf & "                                                <td>" & vbCrLf & "                                                    "))
        ctlddlATL = __BuildControlddlATL()
        parser.AddParsedSubObject(ctlddlATL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(162453, 338, True))
        ctltxtATTL = __BuildControltxtATTL()
        parser.AddParsedSubObject(ctltxtATTL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(162791, 835, True))
        ctltxtadvice = __BuildControltxtadvice()
        parser.AddParsedSubObject(ctltxtadvice)
        ' 163626 + 472 = 164098. This last resource block closes the markup that the earlier
        ' blocks opened, so no control can follow it without the static HTML being split at a new
        ' offset.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(163626, 472, True))
    End Sub

    ''' <summary>
    ''' Creates the trigger that makes a Click on the control with ID "btSave" refresh UpdatePanel2
    ''' asynchronously. The ID is matched as a string at run time against the button's ID set in
    ''' __BuildControlbtSave. If the two stop matching, ASP.NET AJAX raises an error because the
    ''' trigger's control cannot be found.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As AsyncPostBackTrigger
        Dim result As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btSave"
        trigger.EventName = "Click"
        result = trigger
        Return result
    End Function

    ''' <summary>
    ''' __ctrl is the Triggers collection of UpdatePanel2, as passed in by
    ''' __BuildControlUpdatePanel2. This method adds exactly one trigger to it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control312(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control313()
        __ctrl.Add(trigger)
    End Sub

    ''' <summary>
    ''' Creates UpdatePanel2 and stores it in the page field before configuring it. Its
    ''' ContentTemplate wraps __BuildControl__control185 in a delegate, so the refraction content is
    ''' built only when the template is instantiated, not during this call. In Conditional mode the
    ''' panel re-renders only on an async postback from one of its triggers (here, btSave's Click),
    ''' from a child control, or on an explicit Update call. It does not re-render on every async
    ''' postback in the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel2() As UpdatePanel
        Dim result As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel2 = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control185))
        panel.ID = "UpdatePanel2"
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        __BuildControl__control312(panel.Triggers)
        result = panel
        Return result
    End Function

    ''' <summary>
    ''' Builds the tab2 div that holds UpdatePanel2. Its inline style includes display: none, so the
    ''' whole panel is in the page but hidden when it first renders, and nothing in this builder
    ''' makes it visible.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltab2() As HtmlGenericControl
        Dim result As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        tab2 = div
        div.ID = "tab2"
        ' The style value keeps a line break and indentation from the markup. Browsers treat that
        ' as whitespace between CSS declarations, so it renders as min-height 380px, width 98%,
        ' hidden, with an 18px left margin.
        CType(div, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "             margin-left: 18px;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            " & vbCrLf & "            " & vbCrLf & "            "))
        ' Whitespace literals are added before and after the panel, so the div's children are a
        ' literal, the UpdatePanel, then another literal.
        panel = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "   " & vbCrLf & "          " & vbCrLf & vbCrLf & "        "))
        result = div
        Return result
    End Function

    ''' <summary>
    ''' Builds the save button and stores it in btSave. The trigger in __BuildControl__control313
    ''' depends on the ID "btSave" set here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtSave() As Button
        Dim result As Button
        Dim button As New Button()
        btSave = button
        ' The theme's stylesheet skin is applied before the properties below are set. CssClass and
        ' the other values assigned afterwards therefore override any values the skin supplies.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "btSave"
        button.CssClass = "NewButton"
        button.Text = "Save [Alt+S]"
        CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 40px")
        ' With UseSubmitBehavior False, the button renders as a plain button and ASP.NET appends
        ' its own postback call to the client onclick. The script runs SaveWithImages() first, and
        ' because its result is not returned, the postback follows unless that call throws.
        button.UseSubmitBehavior = False
        button.OnClientClick = "SaveWithImages();"
        result = button
        Return result
    End Function

    ''' <summary>
    ''' Creates the hdnkeyvalue hidden input and assigns it to the page field. It sets
    ''' TemplateControl to this page and writes type="hidden" as an explicit attribute. The next
    ''' three builders repeat this construction exactly, differing only in the field and ID they
    ''' set.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnkeyvalue() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdnkeyvalue = hidden
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnkeyvalue"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Same construction as hdnkeyvalue, for the hdnChanged field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnChanged() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdnChanged = hidden
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnChanged"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Same construction as hdnkeyvalue, for the hidMode field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidMode() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidMode = hidden
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidMode"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Same construction as hdnkeyvalue, for the hidEyeCode field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidEyeCode() As HtmlInputHidden
        Dim result As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidEyeCode = hidden
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidEyeCode"
        result = hidden
        Return result
    End Function

    ''' <summary>
    ''' Creates the txtk1m text input and stores it in the page field. MaxLength 6 makes the browser
    ''' stop input at six characters, so for example "-12.75" fits exactly while "-12.755" is cut
    ''' off. The inline style sets the input to 40% of its cell's width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk1m() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtk1m = input
        input.TemplateControl = Me
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtk1m"
        input.ID = "txtk1m"
        input.MaxLength = 6
        CType(input, IAttributeAccessor).SetAttribute("style", "width:40%;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' Built the same way as txtk1m, with the same six-character limit and 40% width, for the
    ''' txtk1dio field and ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk1dio() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtk1dio = input
        input.TemplateControl = Me
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtk1dio"
        input.ID = "txtk1dio"
        input.MaxLength = 6
        CType(input, IAttributeAccessor).SetAttribute("style", "width:40%;")
        result = input
        Return result
    End Function

    ''' <summary>
    ''' Built the same way as txtk1m, with the same six-character limit and 40% width, for the
    ''' txtk1axis field and ID. A three-digit entry such as "180" leaves three characters unused.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtk1axis() As HtmlInputText
        Dim result As HtmlInputText
        Dim input As New HtmlInputText()
        txtk1axis = input
        input.TemplateControl = Me
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.Name = "txtk1axis"
        input.ID = "txtk1axis"
        input.MaxLength = 6
        CType(input, IAttributeAccessor).SetAttribute("style", "width:40%;")
        result = input
        Return result
    End Function

End Class
End Namespace
