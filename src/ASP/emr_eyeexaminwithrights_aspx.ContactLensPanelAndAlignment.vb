Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_eyeexaminwithrights_aspx
    Inherits Global.EyeExaminWithRights

    ''' <summary>
    ''' Builds the contact-lens part of the eye examination page as a server control tree: a div
    ''' that starts hidden, holding an UpdatePanel whose content template fills in a long run of
    ''' table markup with input fields. Control flows down a chain: the tab6 builder calls the
    ''' UpdatePanel6 builder, which attaches __BuildControl__control13 as its content template and
    ''' adds one Click trigger for btSave. Static markup comes from two places: long spans read by
    ''' offset and length from the page's markup resource, and short inline LiteralControl strings.
    ''' Each child is appended in call order, so the order of the calls is the order of the rendered
    ''' page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As Control)
        ' These locals only carry each built control from its builder to AddParsedSubObject. They
        ' are grouped here by type, and that grouping does not match the order in which the
        ' controls are added below; the add order is what fixes the layout.
        Dim ctrlLensType, ctrlDiamtrL, ctrlDisposibility, ctrlWearingHr, ctrlTypSolution, ctrlSphSAR, ctrlCylSAR, ctrlPwrSAR, ctrlVaSAR As HtmlInputText
        Dim ctrlSubAccR As DropDownList
        Dim ctrlAddPwrSAR, ctrlLensCmp, ctrlAddVaSAR, ctrlSphSAL, ctrlCylSAL, ctrlPwrSAL, ctrlVaSAL As HtmlInputText
        Dim ctrlSubAccL As DropDownList
        Dim ctrlAddPwrSAL, ctrlAddVaSAL As HtmlInputText
        Dim ctrlLensSug As HtmlSelect
        Dim ctrlSoftR As HtmlInputCheckBox
        Dim ctrlBrndR As HtmlInputText
        Dim ctrlSoftToricR, ctrlSoftL, ctrlSoftToricL As HtmlInputCheckBox
        Dim ctrlCentR, ctrlCentL, ctrlCoverageR, ctrlCoverageL, ctrlMovementR, ctrlMovementL, ctrlSphTrialR, ctrlBaseR, ctrlCylTrialR, ctrlPwrTrialR, ctrlVaTrialR As HtmlInputText
        Dim ctrlLensOD As DropDownList
        Dim ctrlAddPwrR, ctrlAddVaR, ctrlSphTrialL, ctrlCylTrialL, ctrlPwrTrialL, ctrlVaTrialL, ctrlPowerR As HtmlInputText
        Dim ctrlLensOS As DropDownList
        Dim ctrlAddPwrL, ctrlAddVaL As HtmlInputText
        Dim ctrlLensComment As HtmlTextArea
        Dim ctrlSoftBrndR, ctrlSoftBaseR, ctrlSoftPowerR, ctrlSoftDiamtrR, ctrlSoftBrndL, ctrlSoftBaseL, ctrlDiamtrR, ctrlSoftPowerL, ctrlSoftDiamtrL, ctrlRoseKCentR, ctrlRoseKCentL, ctrlRoseKStabR, ctrlRoseKStabL, ctrlRoseKMovR, ctrlRoseKMovL, ctrlRoseKStatR, ctrlRoseKStatL, ctrlBrndL As HtmlInputText
        Dim ctrlRoseKComment As HtmlTextArea
        Dim ctrlSphOverR, ctrlCylOverR, ctrlPwrOverR, ctrlVaOverR, ctrlAddPwrOverR, ctrlAddVaOverR, ctrlSphOverL, ctrlCylOverL, ctrlPwrOverL, ctrlBaseL, ctrlVaOverL, ctrlAddPwrOverL, ctrlAddVaOverL, ctrlRoseKBrndR, ctrlRoseKBaseR, ctrlRoseKPowerR, ctrlRoseKDiamtrR, ctrlRoseKBrndL, ctrlRoseKBaseL, ctrlRoseKPowerL, ctrlPowerL, ctrlRoseKDiamtrL As HtmlInputText
        ' Every AddParsedSubObject call appends to the container passed in as __ctrl. Swapping two
        ' calls moves a field into a different table cell, or moves it outside the cell that the
        ' neighbouring literals open and close.
        Dim parser As IParserAccessor = __ctrl
        ' Resource spans are read back to back. This one covers offsets 46876 to 48154, and 46876
        ' + 1279 = 48155 is where the next span starts. The last span ends at 83932 + 386 = 84318,
        ' so the markup resource must hold at least that many bytes. Growing any span means
        ' shifting every later offset by the same amount. The True argument marks the span as
        ' ASCII-only text.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(46876, 1279, True))
        ' Each builder returns a control with its ID, name and attributes already set. The control
        ' is added straight after the markup that opens its cell, and the following literal closes
        ' that cell.
        ctrlLensType = __BuildControltxtlenstype()
        parser.AddParsedSubObject(ctrlLensType)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(48155, 1454, True))
        ctrlLensCmp = __BuildControltxtlenscmp()
        parser.AddParsedSubObject(ctrlLensCmp)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(49609, 2516, True))
        ctrlBrndR = __BuildControltxtbrndR()
        parser.AddParsedSubObject(ctrlBrndR)
        ' Short separators are written inline, not read from the resource, so they do not move the
        ' resource offset. The inline text between the brand, base, power and diameter inputs is
        ' identical, so a change to this spacing has to be repeated in each copy.
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlBaseR = __BuildControltxtbaseR()
        parser.AddParsedSubObject(ctrlBaseR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlPowerR = __BuildControltxtpowerR()
        parser.AddParsedSubObject(ctrlPowerR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlDiamtrR = __BuildControltxtdiamtrR()
        parser.AddParsedSubObject(ctrlDiamtrR)
        ' The offset 52125 equals 49609 + 2516, the end of the span before txtbrndR. The four
        ' inputs and three inline separators in between take up no resource bytes.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52125, 305, True))
        ctrlBrndL = __BuildControltxtbrndL()
        parser.AddParsedSubObject(ctrlBrndL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlBaseL = __BuildControltxtbaseL()
        parser.AddParsedSubObject(ctrlBaseL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlPowerL = __BuildControltxtpowerL()
        parser.AddParsedSubObject(ctrlPowerL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlDiamtrL = __BuildControltxtdiamtrL()
        parser.AddParsedSubObject(ctrlDiamtrL)
        ' 52125 + 305 = 52430. The short span between the R and L groups of four inputs closes one
        ' row and opens the next.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(52430, 978, True))
        ctrlDisposibility = __BuildControltxtdisposibility()
        parser.AddParsedSubObject(ctrlDisposibility)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(53408, 729, True))
        ctrlWearingHr = __BuildControltxtwearinghr()
        parser.AddParsedSubObject(ctrlWearingHr)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54137, 732, True))
        ctrlTypSolution = __BuildControltxttypsolution()
        parser.AddParsedSubObject(ctrlTypSolution)
        ' This 3870-byte span runs from 54869 to 58738. It sits between the solution field and the
        ' first of the sph, cyl, pwr and va inputs, and the next resource span starts at 58739.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(54869, 3870, True))
        ctrlSphSAR = __BuildControltxtsphSAR()
        parser.AddParsedSubObject(ctrlSphSAR)
        ' In this group the R inputs sit in cells of class style1, and the matching L inputs at
        ' 127 onward use style2. The trial group and the over group repeat the same pairing. The
        ' &nbsp; at the end of some literals and not others only changes horizontal spacing before
        ' the next input.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlCylSAR = __BuildControltxtcylSAR()
        parser.AddParsedSubObject(ctrlCylSAR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ctrlPwrSAR = __BuildControltxtpwrSAR()
        parser.AddParsedSubObject(ctrlPwrSAR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ctrlVaSAR = __BuildControltxtvaSAR()
        parser.AddParsedSubObject(ctrlVaSAR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ' The DropDownList goes in a cell of its own. The resource span after it (58739, 609
        ' bytes) carries the markup up to the add-power input.
        ctrlSubAccR = __BuildControlddlsubaccR()
        parser.AddParsedSubObject(ctrlSubAccR)
        ' 58739 + 609 = 59348 and 59348 + 263 = 59611. The two add inputs are separated by
        ' resource spans, not by inline literals.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(58739, 609, True))
        ctrlAddPwrSAR = __BuildControltxtaddpwrSAR()
        parser.AddParsedSubObject(ctrlAddPwrSAR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59348, 263, True))
        ctrlAddVaSAR = __BuildControltxtaddvaSAR()
        parser.AddParsedSubObject(ctrlAddVaSAR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(59611, 569, True))
        ctrlSphSAL = __BuildControltxtsphSAL()
        parser.AddParsedSubObject(ctrlSphSAL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlCylSAL = __BuildControltxtcylSAL()
        parser.AddParsedSubObject(ctrlCylSAL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlPwrSAL = __BuildControltxtpwrSAL()
        parser.AddParsedSubObject(ctrlPwrSAL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlVaSAL = __BuildControltxtvaSAL()
        parser.AddParsedSubObject(ctrlVaSAL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        "))
        ctrlSubAccL = __BuildControlddlsubaccL()
        parser.AddParsedSubObject(ctrlSubAccL)
        ' The L group's spans (60180, 669 bytes) differ in length from the R group's (58739, 609
        ' bytes). The two halves are therefore not byte-for-byte copies, and a change to one does
        ' not carry over to the other.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60180, 669, True))
        ctrlAddPwrSAL = __BuildControltxtaddpwrSAL()
        parser.AddParsedSubObject(ctrlAddPwrSAL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlAddVaSAL = __BuildControltxtaddvaSAL()
        parser.AddParsedSubObject(ctrlAddVaSAL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(60849, 869, True))
        ' Unlike the DropDownList builders for subacc and lens OD/OS, this builder returns an
        ' HtmlSelect. Code that reads it uses the HtmlSelect members, not the web-control ones.
        ctrlLensSug = __BuildControlddllenssug()
        parser.AddParsedSubObject(ctrlLensSug)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(61718, 1660, True))
        ctrlSoftR = __BuildControlchksoftR()
        parser.AddParsedSubObject(ctrlSoftR)
        ' The SOFT TORIC label text is written inline twice, here and for the L checkbox pair.
        ' Changing the label means editing both literals.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td>&nbsp;</td><td style =""width :15%;"">SOFT TORIC&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftToricR = __BuildControlchksoftoricR()
        parser.AddParsedSubObject(ctrlSoftToricR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63378, 378, True))
        ctrlSoftL = __BuildControlchksoftL()
        parser.AddParsedSubObject(ctrlSoftL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td>&nbsp;</td><td style =""width :15%;"">SOFT TORIC&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftToricL = __BuildControlchksoftoricL()
        parser.AddParsedSubObject(ctrlSoftToricL)
        ' 63756 + 1137 = 64893 is where the resource picks up again after the movement row.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(63756, 1137, True))
        ctrlCentR = __BuildControltxtcentR()
        parser.AddParsedSubObject(ctrlCentR)
        ' Each of the centration, coverage and movement rows runs: R input, a label cell of class
        ' style15s, then the L input in a style7 cell. The literal after the L input closes the
        ' row and opens the first cell of the next one.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">CENTRATION</td>" & vbCrLf & "                                                    <td class =""style7"">"))
        ctrlCentL = __BuildControltxtcentL()
        parser.AddParsedSubObject(ctrlCentL)
        ' This closes the centration row and starts the coverage row with three non-breaking
        ' spaces before the next R input.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctrlCoverageR = __BuildControltxtcoverageR()
        parser.AddParsedSubObject(ctrlCoverageR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">COVERAGE</td>" & vbCrLf & "                                                    <td class =""style7"">"))
        ctrlCoverageL = __BuildControltxtcoverageL()
        parser.AddParsedSubObject(ctrlCoverageL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctrlMovementR = __BuildControltxtmovementR()
        parser.AddParsedSubObject(ctrlMovementR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">MOVEMENT</td>" & vbCrLf & "                                                    <td class =""style7"">"))
        ctrlMovementL = __BuildControltxtmovementL()
        parser.AddParsedSubObject(ctrlMovementL)
        ' The 3315-byte span from 64893 to 68207 follows the movement row. It leads into the trial
        ' group, which has the same layout as the sph/cyl/pwr/va group above.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(64893, 3315, True))
        ctrlSphTrialR = __BuildControltxtsphtrialR()
        parser.AddParsedSubObject(ctrlSphTrialR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlCylTrialR = __BuildControltxtcyltrialR()
        parser.AddParsedSubObject(ctrlCylTrialR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ctrlPwrTrialR = __BuildControltxtpwrtrialR()
        parser.AddParsedSubObject(ctrlPwrTrialR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ctrlVaTrialR = __BuildControltxtvatrialR()
        parser.AddParsedSubObject(ctrlVaTrialR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ' This is the DropDownList for the OD side of the trial group; the OS counterpart is added
        ' at 212. Both are followed by resource spans (68208 and 69649) before the add inputs.
        ctrlLensOD = __BuildControlddllensOD()
        parser.AddParsedSubObject(ctrlLensOD)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68208, 609, True))
        ctrlAddPwrR = __BuildControltxtaddpwrR()
        parser.AddParsedSubObject(ctrlAddPwrR)
        ' This span is 262 bytes long, one shorter than the 263-byte span at the same spot in the
        ' first group (59348). The offsets are not simply the first group's shifted by a constant.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68817, 262, True))
        ctrlAddVaR = __BuildControltxtaddvaR()
        parser.AddParsedSubObject(ctrlAddVaR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69079, 570, True))
        ctrlSphTrialL = __BuildControltxtsphtrialL()
        parser.AddParsedSubObject(ctrlSphTrialL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlCylTrialL = __BuildControltxtcyltrialL()
        parser.AddParsedSubObject(ctrlCylTrialL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlPwrTrialL = __BuildControltxtpwrtrialL()
        parser.AddParsedSubObject(ctrlPwrTrialL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlVaTrialL = __BuildControltxtvatrialL()
        parser.AddParsedSubObject(ctrlVaTrialL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        "))
        ctrlLensOS = __BuildControlddllensOS()
        parser.AddParsedSubObject(ctrlLensOS)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69649, 669, True))
        ctrlAddPwrL = __BuildControltxtaddpwrL()
        parser.AddParsedSubObject(ctrlAddPwrL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlAddVaL = __BuildControltxtaddvaL()
        parser.AddParsedSubObject(ctrlAddVaL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70318, 749, True))
        ' The comment field is an HtmlTextArea, not an input. It is surrounded by two resource
        ' spans, 70318 (749 bytes) and 71067 (2261 bytes).
        ctrlLensComment = __BuildControltxtlenscommnt()
        parser.AddParsedSubObject(ctrlLensComment)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71067, 2261, True))
        ctrlSoftBrndR = __BuildControltxtsoftbrndR()
        parser.AddParsedSubObject(ctrlSoftBrndR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftBaseR = __BuildControltxtsoftbaseR()
        parser.AddParsedSubObject(ctrlSoftBaseR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftPowerR = __BuildControltxtsoftpowerR()
        parser.AddParsedSubObject(ctrlSoftPowerR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftDiamtrR = __BuildControltxtsoftdiamtrR()
        parser.AddParsedSubObject(ctrlSoftDiamtrR)
        ' 71067 + 2261 = 73328. The 305-byte span between the R and L soft-lens rows has the same
        ' length as the ones at 52125 and 83627, each sitting between an R and an L group of four
        ' inputs.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73328, 305, True))
        ctrlSoftBrndL = __BuildControltxtsoftbrndL()
        parser.AddParsedSubObject(ctrlSoftBrndL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftBaseL = __BuildControltxtsoftbaseL()
        parser.AddParsedSubObject(ctrlSoftBaseL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftPowerL = __BuildControltxtsoftpowerL()
        parser.AddParsedSubObject(ctrlSoftPowerL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlSoftDiamtrL = __BuildControltxtsoftdiamtrL()
        parser.AddParsedSubObject(ctrlSoftDiamtrL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(73633, 1354, True))
        ctrlRoseKCentR = __BuildControltxtRoseKcentR()
        parser.AddParsedSubObject(ctrlRoseKCentR)
        ' The RoseK rows use the same R input, label, L input pattern as the centration rows
        ' above. Their L cells use class style6 instead of style7.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">CENTRATION</td>" & vbCrLf & "                                                    <td class =""style6"">"))
        ctrlRoseKCentL = __BuildControltxtRoseKcentL()
        parser.AddParsedSubObject(ctrlRoseKCentL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctrlRoseKStabR = __BuildControltxtRoseKstabR()
        parser.AddParsedSubObject(ctrlRoseKStabR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">STABILITY</td>" & vbCrLf & "                                                    <td class =""style6"">"))
        ctrlRoseKStabL = __BuildControltxtRoseKstabL()
        parser.AddParsedSubObject(ctrlRoseKStabL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctrlRoseKMovR = __BuildControltxtRoseKmovR()
        parser.AddParsedSubObject(ctrlRoseKMovR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">MOVEMENT</td>" & vbCrLf & "                                                    <td class =""style6"">"))
        ctrlRoseKMovL = __BuildControltxtRoseKmovL()
        parser.AddParsedSubObject(ctrlRoseKMovL)
        ' This literal carries extra whitespace after </tr> and before <tr> compared with its
        ' siblings; that whitespace has no effect on the table.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr> " & vbCrLf & "                                                 <tr>" & vbCrLf & "                                                    <td>&nbsp;&nbsp;&nbsp;"))
        ctrlRoseKStatR = __BuildControltxtRoseKstatR()
        parser.AddParsedSubObject(ctrlRoseKStatR)
        ' The STATIC FIT row is the last of the RoseK rows. After its L input the markup continues
        ' from the resource at 74987 for 762 bytes, up to the RoseK comment textarea.
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td class =""style15s "">STATIC FIT</td>" & vbCrLf & "                                                    <td class =""style6"">"))
        ctrlRoseKStatL = __BuildControltxtRoseKstatL()
        parser.AddParsedSubObject(ctrlRoseKStatL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(74987, 762, True))
        ctrlRoseKComment = __BuildControltxtRoseKcomment()
        parser.AddParsedSubObject(ctrlRoseKComment)
        ' This 3469-byte span runs from 75749 to 79217 and leads into the over group of inputs. It
        ' is the longest resource span added in this template.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(75749, 3469, True))
        ctrlSphOverR = __BuildControltxtsphOverR()
        parser.AddParsedSubObject(ctrlSphOverR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlCylOverR = __BuildControltxtcylOverR()
        parser.AddParsedSubObject(ctrlCylOverR)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ctrlPwrOverR = __BuildControltxtpwrOverR()
        parser.AddParsedSubObject(ctrlPwrOverR)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style1"">" & vbCrLf & "                                                        "))
        ctrlVaOverR = __BuildControltxtvaOverR()
        parser.AddParsedSubObject(ctrlVaOverR)
        ' Here the resource span after the va input is 662 bytes. The matching spans in the two
        ' earlier groups are 609 bytes, so the three groups' offsets cannot be derived from one
        ' another.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79218, 662, True))
        ctrlAddPwrOverR = __BuildControltxtaddpwroverR()
        parser.AddParsedSubObject(ctrlAddPwrOverR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(79880, 263, True))
        ctrlAddVaOverR = __BuildControltxtaddvaoverR()
        parser.AddParsedSubObject(ctrlAddVaOverR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80143, 570, True))
        ctrlSphOverL = __BuildControltxtsphOverL()
        parser.AddParsedSubObject(ctrlSphOverL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlCylOverL = __BuildControltxtcylOverL()
        parser.AddParsedSubObject(ctrlCylOverL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlPwrOverL = __BuildControltxtpwrOverL()
        parser.AddParsedSubObject(ctrlPwrOverL)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlVaOverL = __BuildControltxtvaOverL()
        parser.AddParsedSubObject(ctrlVaOverL)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(80713, 723, True))
        ctrlAddPwrOverL = __BuildControltxtaddpwroverL()
        parser.AddParsedSubObject(ctrlAddPwrOverL)
        parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                    <td align=""center"" class=""style2"">" & vbCrLf & "                                                        &nbsp;"))
        ctrlAddVaOverL = __BuildControltxtaddvaoverL()
        parser.AddParsedSubObject(ctrlAddVaOverL)
        ' 81436 + 2191 = 83627. This span separates the over group from the RoseK brand, base,
        ' power and diameter rows.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(81436, 2191, True))
        ctrlRoseKBrndR = __BuildControltxtrosekbrndR()
        parser.AddParsedSubObject(ctrlRoseKBrndR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlRoseKBaseR = __BuildControltxtrosekbaseR()
        parser.AddParsedSubObject(ctrlRoseKBaseR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlRoseKPowerR = __BuildControltxtrosekpowerR()
        parser.AddParsedSubObject(ctrlRoseKPowerR)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlRoseKDiamtrR = __BuildControltxtrosekdiamtrR()
        parser.AddParsedSubObject(ctrlRoseKDiamtrR)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83627, 305, True))
        ctrlRoseKBrndL = __BuildControltxtrosekbrndL()
        parser.AddParsedSubObject(ctrlRoseKBrndL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlRoseKBaseL = __BuildControltxtrosekbaseL()
        parser.AddParsedSubObject(ctrlRoseKBaseL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlRoseKPowerL = __BuildControltxtrosekpowerL()
        parser.AddParsedSubObject(ctrlRoseKPowerL)
        parser.AddParsedSubObject(New LiteralControl("&nbsp;&nbsp;&nbsp;</td>" & vbCrLf & "                                                    <td>"))
        ctrlRoseKDiamtrL = __BuildControltxtrosekdiamtrL()
        parser.AddParsedSubObject(ctrlRoseKDiamtrL)
        ' The final span, 83932 to 84317, closes the template's markup. Nothing is appended after
        ' it, so any new field at the end of this section goes before this call.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(83932, 386, True))
    End Sub

    ''' <summary>
    ''' Builds the single asynchronous trigger for UpdatePanel6. ControlID is a plain string,
    ''' resolved to a control only at run time, so renaming the btSave button requires changing this
    ''' text to match. With EventName "Click", a click on btSave posts back asynchronously and
    ''' refreshes the panel, rather than reloading the whole page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AsyncPostBackTrigger
        ' built and trigger refer to the same new object; built exists only to be returned.
        Dim built As AsyncPostBackTrigger
        Dim trigger As AsyncPostBackTrigger = New AsyncPostBackTrigger()
        trigger.ControlID = "btSave"
        trigger.EventName = "Click"
        built = trigger
        Return built
    End Function

    ''' <summary>
    ''' Receives the panel's own Triggers collection from the UpdatePanel6 builder and adds the one
    ''' trigger to it. A further trigger would need its own builder and another Add here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As UpdatePanelTriggerCollection)
        Dim trigger As AsyncPostBackTrigger = __BuildControl__control20()
        __ctrl.Add(trigger)
    End Sub

    ''' <summary>
    ''' Builds UpdatePanel6 and returns it to the tab6 builder, which appends it to the hidden div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel6() As UpdatePanel
        Dim built As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        ' The page field is set before any property, so the field refers to this same panel once
        ' it is configured.
        UpdatePanel6 = panel
        ' __BuildControl__control13 is not called here. The template builder holds it as a
        ' delegate and calls it when the template is instantiated, passing in the container that
        ' the contact-lens markup and inputs are added to.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control13))
        panel.ID = "UpdatePanel6"
        ' In Conditional mode the panel's content is re-rendered on an asynchronous postback only
        ' when one of its triggers fires, a child control posts back (children act as triggers by
        ' default), or Update() is called on it.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        ' The trigger is added to this panel's own collection, so the btSave click updates
        ' UpdatePanel6 and no other panel.
        __BuildControl__control19(panel.Triggers)
        built = panel
        Return built
    End Function

    ''' <summary>
    ''' Builds the tab6 div that wraps UpdatePanel6, stores it in the page field tab6, and returns
    ''' it to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltab6() As HtmlGenericControl
        Dim built As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        tab6 = ctrl
        ctrl.ID = "tab6"
        ' display: none makes the div render hidden, so its content shows only if the style is
        ' changed on the client. The line break inside the value is kept as-is in the attribute,
        ' where CSS reads it as whitespace.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "min-height: 380px; width: 98%; display: none;" & vbCrLf & "        margin-left: 18px;")
        Dim panel As UpdatePanel
        Dim parser As IParserAccessor = ctrl
        ' The literals on each side of the panel only reproduce line breaks and indentation in the
        ' output; they carry no markup.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        panel = __BuildControlUpdatePanel6()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "            "))
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Each input builder below follows one pattern. It creates an HtmlInputText, stores it in the
    ''' matching page field, and records this page as its template control. It then sets the type
    ''' attribute, the same string as both Name and ID, a MaxLength, and an inline width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtCornealReflex() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtCornealReflex = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtCornealReflex"
        ctrl.ID = "txtCornealReflex"
        ' MaxLength is rendered as the maxlength attribute, which the browser applies while
        ' typing. Here it allows up to 50 characters.
        ctrl.MaxLength = 50
        ' The width is a percentage of the enclosing element, so the rendered size depends on the
        ' cell the input is placed in.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 120%;")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Same pattern as the corneal reflex field, but MaxLength 6 and width 70%, the same values as
    ''' the R counterpart below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtOcularMoveL() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtOcularMoveL = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtOcularMoveL"
        ctrl.ID = "txtOcularMoveL"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Mirrors the L builder above: only the field, Name and ID differ, while the 6-character limit
    ''' and 70% width are the same.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtOcularMoveR() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtOcularMoveR = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtOcularMoveR"
        ctrl.ID = "txtOcularMoveR"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Uses a 50-character limit and 95% width, the same values as the near field that follows.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcovertestdis() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcovertestdis = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcovertestdis"
        ctrl.ID = "txtcovertestdis"
        ctrl.MaxLength = 50
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Same settings as txtcovertestdis; only the field, Name and ID differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtcovertestnear() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtcovertestnear = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtcovertestnear"
        ctrl.ID = "txtcovertestnear"
        ctrl.MaxLength = 50
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 95%;")
        built = ctrl
        Return built
    End Function

    ''' <summary>
    ''' Uses a 6-character limit and 70% width, the same as the ocular movement inputs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtTonoNPC() As HtmlInputText
        Dim built As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtTonoNPC = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtTonoNPC"
        ctrl.ID = "txtTonoNPC"
        ctrl.MaxLength = 6
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 70%;")
        built = ctrl
        Return built
    End Function
End Class
End Namespace
