Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web
Imports Mono.Data.Sqlite

''' <summary>The running site (run/start) and its database.</summary>
Public Module Site
    ''' <summary>
    ''' The tests talk to an already running site at this address, and PagePath is the page under
    ''' test relative to it.
    ''' </summary>
    Public Const Root As String = "http://127.0.0.1:8321"
    Public Const PagePath As String = "/EMR/EyeExaminWithRights.aspx"

    ''' <summary>
    ''' Resolves files in src/App_Data, the same folder the running site uses. This lets the tests
    ''' read and seed its database and read its log.
    ''' </summary>
    Public Function DataFile(ByVal Name As String) As String
        Return Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "src", "App_Data", Name))
    End Function

    Public Function Query(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Dim table As New DataTable
        Using connection As New SqliteConnection("Data Source=" & DataFile("eye.db"))
            connection.Open()
            Dim command As New SqliteCommand(Sql, connection)
            For i As Integer = 0 To Values.Length - 1
                command.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            ' The NewVisit and NewAdmission scripts rely on this table holding the row of their
            ' closing SELECT after the INSERT.
            table.Load(command.ExecuteReader())
        End Using
        Return table
    End Function

    ''' <summary>A fresh code, so that every test has rows of its own.</summary>
    Public Function NewCode() As String
        ' Keeps the first 12 of the Guid's 32 hex digits. The result serves as a user code, a
        ' visit number and an IP number.
        Return Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ''' <summary>A user of hospital H1 who holds the given menu rights in the group.</summary>
    Public Function NewUser(ByVal Group As String, ByVal ParamArray Rights() As String) As String
        Dim user As String = NewCode()
        For Each right As String In Rights
            ' One row per right, all for hospital H1. An empty Rights list inserts nothing and
            ' gives a user with no rights.
            Query("INSERT INTO user_menu_rights VALUES ('H1', @p0, @p1, @p2)", user, Group, right)
        Next
        Return user
    End Function

    ''' <summary>A new outpatient visit; returns its query string.</summary>
    Public Function NewVisit(ByRef OpnKey As Long) As String
        Dim visit As String = NewCode()
        ' PT_NO is 'P' followed by the code, which matches pt_no in the returned query string. The
        ' new rowid comes back as OpnKey, and the tests look it up as OPN_KEY.
        OpnKey = CLng(Query("INSERT INTO op_consultation (VSC_SLNO, PT_NO, DO_CODE, VISIT_DATE) VALUES (@p0, 'P' || @p0, 'D1', '2026-12-01'); SELECT last_insert_rowid()", visit).Rows(0)(0))
        ' The date is stored in ISO form but written day first in the query string. Tests replace
        ' the exact text VisitDate=01/12/2026, so changing either form breaks them.
        Return "OPIP=OP&VisitNo=" & visit & "&pt_no=P" & visit & "&DoCode=D1&VisitDate=01/12/2026"
    End Function

    ''' <summary>The examination rows of a visit: an admission may hold the same OPN_KEY.</summary>
    Public Function VisitRows(ByVal OpnKey As Long) As DataTable
        ' IS NOT treats NULL as a value, so rows whose PAT_TYPE is NULL are kept as well.
        Return Query("SELECT * FROM eye_examination WHERE OPN_KEY=@p0 AND PAT_TYPE IS NOT 'I'", OpnKey)
    End Function

    ''' <summary>A new inpatient admission; returns its query string.</summary>
    Public Function NewAdmission(ByRef OpnKey As Long) As String
        Dim ip As String = NewCode()
        ' CV_SLNO 2 and TR_SLNO 3 match CvSlno and TrSlno in the returned query string.
        OpnKey = CLng(Query("INSERT INTO ip_consultation (IP_NO, PT_NO, DO_CODE, ADMIT_DATE, CV_SLNO, TR_SLNO) VALUES (@p0, 'P' || @p0, 'D1', '2026-11-30', '2', '3'); SELECT last_insert_rowid()", ip).Rows(0)(0))
        ' IPno must stay first, because tests split on & and read index 0. Admitdate=30/11/2026
        ' must keep this exact text for the test that replaces it.
        Return "IPno=" & ip & "&pt_no=P" & ip & "&DoCode=D1&Admitdate=30/11/2026&CvSlno=2&TrSlno=3"
    End Function

    Public Function LogText() As String
        ' A missing log file yields an empty string, so Contains assertions fail rather than
        ' throw.
        Return If(File.Exists(DataFile("EyeExamination.log")), File.ReadAllText(DataFile("EyeExamination.log")), "")
    End Function
End Module

