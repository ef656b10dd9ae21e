''' <summary>Opening the page: sign-in, rights, and the saved examination loaded into the form.</summary>
<TestFixture>
Public Class OpenPageTests

    ''' <summary>
    ''' Each call makes a fresh user holding only the given rights in the given group. The new
    ''' browser signs in through SignIn.aspx, so its cookies carry that user's session into later
    ''' requests.
    ''' </summary>
    Private Function SignedIn(ByVal Group As String, ByVal ParamArray Rights() As String) As Browser
        Dim browser As New Browser
        browser.SignIn(NewUser(Group, Rights))
        Return browser
    End Function

    <Test>
    Public Sub OutpatientVisitShowsItsSavedExamination()
        Dim opnKey As Long
        Dim visit As String = NewVisit(opnKey)
        ' The column names keep their mixed case. eec_pgpodsph feeds hdntxtsphPowerR, eec_pgpod4
        ' is the value ddlvisionpowerR selects, and EEC_tbutR fills txttbutR, as the assertions
        ' below check.
        Dim fields As String = "VSC_SLNO, PT_NO, DO_CODE, OPN_KEY, PAT_TYPE, eec_pgpodsph, eec_pgpod4, EEC_tbutR"
        Dim row As DataRow = Query("SELECT * FROM op_consultation WHERE OPN_KEY=@p0", opnKey).Rows(0)
        ' VSC_SLNO and PT_NO are copied from the visit's consultation row, and PAT_TYPE 'O' marks
        ' the row as outpatient. Opening the page with the visit's query string must then find
        ' this row.
        Query("INSERT INTO eye_examination (" & fields & ") VALUES (@p0, @p1, 'D1', @p2, 'O', '+1.25', '6/9', '12 s')", row("VSC_SLNO"), row("PT_NO"), opnKey)
        Dim browser As Browser = SignedIn("WE", "EYEEXAMALLFIELDS")
        browser.Open(PagePath & "?" & visit)

        ' Besides the saved value, the vision list must offer entries such as 6/6 and NIG.
        Assert.That(browser.Options("ddlvisionpowerR"), Has.Member("6/6").And.Member("NIG"))
        Assert.That(browser.Value("hdntxtsphPowerR"), [Is].EqualTo("+1.25"))
        Assert.That(browser.Selected("ddlvisionpowerR"), [Is].EqualTo("6/9"))
        Assert.That(browser.Value("txttbutR"), [Is].EqualTo("12 s"))
        ' The tests expect hidMode to be E once a saved row has been loaded into the form.
        Assert.That(browser.Value("hidMode"), [Is].EqualTo("E"))
    End Sub

    <Test>
    Public Sub InpatientAdmissionFindsItsRowThroughTheOpnKey()
        Dim opnKey As Long
        Dim admission As String = NewAdmission(opnKey)
        Dim row As DataRow = Query("SELECT * FROM ip_consultation WHERE OPN_KEY=@p0", opnKey).Rows(0)
        ' The inpatient row carries IP_NO and PAT_TYPE 'I' and shares the admission's OPN_KEY. The
        ' admission query string carries IPno but no visit number.
        Query("INSERT INTO eye_examination (IP_NO, PT_NO, DO_CODE, OPN_KEY, PAT_TYPE, eec_comment) VALUES (@p0, @p1, 'D1', @p2, 'I', 'seen on the ward')", row("IP_NO"), row("PT_NO"), opnKey)
        Dim browser As Browser = SignedIn("WE", "EYEEXAMALLFIELDS")
        browser.Open(PagePath & "?" & admission)

        ' The comment is text-area content, so the saved text runs straight into the closing tag.
        Assert.That(browser.Html.Contains(">seen on the ward</textarea>"))
        Assert.That(browser.Value("hidMode"), [Is].EqualTo("E"))
    End Sub

    <Test>
    Public Sub BadAdmitDateShowsTheLoadErrorAndLogsIt()
        Dim opnKey As Long
        ' NewAdmission writes Admitdate as day/month/year. The ISO form written here is what makes
        ' the load fail.
        Dim admission As String = NewAdmission(opnKey).Replace("Admitdate=30/11/2026", "Admitdate=2026-11-30")
        Dim browser As Browser = SignedIn("WE", "EYEEXAMALLFIELDS")
        browser.Open(PagePath & "?" & admission)

        Assert.That(browser.Html.Contains("ShowError('Error','Failed to Load Spectacle Prescription.');"))
        ' The log line holds the method name, the exception message and the full requested path
        ' with its query, joined in exactly this layout.
        Assert.That(LogText(), Does.Contain("Method : LoadData , Exception: Invalid Admit Date Exception Path : " & PagePath & "?" & admission))
    End Sub

    <Test>
    Public Sub RightsShowTheirTabsAndOpenTheFirst()
        Dim opnKey As Long
        ' With the dilated and all-fields rights in group WE, the main entry and dilated tabs show
        ' and tab2 opens. The detailed entry tab and tab3 stay hidden.
        Dim browser As Browser = SignedIn("WE", "EYEEXAMDIALATED", "EYEEXAMALLFIELDS")
        Dim html As String = browser.Open(PagePath & "?" & NewVisit(opnKey))

        Assert.That(html, Does.Contain("$('#tabMainEntry').show();").And.Contain("$('#tabdialated').show();").And.Contain("$('#tab2').show();"))
        Assert.That(html, Does.Not.Contain("$('#tabDetailedEntry').show();").And.Not.Contain("$('#tab3').show();"))
        ' The scripts run after the panels they show exist.
        Assert.That(html.IndexOf("$('#tab2').show();"), [Is].GreaterThan(html.IndexOf("id=""tab2""")))
        ' Any held right renders both the tab section and the save button.
        Assert.That(html, Does.Contain("id=""TabSection""").And.Contain("id=""btSave"""))

        ' Right 4 alone opens the Contact Lens panel its header links.
        browser = SignedIn("CR", "EYEEXAMOTHERPROC")
        ' EntryFrom=CD makes the page read the rights of group CR instead of WE. This is why the
        ' user is created in CR here.
        html = browser.Open(PagePath & "?" & NewVisit(opnKey) & "&EntryFrom=CD")
        Assert.That(html, Does.Contain("<a href='#tab6'>Contact Lens</a>").And.Contain("id=""tab6""").And.Contain("$('#tab6').show();"))
        ' The other-procedure header link is marked active, while tab4 stays hidden because tab6
        ' is the panel that opens.
        Assert.That(html, Does.Contain("$('#tabOtherProcdure').find('a').addClass('active');").And.Not.Contain("$('#tab4').show();"))
    End Sub

    <Test>
    Public Sub RightEyeFieldsStandBeforeTheLeftEye()
        Dim opnKey As Long
        Dim html As String = SignedIn("WE", "EYEEXAMALLFIELDS").Open(PagePath & "?" & NewVisit(opnKey))

        ' The OD column comes first; in the ocular movement row the OS label stands between the eyes.
        For Each field As String In {"txtOphthalmology", "txtGonioscopy", "txtOcularMove"}
            ' In the markup, each field's R id must come before its L id. The field name is passed
            ' as the failure message, so a failure names the field at fault.
            Assert.That(html.IndexOf("id=""" & field & "R"""), [Is].LessThan(html.IndexOf("id=""" & field & "L""")), field)
        Next
        ' The search for >OS< starts at the right-eye ocular movement input, which skips any OS
        ' label earlier in the page. The first one after that input must come before the left-eye
        ' input.
        Dim label As Integer = html.IndexOf(">OS<", html.IndexOf("id=""txtOcularMoveR"""))
        Assert.That(label, [Is].LessThan(html.IndexOf("id=""txtOcularMoveL""")))
    End Sub

    <Test>
    Public Sub AllFiveRightsOpenTheRefractionTab()
        Dim opnKey As Long
        ' The user holds all five eye examination rights in group WE at once.
        Dim browser As Browser = SignedIn("WE", "EYEEXAMALLFIELDS", "EYEEXAMARMIOPNCT", "EYEEXAMDIALATED", "EYEEXAMOTHERPROC", "EYEEXAMPHYEXAM")
        Dim html As String = browser.Open(PagePath & "?" & NewVisit(opnKey))

        Assert.That(html.Contains("$('#tab2').show();"))
        ' With every right held, the main entry tab must not be hidden through its display style.
        Assert.That(html, Does.Not.Contain("$('#tabMainEntry').css('display','none');"))
    End Sub

    <Test>
    Public Sub NoRightsHideTheTabsAndTheSaveButton()
        Dim opnKey As Long
        ' NewUser with no rights inserts no rows, so this user has a group but no menu rights.
        Dim browser As Browser = SignedIn("WE")
        Dim html As String = browser.Open(PagePath & "?" & NewVisit(opnKey))

        ' The hidden mode field still renders, which shows the page itself loaded. Only the tab
        ' section and the save button are left out.
        Assert.That(html.Contains("id=""hidMode"""))
        Assert.That(html, Does.Not.Contain("id=""TabSection""").And.Not.Contain("id=""btSave"""))
    End Sub

    <Test>
    Public Sub ConsultationEntryReadsTheConsultationMenuGroup()
        Dim opnKey As Long
        ' The user holds its right only in group CR, so only consultation entry should grant it.
        Dim browser As Browser = SignedIn("CR", "EYEEXAMALLFIELDS")
        Dim html As String = browser.Open(PagePath & "?" & NewVisit(opnKey) & "&EntryFrom=CD")
        Assert.That(html.Contains("id=""btSave"""))

        ' The same signed-in session, opened without EntryFrom=CD, is checked against group WE,
        ' where this user has nothing, so no save button appears.
        html = browser.Open(PagePath & "?" & NewVisit(opnKey))
        Assert.That(html, Does.Not.Contain("id=""btSave"""))
    End Sub

    <Test>
    Public Sub WithoutSignInThePageSendsToTheSignIn()
        Dim opnKey As Long
        Dim visit As String = NewVisit(opnKey)
        Dim browser As New Browser
        ' Nothing has signed in, so the session holds no user code. HttpWebRequest follows the
        ' redirect, and Html ends up holding the sign-in form.
        Dim html As String = browser.Open(PagePath & "?" & visit)

        ' Url is the address of the final response after redirects, not the page that was
        ' requested.
        Assert.That(browser.Url, Does.StartWith(Root & "/SignIn.aspx?ReturnUrl="))
        Assert.That(html.Contains("name=""UserCode"""))
    End Sub

End Class
