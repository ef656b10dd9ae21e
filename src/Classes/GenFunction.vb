Imports System.Configuration
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Web.Hosting

''' <summary>
''' General functions shared by the hospital system's pages: session check, client scripts, the
''' error log, date parsing and the FTP store of patient images.
''' </summary>
Public Class GenFunction

    ''' <summary>
    ''' Sends a request without a signed-in user to the sign-in page (setting SignInUrl), which
    ''' returns to the requested page afterwards.
    ''' </summary>
    Public Sub CheckSession()
        Dim context As HttpContext = HttpContext.Current
        If context.Session("UserCode") Is Nothing Then
            context.Response.Redirect(ConfigurationManager.AppSettings("SignInUrl") & "?ReturnUrl=" & HttpUtility.UrlEncode(context.Request.RawUrl))
        End If
    End Sub

    ''' <summary>
    ''' Registers a script that runs once the page's elements exist, on full and partial postbacks.
    ''' Every call gets a key of its own, so the same script may be registered more than once.
    ''' </summary>
    Public Sub RunScript(ByVal Page As Page, ByVal Script As String, ByVal AddScriptTags As Boolean)
        ScriptManager.RegisterStartupScript(Page, Page.GetType(), Guid.NewGuid().ToString(), Script, AddScriptTags)
    End Sub

    ''' <summary>
    ''' Appends the message and the exception to the log file named by the setting LogFile.
    ''' </summary>
    Public Sub AddToLogFile(ByVal Message As String, ByVal ex As Exception, ByVal Module1 As String, ByVal Module2 As String)
        Dim path As String = HostingEnvironment.MapPath(ConfigurationManager.AppSettings("LogFile"))
        File.AppendAllText(path, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Message & Environment.NewLine & If(ex Is Nothing, "", ex.ToString() & Environment.NewLine))
    End Sub

    ''' <summary>
    ''' Parses DateString in the given exact format; False when it does not match.
    ''' </summary>
    Public Function ConvertToDate(ByVal DateString As String, ByRef Result As Date, ByVal Format As String) As Boolean
        Return Date.TryParseExact(DateString, Format, CultureInfo.InvariantCulture, DateTimeStyles.None, Result)
    End Function

    ''' <summary>
    ''' Creates each missing level of FolderPath under the FTP root FtpPath. A level that already
    ''' exists is passed over. False, logged, when the server cannot be reached or refuses.
    ''' </summary>
    Public Function FtpCreateFolder(ByVal FtpPath As String, ByVal UserName As String, ByVal Password As String, ByVal FolderPath As String) As Boolean
        Try
            Dim current As String = FtpPath
            For Each level As String In FolderPath.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                current &= "/" & level
                If Not FtpExists(current, UserName, Password) Then
                    FtpRequest(current, WebRequestMethods.Ftp.MakeDirectory, UserName, Password).GetResponse().Close()
                End If
            Next
            Return True
        Catch ex As Exception
            AddToLogFile("Method : FtpCreateFolder , Exception: " & ex.Message & " Folder : " & FolderPath, ex, "", "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uploads Data to the full FTP path FtpFilePath. False, logged, on failure.
    ''' </summary>
    Public Function FtpUploadFile(ByVal Data As Byte(), ByVal FtpFilePath As String, ByVal UserName As String, ByVal Password As String) As Boolean
        Try
            Dim request As FtpWebRequest = FtpRequest(FtpFilePath, WebRequestMethods.Ftp.UploadFile, UserName, Password)
            Using stream As Stream = request.GetRequestStream()
                stream.Write(Data, 0, Data.Length)
            End Using
            request.GetResponse().Close()
            Return True
        Catch ex As Exception
            AddToLogFile("Method : FtpUploadFile , Exception: " & ex.Message & " File : " & FtpFilePath, ex, "", "")
            Return False
        End Try
    End Function

    Private Function FtpExists(ByVal Path As String, ByVal UserName As String, ByVal Password As String) As Boolean
        Try
            FtpRequest(Path & "/", WebRequestMethods.Ftp.ListDirectory, UserName, Password).GetResponse().Close()
            Return True
        Catch ex As WebException When TypeOf ex.Response Is FtpWebResponse
            Return False
        End Try
    End Function

    Private Function FtpRequest(ByVal Path As String, ByVal Method As String, ByVal UserName As String, ByVal Password As String) As FtpWebRequest
        Dim request As FtpWebRequest = CType(WebRequest.Create(Path), FtpWebRequest)
        request.Method = Method
        request.Credentials = New NetworkCredential(UserName, Password)
        request.UsePassive = True
        Return request
    End Function

End Class
