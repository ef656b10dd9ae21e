Imports Cylaza.Mediware.CAS.Core

Namespace Cylaza.Mediware.CAS.Domain

    Public Class OpConsultBLL
        ''' <summary>
        ''' The outpatient consultation of the visit; an empty one (OpnKey 0) when there is none.
        ''' </summary>
        Public Function GetOpConsultation(ByVal VisitNo As String, ByVal PatientNo As String, ByVal DoctorCode As String, ByVal Status As String) As OpConsultDto
            Dim dto As New OpConsultDto
            ' A visit is found only when serial number, patient and doctor all match. If several
            ' rows match, only the first row's OPN_KEY is read.
            Dim table As DataTable = Query("SELECT * FROM op_consultation WHERE VSC_SLNO=@p0 AND PT_NO=@p1 AND DO_CODE=@p2", VisitNo, PatientNo, DoctorCode)
            If table.Rows.Count > 0 Then
                ' Convert.ToInt32 throws on a DBNull OPN_KEY. VisitSlNo, PatientNo and DoctorCode
                ' echo the arguments. VisitDate and UserCode keep their defaults.
                dto.OpnKey = Convert.ToInt32(table.Rows(0)("OPN_KEY"))
                dto.VisitSlNo = VisitNo
                dto.PatientNo = PatientNo
                dto.DoctorCode = DoctorCode
            End If
            Return dto
        End Function
    End Class

    Public Class IPConsultBLL
        ''' <summary>
        ''' The inpatient consultation of the admission; an empty one (OpnKey 0) when there is none.
        ''' </summary>
        Public Function GetIPConsultation(ByVal IPNo As String, ByVal PatientNo As String, ByVal DoctorCode As String, ByVal AdmitDate As Date, ByVal CvSlno As String, ByVal TrSlno As String, ByVal ConsultDate As Date) As IPConsultDto
            Dim dto As New IPConsultDto
            ' AdmitDate is sent as "yyyy-MM-dd" text, so its time of day is dropped and a row
            ' matches only if ADMIT_DATE holds that same text. The match uses these six columns.
            Dim table As DataTable = Query("SELECT * FROM ip_consultation WHERE IP_NO=@p0 AND PT_NO=@p1 AND DO_CODE=@p2 AND ADMIT_DATE=@p3 AND CV_SLNO=@p4 AND TR_SLNO=@p5",
                                           IPNo, PatientNo, DoctorCode, AdmitDate.ToString("yyyy-MM-dd"), CvSlno, TrSlno)
            If table.Rows.Count > 0 Then
                ' Only OpnKey is read from the row, and only from the first row when several
                ' match. Every other field is copied from the arguments.
                dto.OpnKey = Convert.ToInt32(table.Rows(0)("OPN_KEY"))
                dto.VisitSlNo = IPNo
                dto.PatientNo = PatientNo
                dto.DoctorCode = DoctorCode
                ' VisitDate takes the admission date passed in, not a column of the row.
                dto.VisitDate = AdmitDate
                dto.CVSlno = CvSlno
                dto.TRSlno = TrSlno
            End If
            Return dto
        End Function
    End Class

    Public Class SettingsBLL
        Public Function GetHospitalSettings() As HospitalSettingsDto
            ' Only the first settings row is read. If hospital_settings has no rows, Rows(0)
            ' throws IndexOutOfRangeException.
            Dim row As DataRow = Query("SELECT * FROM hospital_settings").Rows(0)
            ' ToString turns a DBNull column into an empty string, so an unset path, user name or
            ' password reaches callers as "".
            Return New HospitalSettingsDto With {
                .FtpImagePath = row("FTP_IMAGE_PATH").ToString(),
                .FtpUserName = row("FTP_USERNAME").ToString(),
                .FtpPassword = row("FTP_PASSWORD").ToString(),
                .WebImagePath = row("WEB_IMAGE_PATH").ToString()}
        End Function
    End Class

    Public Class PatientFileBLL
        ''' <summary>
        ''' The patient's own FTP store (SFC_FTPPATH, SFC_FTPPATHUSNAME, SFC_FTPPATHPWD); no rows
        ''' when the patient has none.
        ''' </summary>
        Public Function GetScannedFilePath(ByVal PatientId As String) As DataTable
            ' Every matching row is returned. With no matching row the table is empty.
            Return Query("SELECT SFC_FTPPATH, SFC_FTPPATHUSNAME, SFC_FTPPATHPWD FROM patient_scanned_file WHERE PT_NO=@p0", PatientId)
        End Function
    End Class

    Public Class MenuBLL
        ''' <summary>
        ''' The menu rights (column CMENU_UNIQUEID) the user holds in the hospital for the menu group.
        ''' </summary>
        Public Function GetUserMenuData(ByVal HospitalCode As String, ByVal UserCode As String, ByVal UserName As String, ByVal MenuGroup As String, ByVal MenuType As String, ByVal ParentMenu As String) As DataTable
            ' Rights are filtered by hospital, user and menu group. A user with no rights in the
            ' group gets an empty table, and each matching row gives one CMENU_UNIQUEID.
            Return Query("SELECT CMENU_UNIQUEID FROM user_menu_rights WHERE HO_CODE=@p0 AND US_CODE=@p1 AND CMENU_GROUP=@p2", HospitalCode, UserCode, MenuGroup)
        End Function
    End Class

End Namespace