''' <summary>A browser session on the site: cookies, GET, and postback of the page's form.</summary>
Public Class Browser
    ''' <summary>
    ''' One container for the whole session. It keeps the session cookie from SignIn, so later
    ''' requests are made as the signed-in user.
    ''' </summary>
    Private ReadOnly Cookies As New CookieContainer
    ''' <summary>
    ''' Each Open or PostBack overwrites Html and Url. PostBack builds its form from Html and posts
    ''' it to Url, so it needs an earlier Open.
    ''' </summary>
    Public Html As String
    Public Url As String

    Public Sub SignIn(ByVal User As String)
        ' The user code goes into the query unencoded, which suits NewCode's hex digits.
        Open("/SignIn.aspx?HoCode=H1&UserCode=" & User & "&UserName=Tester")
    End Sub

    Public Function Open(ByVal PathAndQuery As String) As String
        Return Send(CType(WebRequest.Create(Root & PathAndQuery), HttpWebRequest))
    End Function

    ''' <summary>Posts the page's form back as a browser would, with the given fields changed.</summary>
    Public Function PostBack(ByVal Target As String, ByVal Changes As Dictionary(Of String, String)) As String
        ' The fields come from the last response, hidden inputs included. __EVENTTARGET names the
        ' control whose event the page should raise.
        Dim fields As Dictionary(Of String, String) = FormFields()
        fields("__EVENTTARGET") = Target
        For Each change As KeyValuePair(Of String, String) In Changes
            fields(change.Key) = change.Value
        Next
        Dim body As New StringBuilder
        For Each field As KeyValuePair(Of String, String) In fields
            ' Fields set to Nothing are left out. A trailing & stays at the end of the body.
            If field.Value IsNot Nothing Then body.Append(HttpUtility.UrlEncode(field.Key) & "=" & HttpUtility.UrlEncode(field.Value) & "&")
        Next
        ' The form goes back to the address of the last response, after any redirect.
        Dim request As HttpWebRequest = CType(WebRequest.Create(Url), HttpWebRequest)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        Dim data As Byte() = Encoding.UTF8.GetBytes(body.ToString())
        Using stream As Stream = request.GetRequestStream()
            stream.Write(data, 0, data.Length)
        End Using
        Return Send(request)
    End Function

    Private Function Send(ByVal Request As HttpWebRequest) As String
        Request.CookieContainer = Cookies
        ' GetResponse throws a WebException on an error status, so a server error fails the test
        ' at this point.
        Using response As HttpWebResponse = CType(Request.GetResponse(), HttpWebResponse), reader As New StreamReader(response.GetResponseStream())
            Url = response.ResponseUri.ToString()
            Html = reader.ReadToEnd()
        End Using
        Return Html
    End Function

    ''' <summary>What the form posts: inputs (check boxes when checked), selected options, text areas.</summary>
    Private Function FormFields() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each tag As Match In Regex.Matches(Html, "<input [^>]*>")
            Dim name As String = Attribute(tag.Value, "name")
            Dim type As String = Attribute(tag.Value, "type")
            ' Nameless inputs and submit buttons are skipped. Check boxes and radio buttons count
            ' only when the text "checked" appears anywhere in their tag.
            If name Is Nothing OrElse type = "submit" OrElse ((type = "checkbox" OrElse type = "radio") AndAlso Not tag.Value.Contains("checked")) Then Continue For
            ' An input without a value posts "on" if it is a check box and an empty string
            ' otherwise.
            fields(name) = If(Attribute(tag.Value, "value"), If(type = "checkbox", "on", ""))
        Next
        For Each list As Match In Regex.Matches(Html, "<select [^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim options As MatchCollection = Regex.Matches(list.Groups(1).Value, "<option ([^>]*)>")
            Dim chosen As Match = Nothing
            For Each opt As Match In options
                ' The first option is taken unless a later one contains "selected", and the last
                ' such option wins.
                If chosen Is Nothing OrElse opt.Value.Contains("selected") Then chosen = opt
            Next
            ' A list with no options adds nothing.
            If chosen IsNot Nothing Then fields(Attribute(list.Value, "name")) = Attribute(chosen.Value, "value")
        Next
        For Each area As Match In Regex.Matches(Html, "<textarea [^>]*>(.*?)</textarea>", RegexOptions.Singleline)
            ' Text-area content is HTML-decoded before posting, so &#39; goes back as an
            ' apostrophe.
            fields(Attribute(area.Value, "name")) = HttpUtility.HtmlDecode(area.Groups(1).Value)
        Next
        Return fields
    End Function

    Private Shared Function Attribute(ByVal Tag As String, ByVal Name As String) As String
        ' Only double-quoted attributes preceded by whitespace are found, so data-name never
        ' matches name. Anything else returns Nothing.
        Dim found As Match = Regex.Match(Tag, "\s" & Name & "=""([^""]*)""")
        Return If(found.Success, HttpUtility.HtmlDecode(found.Groups(1).Value), Nothing)
    End Function

    ''' <summary>The value of the input with the id.</summary>
    Public Function Value(ByVal Id As String) As String
        ' Takes the first input whose id matches exactly. If none matches, the empty match gives
        ' Nothing.
        Return Attribute(Regex.Match(Html, "<input [^>]*id=""" & Id & """[^>]*>").Value, "value")
    End Function

    ''' <summary>The selected value of the list with the id.</summary>
    Public Function Selected(ByVal Id As String) As String
        Dim list As String = Regex.Match(Html, "<select [^>]*id=""" & Id & """.*?</select>", RegexOptions.Singleline).Value
        ' Only an option whose first attribute is selected="selected" counts. With none, the
        ' result is Nothing.
        Return Attribute(Regex.Match(list, "<option selected=""selected""[^>]*>").Value, "value")
    End Function

    ''' <summary>The option values of the list with the id.</summary>
    Public Function Options(ByVal Id As String) As List(Of String)
        Dim list As String = Regex.Match(Html, "<select [^>]*id=""" & Id & """.*?</select>", RegexOptions.Singleline).Value
        Dim values As New List(Of String)
        ' Each option contributes its value in page order. An option without a value adds Nothing.
        For Each opt As Match In Regex.Matches(list, "<option [^>]*>")
            values.Add(Attribute(opt.Value, "value"))
        Next
        Return values
    End Function
End Class
