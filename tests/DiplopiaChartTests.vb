Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>The drawn diplopia chart: uploaded by FTP on save and shown again on reopening.</summary>
<TestFixture>
Public Class DiplopiaChartTests

    ''' <summary>
    ''' Every test posts these exact bytes and then compares them byte for byte with the uploaded
    ''' file and with the image the page shows again. The file is read from src/img, two folders
    ''' above the test directory.
    ''' </summary>
    Private ReadOnly Chart As Byte() = File.ReadAllBytes(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "src", "img", "3x3.png"))

    ''' <summary>Saves a new visit's examination with the chart; OwnFtpPath, if given, is the patient's own store.</summary>
    Private Function SaveChart(ByVal OwnFtpPath As String, ByRef Patient As String, ByRef OpnKey As Long) As Browser
        ' NewVisit fills OpnKey through ByRef. The patient number is then read back from the new
        ' consultation row, so the caller can find the patient's folder on the FTP side.
        Dim visit As String = NewVisit(OpnKey)
        Patient = Query("SELECT PT_NO FROM op_consultation WHERE OPN_KEY=@p0", OpnKey).Rows(0)(0).ToString()
        ' A patient_scanned_file row gives this patient its own FTP root. The tests use it both to
        ' redirect the upload and to point it at a port where it cannot succeed.
        If OwnFtpPath IsNot Nothing Then Query("INSERT INTO patient_scanned_file VALUES (@p0, @p1, 'emr', 'emr')", Patient, OwnFtpPath)
        Dim browser As New Browser
        ' The user holds EYEEXAMALLFIELDS in group WE, because a user with no rights gets a page
        ' without the btSave button to post back.
        browser.SignIn(NewUser("WE", "EYEEXAMALLFIELDS"))
        browser.Open(PagePath & "?" & visit)
        ' The chart travels as a PNG data URL in hdnImgEditor, with hdnIsSignature set to Y. All
        ' other fields are posted as the page rendered them.
        browser.PostBack("btSave", New Dictionary(Of String, String) From {
            {"hdnIsSignature", "Y"}, {"hdnImgEditor", "data:image/png;base64," & Convert.ToBase64String(Chart)}})
        Return browser
    End Function

    ''' <summary>
    ''' Maps an FTP path onto the local folder under .run/ftp that backs the FTP server, so tests
    ''' can read the uploads from disk. Folder may hold several levels, such as
    ''' patient/DiplopiaChart.
    ''' </summary>
    Private Shared Function FtpFolder(ByVal Folder As String) As String
        Return Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", ".run", "ftp", Folder)
    End Function

    <Test>
    Public Sub SavedChartIsUploadedAndShownAgain()
        Dim patient As String = Nothing, opnKey As Long
        Dim browser As Browser = SaveChart(Nothing, patient, opnKey)

        ' With no own path, the upload lands in the patient's folder under the default FTP root,
        ' and exactly one file is expected there.
        Dim files As String() = Directory.GetFiles(FtpFolder(patient & "/DiplopiaChart"))
        Assert.That(files.Length, [Is].EqualTo(1))
        Assert.That(File.ReadAllBytes(files(0)), [Is].EqualTo(Chart))
        Dim stored As Object = VisitRows(opnKey).Rows(0)("EEC_DIPCHART")
        ' The column keeps the path relative to the FTP root, not the local path. For example,
        ' patient Pab12 with file x.png gives /Pab12/DiplopiaChart/x.png.
        Assert.That(stored, [Is].EqualTo("/" & patient & "/DiplopiaChart/" & Path.GetFileName(files(0))))

        ' The response to the save postback is searched for the imgDiplopiachart tag. Its data URL
        ' is decoded after trimming, so whitespace around the base64 text does not matter.
        Dim image As String = Regex.Match(browser.Html, "<img [^>]*id=""imgDiplopiachart""[^>]*>").Value
        Dim source As String = Regex.Match(image, "src=""data:image/png;base64,([^""]*)""").Groups(1).Value
        Assert.That(Convert.FromBase64String(source.Trim()), [Is].EqualTo(Chart))
    End Sub

    <Test>
    Public Sub PatientsOwnFtpPathIsUsed()
        Dim patient As String = Nothing, opnKey As Long
        Directory.CreateDirectory(FtpFolder("own"))
        ' Port 8323 with folder own maps to .run/ftp/own. That folder is made beforehand, and the
        ' assertions then look for the patient's folders only beneath it.
        SaveChart("ftp://127.0.0.1:8323/own", patient, opnKey)

        Assert.That(Directory.GetFiles(FtpFolder("own/" & patient & "/DiplopiaChart")).Length, [Is].EqualTo(1))
        ' The patient's folder in the default root must not exist. This shows that the own path
        ' replaced the default root rather than adding a second copy.
        Assert.That(Directory.Exists(FtpFolder(patient)), [Is].False)
    End Sub

    <Test>
    Public Sub UnreachableFtpServerStoresNothing()
        Dim patient As String = Nothing, opnKey As Long
        ' The own path points at port 8329 instead of 8323, the port the other test's own path
        ' uses, so the upload in this save fails.
        Dim browser As Browser = SaveChart("ftp://127.0.0.1:8329", patient, opnKey)

        Assert.That(browser.Html.Contains("ShowError('Error','Failed to Save Spectacle Prescription.');"))
        ' A failed upload must leave the save error script in the page and no examination row for
        ' the visit.
        Assert.That(VisitRows(opnKey).Rows.Count, [Is].EqualTo(0))
    End Sub

End Class
