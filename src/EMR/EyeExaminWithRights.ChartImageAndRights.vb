' Stores a drawn chart image on an FTP server, reads images back as PNG data URIs, and reports
' which exam rights the current user holds. SaveImage decodes a base64 data URI, picks FTP
' credentials from the patient's scanned-file settings or the hospital settings, creates the
' patient's chart folder, and uploads the file. GetImageDataAsBase64 downloads through
' GetImageFromUrl and adds a data-URI header. LoadSpecificRights reads session and request values
' and turns menu unique IDs into numeric codes. Each method logs caught exceptions through
' objGenFun and returns an empty or Nothing result instead of throwing.
Imports System.Reflection
Imports System.Web.Services
Imports System.Web.Script.Services
Imports System.Web.Services.Protocols
Imports System.Web
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core

Partial Public Class EyeExaminWithRights
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

#Region "Global"

#End Region
    Private Function SaveImage(ByVal PatientId As String,
                               ByVal ImageData As String,
                               ByVal FileName As String,
                               ByVal UniqueId As String) As String
        ' Splits the data URI at its first comma and keeps only the base64 payload. These steps
        ' run before the Try, so input with no comma or bad base64 raises to the caller instead of
        ' being logged.
        Dim prefix = ImageData.Substring(0, ImageData.IndexOf(","))
        ImageData = ImageData.Substring(ImageData.IndexOf(",") + 1)
        Dim data As Byte() = Convert.FromBase64String(ImageData)
        Try
            Dim ImageFilePath As DataTable
            Dim objHospSetSelectBLL As New SettingsBLL
            Dim objHospitalSettingsDto As New Cylaza.Mediware.CAS.Core.HospitalSettingsDto
            Dim objPatientFileBLL As New PatientFileBLL
            Dim FtpImagePath, FtpUsername, FtpPWD, FileFullName As String

            objHospitalSettingsDto = objHospSetSelectBLL.GetHospitalSettings
            ImageFilePath = objPatientFileBLL.GetScannedFilePath(PatientId)
            ' A patient-specific row from the scanned-file table takes priority over the
            ' hospital-wide FTP settings.
            If ImageFilePath.Rows.Count > 0 Then
                FtpImagePath = IIf(IsDBNull(ImageFilePath.Rows(0).Item("SFC_FTPPATH")), "", ImageFilePath.Rows(0).Item("SFC_FTPPATH"))
                FtpUsername = IIf(IsDBNull(ImageFilePath.Rows(0).Item("SFC_FTPPATHUSNAME")), "", ImageFilePath.Rows(0).Item("SFC_FTPPATHUSNAME"))
                FtpPWD = IIf(IsDBNull(ImageFilePath.Rows(0).Item("SFC_FTPPATHPWD")), "", ImageFilePath.Rows(0).Item("SFC_FTPPATHPWD"))
            Else
                FtpImagePath = objHospitalSettingsDto.FtpImagePath
                FtpUsername = objHospitalSettingsDto.FtpUserName
                FtpPWD = objHospitalSettingsDto.FtpPassword
            End If

            ' A patient row whose path is NULL or empty still falls back to the hospital settings,
            ' so an upload target is chosen whenever either source has one.
            If FtpImagePath = "" Then
                FtpImagePath = objHospitalSettingsDto.FtpImagePath
                FtpUsername = objHospitalSettingsDto.FtpUserName
                FtpPWD = objHospitalSettingsDto.FtpPassword
            End If

            ' For PatientId "P1" and UniqueId "U9", this gives "/P1/DiplopiaChart/U9_" plus a
            ' 12-hour timestamp, a random fraction and ".png". The value is a path relative to the
            ' FTP root, and the caller gets it back.
            FileFullName = "/" & PatientId & "/DiplopiaChart/" & UniqueId & "_" & DateTime.Now.ToString("yyyyMMddhhmmss") & Rnd(4000) & ".png"
            Dim folderAdded = objGenFun.FtpCreateFolder(FtpImagePath, FtpUsername, FtpPWD, "/" & PatientId & "/DiplopiaChart")
            ' If the folder cannot be created, no upload is tried and control reaches the final
            ' Return "".
            If folderAdded = True Then
                Dim uploaded As Boolean = objGenFun.FtpUploadFile(data, FtpImagePath & FileFullName, FtpUsername, FtpPWD)
                If uploaded = True Then
                    Return FileFullName
                Else
                    Return ""
                End If
            End If
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            Return ""
        Finally
        End Try
        Return ""
    End Function
    ''' <summary>
    ''' The Using block disposes the WebClient. Download errors are not caught here and reach
    ''' GetImageDataAsBase64.
    ''' </summary>
    Private Function GetImageFromUrl(Url As String) As Byte()
        Using webClient = New System.Net.WebClient()
            Return webClient.DownloadData(Url)
        End Using
    End Function
    Private Function GetImageDataAsBase64(ByVal sFile As String) As String
        Try
            ' The header always says PNG, whatever the downloaded bytes are, and it keeps a space
            ' after the comma.
            Return "data:image/png;base64, " & Convert.ToBase64String(GetImageFromUrl(sFile))
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
        ' On failure the result is Nothing, not an empty string.
        Return Nothing
    End Function
    Public Function LoadSpecificRights() As List(Of Integer)
        Dim objMenuBLL As New MenuBLL
        Dim dt As New DataTable
        Dim ScreenRights As String = "0"
        Dim objSpcRes As New List(Of Integer)
        Try
            ' An EntryFrom value of "CD" loads the "CR" menu set. Any other value loads the "WE"
            ' set.
            If Request.Item("EntryFrom") = "CD" Then
                dt = objMenuBLL.GetUserMenuData(Session.Item("HoCode"), Session.Item("UserCode"), Session.Item("UserName"), "CR", "S", "")
            Else
                dt = objMenuBLL.GetUserMenuData(Session.Item("HoCode"), Session.Item("UserCode"), Session.Item("UserName"), "WE", "S", "")
            End If

            If dt.Rows.Count > 0 Then
                Dim dr() As DataRow = dt.Select()
                For Each dtrow As DataRow In dr
                    ' Each matching row adds one code from 1 to 5, in row order. Unknown IDs are
                    ' skipped, repeated rows add repeated codes, and no matches give an empty
                    ' list, while an exception gives Nothing.
                    If IIf(IsDBNull(dtrow("CMENU_UNIQUEID")), "", dtrow("CMENU_UNIQUEID")) = "EYEEXAMALLFIELDS" Then
                        objSpcRes.Add(1)
                    ElseIf IIf(IsDBNull(dtrow("CMENU_UNIQUEID")), "", dtrow("CMENU_UNIQUEID")) = "EYEEXAMARMIOPNCT" Then
                        objSpcRes.Add(2)
                    ElseIf IIf(IsDBNull(dtrow("CMENU_UNIQUEID")), "", dtrow("CMENU_UNIQUEID")) = "EYEEXAMDIALATED" Then
                        objSpcRes.Add(3)
                    ElseIf IIf(IsDBNull(dtrow("CMENU_UNIQUEID")), "", dtrow("CMENU_UNIQUEID")) = "EYEEXAMOTHERPROC" Then
                        objSpcRes.Add(4)
                    ElseIf IIf(IsDBNull(dtrow("CMENU_UNIQUEID")), "", dtrow("CMENU_UNIQUEID")) = "EYEEXAMPHYEXAM" Then
                        objSpcRes.Add(5)
                    End If
                Next
            End If
            Return objSpcRes
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function
End Class
