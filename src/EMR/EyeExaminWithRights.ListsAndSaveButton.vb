' Fills the exam page's vision dropdowns from fixed lists written in the code, and handles the
' save button. Each Fill method builds one ListItem array whose first entry is a "Select"
' placeholder. It assigns that single array as DataSource to a group of right/left controls and
' their "Dial" counterparts, then calls DataBind on each one. A control shows its items only after
' DataBind has run on a DataSource that is already set, so every control gets both calls. The save
' handler runs Save and then LoadData.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Builds ten items (Dim li(9) gives indexes 0 to 9) for the N-valued lists. Every slot is
    ''' filled, so no Nothing entry reaches binding.
    ''' </summary>
    Public Sub FillAddVision()
        Dim li(9) As ListItem
        li(0) = New ListItem("Select", "0")
        li(1) = New ListItem("N6", "N6")
        li(2) = New ListItem("N8", "N8")
        li(3) = New ListItem("N10", "N10")
        li(4) = New ListItem("N12", "N12")
        li(5) = New ListItem("N18", "N18")
        li(6) = New ListItem("N24", "N24")
        li(7) = New ListItem("N36", "N36")
        li(8) = New ListItem("<N36", "<N36")
        li(9) = New ListItem("NI", "NI")
        ' One array instance serves as the source for every list here. Each DataBind reads it to
        ' fill its own control's items, so the array itself is never changed.
        ddladdPMTR.DataSource = li
        ddladdPMTL.DataSource = li
        ddladdAccL.DataSource = li
        ddladdAccR.DataSource = li
        ddladdPGPR.DataSource = li
        ddladdPGPL.DataSource = li
        ddladdSCR.DataSource = li
        ddladdSCL.DataSource = li
        ddlvisionunaidedcylR.DataSource = li
        ddlvisionunaidedcylL.DataSource = li
        ' Binding runs after the DataSource assignments above. A control whose DataBind ran before
        ' its DataSource was set would stay empty.
        ddladdSCR.DataBind()
        ddladdSCL.DataBind()
        ddladdPMTR.DataBind()
        ddladdPMTL.DataBind()
        ddladdAccL.DataBind()
        ddladdAccR.DataBind()
        ddladdPGPR.DataBind()
        ddladdPGPL.DataBind()
        ddlvisionunaidedcylL.DataBind()
        ddlvisionunaidedcylR.DataBind()
        ddldryaccpR.DataSource = li
        ddldryaccpL.DataSource = li
        ddldialacctR.DataSource = li
        ddldialacctL.DataSource = li
        ddldryaccpR.DataBind()
        ddldryaccpL.DataBind()
        ddldialacctR.DataBind()
        ddldialacctL.DataBind()
        ddlvisionaidedcylR.DataSource = li
        ddlvisionaidedcylL.DataSource = li
        ddlvisionaidedcylR.DataBind()
        ddlvisionaidedcylL.DataBind()

        ' The "Dial" controls get the same list. Here each assignment is paired directly with its
        ' bind.
        ddladdSCRDial.DataSource = li
        ddladdSCRDial.DataBind()
        ddladdSCLDial.DataSource = li
        ddladdSCLDial.DataBind()
        ddladdPMTRDial.DataSource = li
        ddladdPMTRDial.DataBind()
        ddladdPMTLDial.DataSource = li
        ddladdPMTLDial.DataBind()
        ddladdAccRDial.DataSource = li
        ddladdAccRDial.DataBind()
        ddladdAccLDial.DataSource = li
        ddladdAccLDial.DataBind()
        ddlvisionunaidedcylRDial.DataSource = li
        ddlvisionunaidedcylRDial.DataBind()
        ddlvisionunaidedcylLDial.DataSource = li
        ddlvisionunaidedcylLDial.DataBind()

    End Sub

    ''' <summary>
    ''' Twelve entries (indexes 0 to 11), shared by the ddlRAMOD and ddlRAMOS pair.
    ''' </summary>
    Public Sub FillRAM()
        Dim li(11) As ListItem
        li(0) = New ListItem("Select", "0")
        li(1) = New ListItem("20/20", "20/20")
        li(2) = New ListItem("20/25", "20/25")
        li(3) = New ListItem("20/30", "20/30")
        li(4) = New ListItem("20/40", "20/40")
        li(5) = New ListItem("20/50", "20/50")
        li(6) = New ListItem("20/60", "20/60")
        li(7) = New ListItem("20/70", "20/70")
        li(8) = New ListItem("20/80", "20/80")
        li(9) = New ListItem("20/100", "20/100")
        li(10) = New ListItem("20/140", "20/140")
        li(11) = New ListItem("20/200", "20/200")

        ddlRAMOD.DataSource = li
        ddlRAMOD.DataBind()
        ddlRAMOS.DataSource = li
        ddlRAMOS.DataBind()
    End Sub
    ''' <summary>
    ''' Seven entries (indexes 0 to 6) for the ddlPOTOD/ddlPOTOS pair. The set differs from
    ''' FillRAM's, for example 20/150 and 20/300 appear only here, so the two lists cannot be
    ''' swapped.
    ''' </summary>
    Public Sub FillPOT()
        Dim li(6) As ListItem
        li(0) = New ListItem("Select", "0")
        li(1) = New ListItem("20/25", "20/25")
        li(2) = New ListItem("20/30", "20/30")
        li(3) = New ListItem("20/40", "20/40")
        li(4) = New ListItem("20/60", "20/60")
        li(5) = New ListItem("20/150", "20/150")
        li(6) = New ListItem("20/300", "20/300")

        ddlPOTOD.DataSource = li
        ddlPOTOD.DataBind()
        ddlPOTOS.DataSource = li
        ddlPOTOS.DataBind()
    End Sub

    ''' <summary>
    ''' Twenty-seven entries (indexes 0 to 26). They run from fraction values, each followed by its
    ''' "p" form, through the text codes. The list is bound to 24 standard controls and 10 "Dial"
    ''' controls.
    ''' </summary>
    Public Sub fillvision()

        Dim li(26) As ListItem
        li(0) = New ListItem("Select", "0")
        li(1) = New ListItem("6/6", "6/6")
        li(2) = New ListItem("6/6p", "6/6p")
        li(3) = New ListItem("6/9", "6/9")
        li(4) = New ListItem("6/9p", "6/9p")
        li(5) = New ListItem("6/12", "6/12")
        li(6) = New ListItem("6/12p", "6/12p")
        li(7) = New ListItem("6/18", "6/18")
        li(8) = New ListItem("6/18p", "6/18p")
        li(9) = New ListItem("6/24", "6/24")
        li(10) = New ListItem("6/24p", "6/24p")
        li(11) = New ListItem("6/36", "6/36")
        li(12) = New ListItem("6/36p", "6/36p")
        li(13) = New ListItem("6/60", "6/60")
        li(14) = New ListItem("6/60p", "6/60p")
        li(15) = New ListItem("CF@ 3m", "CF@ 3m")
        li(16) = New ListItem("CF@ 2m", "CF@ 2m")
        li(17) = New ListItem("CF@ 1m", "CF@ 1m")
        li(18) = New ListItem("CF@ 1/2m", "CF@ 1/2m")
        li(19) = New ListItem("CF CF", "CF CF")
        li(20) = New ListItem("HM+", "HM+")
        li(21) = New ListItem("HM-", "HM-")
        li(22) = New ListItem("PL+PR Accurate", "PL+PR Accurate")
        li(23) = New ListItem("PL+PR Inaccurate", "PL+PR Inaccurate")
        li(24) = New ListItem("PL-", "PL-")
        li(25) = New ListItem("NIPH", "NIPH")
        li(26) = New ListItem("NIG", "NIG")

        ' All 24 DataSource assignments come before any of the matching binds below. The bind
        ' order differs from the assignment order, which is harmless because every source is set
        ' first.
        ddlvisionAccL.DataSource = li
        ddlvisionAccR.DataSource = li
        ddlvisionpowerL.DataSource = li
        ddlvisionpowerR.DataSource = li
        ddlvisionSCR.DataSource = li
        ddlvisionSCL.DataSource = li
        ddlvisionPmtR.DataSource = li
        ddlvisionPmtL.DataSource = li
        ddlvisionunaidedsphR.DataSource = li
        ddlvisionunaidedsphL.DataSource = li
        ddlvisionunaidedPHL.DataSource = li
        ddlvisionunaidedPHR.DataSource = li
        ddlvisionaidedsphR.DataSource = li
        ddlvisionaidedsphL.DataSource = li
        ddlvisionaidedPHR.DataSource = li
        ddlvisionaidedPHL.DataSource = li
        ddldialaccR.DataSource = li
        ddldialaccL.DataSource = li
        ddldryaccpsphR.DataSource = li
        ddldryaccpsphL.DataSource = li
        ddlsubaccR.DataSource = li
        ddlsubaccL.DataSource = li
        ddllensOD.DataSource = li
        ddllensOS.DataSource = li
        ddlvisionAccL.DataBind()
        ddlvisionAccR.DataBind()
        ddlvisionpowerL.DataBind()
        ddlvisionpowerR.DataBind()
        ddlvisionSCR.DataBind()
        ddlvisionSCL.DataBind()
        ddlvisionPmtR.DataBind()
        ddlvisionPmtL.DataBind()

        ddldialaccR.DataBind()
        ddldialaccL.DataBind()
        ddldryaccpsphR.DataBind()
        ddldryaccpsphL.DataBind()
        ddlsubaccR.DataBind()
        ddlsubaccL.DataBind()
        ddllensOD.DataBind()
        ddllensOS.DataBind()
        ddlvisionunaidedsphR.DataBind()
        ddlvisionunaidedsphL.DataBind()
        ddlvisionunaidedPHL.DataBind()
        ddlvisionunaidedPHR.DataBind()
        ddlvisionaidedsphR.DataBind()
        ddlvisionaidedsphL.DataBind()
        ddlvisionaidedPHR.DataBind()
        ddlvisionaidedPHL.DataBind()

        ' The ten "Dial" controls are assigned and bound one pair at a time.
        ddlvisionSCRDial.DataSource = li
        ddlvisionSCRDial.DataBind()
        ddlvisionSCLDial.DataSource = li
        ddlvisionSCLDial.DataBind()
        ddlvisionPmtRDial.DataSource = li
        ddlvisionPmtRDial.DataBind()
        ddlvisionPmtLDial.DataSource = li
        ddlvisionPmtLDial.DataBind()
        ddlvisionAccRDial.DataSource = li
        ddlvisionAccRDial.DataBind()
        ddlvisionAccLDial.DataSource = li
        ddlvisionAccLDial.DataBind()
        ddlvisionunaidedsphRDial.DataSource = li
        ddlvisionunaidedsphRDial.DataBind()
        ddlvisionunaidedsphLDial.DataSource = li
        ddlvisionunaidedsphLDial.DataBind()
        ddlvisionunaidedPHRDial.DataSource = li
        ddlvisionunaidedPHRDial.DataBind()
        ddlvisionunaidedPHLDial.DataSource = li
        ddlvisionunaidedPHLDial.DataBind()

    End Sub
    ''' <summary>
    ''' Registers the script with addTags True, so the page wraps it in script tags. ScriptManager
    ''' is used so the block is emitted on partial postbacks as well.
    ''' </summary>
    Private Sub RunScript(ByVal Script As String)
        ' The key joins the current time to the second with the next Rnd value (a positive
        ' argument yields the next number in the sequence). A block whose type and key are already
        ' registered is not emitted again, so the random part lets two calls in the same second
        ' both emit their script.
        ScriptManager.RegisterClientScriptBlock(Me, Me.GetType, DateTime.Now.ToString("yyyyMMddHHmmss") & Rnd(1500), Script, True)
    End Sub

    ''' <summary>
    ''' Reloads the form after saving. LoadData runs only once Save returns; if Save throws,
    ''' LoadData is skipped and the exception propagates out of the click handler.
    ''' </summary>
    Protected Sub btSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btSave.Click
        Save()
        LoadData()
    End Sub

End Class
