Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page
    'Create object for including general function
    Dim objGenFun As New GenFunction

    ''' <summary>
    ''' ASP.NET creates the page through this parameterless constructor on every request, so it must
    ''' stay public and take no arguments.
    ''' </summary>
    Public Sub New()
    End Sub

#Region " Web Form Designer Generated Code "


#End Region

End Class
