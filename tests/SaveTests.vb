''' <summary>Saving the examination: new and updated, outpatient, inpatient and consultation entry.</summary>
<TestFixture>
Public Class SaveTests

    ''' <summary>
    ''' Turns a flat key, value, key, value list into a dictionary. An odd count raises
    ''' IndexOutOfRangeException at the last key.
    ''' </summary>
    Private Shared Function Values(ByVal ParamArray Pairs() As String) As Dictionary(Of String, String)
        Dim changes As New Dictionary(Of String, String)
        For i As Integer = 0 To Pairs.Length - 1 Step 2
            ' A repeated key keeps its last value. A Nothing value is kept, and PostBack then
            ' leaves that field out of the body, which posts a check box as unticked.
            changes(Pairs(i)) = Pairs(i + 1)
        Next
        Return changes
    End Function

    Private Shared Function Opened(ByVal PageQuery As String, ByRef User As String) As Browser
        Dim browser As New Browser
        ' The group follows the entry source: consultation entry (EntryFrom=CD) reads CR rights
        ' and any other entry reads WE. Either way the user holds EYEEXAMALLFIELDS where the page
        ' looks for it.
        User = NewUser(If(PageQuery.Contains("EntryFrom=CD"), "CR", "WE"), "EYEEXAMALLFIELDS")
        browser.SignIn(User)
        browser.Open(PagePath & "?" & PageQuery)
        Return browser
    End Function

    <Test>
    Public Sub NewOutpatientExaminationIsStoredAndShownAgain()
        Dim opnKey As Long, user As String = Nothing
        Dim visit As String = NewVisit(opnKey)
        Dim browser As Browser = Opened(visit, user)
        ' The comment contains apostrophes, so storing it and rendering it again both have to
        ' handle quote characters.
        Dim html As String = browser.PostBack("btSave", Values("txttbutR", "14 s", "ddlvisionpowerR", "6/12", "chksoftR", "on",
                                                               "txtdryeyecomment", "O'Brien's tear film", "hdntxtsphPowerR", "-2.00"))

        Assert.That(html.Contains("ShowSuccess();"))
        Dim stored As DataTable = VisitRows(opnKey)
        Assert.That(stored.Rows.Count, [Is].EqualTo(1))
        Dim row As DataRow = stored.Rows(0)
        ' Splitting the visit string on & gives "VisitNo=ab12" at index 1, and Substring(8) drops
        ' "VisitNo=" to leave "ab12". US_CODE is the signed-in user.
        Assert.That({row("PAT_TYPE"), row("US_CODE"), row("VSC_SLNO"), row("DO_CODE")}, [Is].EqualTo({"O", user, visit.Split("&"c)(1).Substring(8), "D1"}))
        ' The ticked box chksoftR is stored as Y, and the value chosen in ddlvisionpowerR goes
        ' into eec_pgpod4.
        Assert.That({row("EEC_tbutR"), row("eec_pgpod4"), row("EEC_softR"), row("eec_pgpodsph")}, [Is].EqualTo({"14 s", "6/12", "Y", "-2.00"}))
        Assert.That(row("EEC_dryeyecomment"), [Is].EqualTo("O'Brien's tear film"))
        ' The query string's VisitDate 01/12/2026 is read day first and stored as 1 December 2026.
        Assert.That(row("VISIT_DATE"), [Is].EqualTo(New Date(2026, 12, 1)))

        browser.Open(PagePath & "?" & visit)
        Assert.That({browser.Value("txttbutR"), browser.Selected("ddlvisionpowerR"), browser.Value("hdntxtsphPowerR")}, [Is].EqualTo({"14 s", "6/12", "-2.00"}))
        ' When rendered again, the text area shows each apostrophe as &#39;.
        Assert.That(browser.Html.Contains(">O&#39;Brien&#39;s tear film</textarea>"))
        Assert.That(browser.Html.Contains("<input name=""chksoftR"" id=""chksoftR"" type=""checkbox"" checked=""checked"" />"))
        ' hidEyeCode carries the row's EYE_CODE, and with mode E the following save updates that
        ' row instead of inserting a new one.
        Assert.That({browser.Value("hidMode"), browser.Value("hidEyeCode")}, [Is].EqualTo({"E", row("EYE_CODE").ToString()}))
    End Sub

    <Test>
    Public Sub SavingAgainUpdatesTheSameRow()
        Dim opnKey As Long, user As String = Nothing
        Dim browser As Browser = Opened(NewVisit(opnKey), user)
        ' This first postback builds its form from the freshly opened page and ticks chksoftR.
        browser.PostBack("btSave", Values("txttbutR", "14 s", "chksoftR", "on"))
        ' The second postback reads the form from the first save's response. Setting chksoftR to
        ' Nothing drops the field, so it posts unticked and is stored as N.
        Dim html As String = browser.PostBack("btSave", Values("txttbutR", "9 s", "chksoftR", Nothing))

        Assert.That(html.Contains("ShowSuccess();"))
        Dim stored As DataTable = VisitRows(opnKey)
        Assert.That(stored.Rows.Count, [Is].EqualTo(1))
        Assert.That({stored.Rows(0)("EEC_tbutR"), stored.Rows(0)("EEC_softR"), stored.Rows(0)("US_CODE")}, [Is].EqualTo({"9 s", "N", user}))

        ' The row is gone when the next save updates it: nothing is updated, and the page says so.
        Query("DELETE FROM eye_examination WHERE OPN_KEY=@p0 AND PAT_TYPE IS NOT 'I'", opnKey)
        ' The form still carries the mode and eye code from the previous response, so this save
        ' aims at the deleted row. It must report the error and no success.
        html = browser.PostBack("btSave", Values("txttbutR", "8 s"))
        Assert.That(html, Does.Contain("ShowError('Error','Failed to Save Spectacle Prescription.');").And.Not.Contain("ShowSuccess();"))
    End Sub

    <Test>
    Public Sub InpatientExaminationIsStoredWithTheAdmission()
        Dim opnKey As Long, user As String = Nothing
        Dim admission As String = NewAdmission(opnKey)
        Dim browser As Browser = Opened(admission, user)
        Assert.That(browser.PostBack("btSave", Values("txttbutR", "11 s")).Contains("ShowSuccess();"))

        ' The admission string begins "IPno=ab12", and Substring(5) drops "IPno=" to leave the IP
        ' number.
        Dim ipNo As String = admission.Split("&"c)(0).Substring(5)
        Dim row As DataRow = Query("SELECT * FROM eye_examination WHERE OPN_KEY=@p0 AND IP_NO=@p1", opnKey, ipNo).Rows(0)
        ' For an inpatient, VISIT_DATE takes the admission date, 30/11/2026.
        Assert.That({row("PAT_TYPE"), row("US_CODE"), row("VISIT_DATE")}, [Is].EqualTo({"I", user, New Date(2026, 11, 30)}))
        browser.Open(PagePath & "?" & admission)
        Assert.That({browser.Value("txttbutR"), browser.Value("hidMode")}, [Is].EqualTo({"11 s", "E"}))
    End Sub

    <Test>
    Public Sub ConsultationEntryStoresTheUserAsNurse()
        Dim opnKey As Long, user As String = Nothing
        Dim visit As String = NewVisit(opnKey)
        ' The consultation entry opens the page as a CR user.
        Dim browser As Browser = Opened(visit & "&EntryFrom=CD", user)
        browser.PostBack("btSave", Values("txttbutR", "12 s"))

        Dim row As DataRow = Query("SELECT * FROM eye_examination WHERE VSC_SLNO=@p0", visit.Split("&"c)(1).Substring(8)).Rows(0)
        ' In consultation entry the user is recorded in NSUS_CODE, and US_CODE stays NULL.
        Assert.That({row("NSUS_CODE"), row("US_CODE"), row("EEC_tbutR")}, [Is].EqualTo({user, DBNull.Value, "12 s"}))
    End Sub

    <Test>
    Public Sub BadVisitDateStoresNothingAndLogs()
        Dim opnKey As Long, user As String = Nothing
        ' Blanking VisitDate makes the save fail. The log still records the path exactly as
        ' requested, including the empty date.
        Dim visit As String = NewVisit(opnKey).Replace("VisitDate=01/12/2026", "VisitDate=")
        Dim browser As Browser = Opened(visit, user)
        Dim html As String = browser.PostBack("btSave", Values("txttbutR", "14 s"))

        Assert.That(html.Contains("ShowError('Error','Failed to Save Spectacle Prescription.');"))
        Assert.That(VisitRows(opnKey).Rows.Count, [Is].EqualTo(0))
        Assert.That(LogText(), Does.Contain("Method : Save , Exception: Invalid Visit Date Exception Path : " & PagePath & "?" & visit))
    End Sub

End Class
