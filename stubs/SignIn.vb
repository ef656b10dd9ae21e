Imports System.Web.SessionState

''' <summary>
''' Stand-in for the hospital system's sign-in, which is not part of this project. It checks no
''' password: it puts the hospital, user code and user name given in the request into the session
''' (Session("HoCode"), Session("UserCode"), Session("UserName")) and returns to ReturnUrl, if given. Without a
''' UserCode it shows a plain form that asks for them.
''' </summary>
Public Class SignIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim request As HttpRequest = context.Request
        Dim returnUrl As String = If(request("ReturnUrl"), "")
        If String.IsNullOrEmpty(request("UserCode")) Then
            context.Response.ContentType = "text/html"
            context.Response.Write("<!DOCTYPE html><html><body><h3>Sign in (stand-in)</h3><form method=""get"">" &
                "Hospital <input name=""HoCode"" /> User code <input name=""UserCode"" /> User name <input name=""UserName"" />" &
                "<input type=""hidden"" name=""ReturnUrl"" value=""" & HttpUtility.HtmlAttributeEncode(returnUrl) & """ />" &
                "<input type=""submit"" value=""Sign in"" /></form></body></html>")
            Return
        End If
        context.Session("HoCode") = request("HoCode")
        context.Session("UserCode") = request("UserCode")
        context.Session("UserName") = request("UserName")
        If returnUrl = "" Then
            context.Response.Write("Signed in.")
        Else
            context.Response.Redirect(returnUrl)
        End If
    End Sub

End Class
