Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>An outpatient consultation (a visit), keyed by OpnKey.</summary>
    Public Class OpConsultDto
        Public Property OpnKey As Integer
        Public Property VisitDate As Date
        Public Property DoctorCode As String
        Public Property VisitSlNo As String
        Public Property PatientNo As String
        Public Property UserCode As String
    End Class

    ''' <summary>An inpatient consultation (an admission), keyed by OpnKey.</summary>
    Public Class IPConsultDto
        Public Property OpnKey As Integer
        Public Property VisitDate As Date
        Public Property DoctorCode As String
        Public Property VisitSlNo As String
        Public Property PatientNo As String
        Public Property UserCode As String
        Public Property CVSlno As String
        Public Property TRSlno As String
    End Class

    ''' <summary>The hospital's settings: where patient images are stored (FTP) and read (web).</summary>
    Public Class HospitalSettingsDto
        Public Property FtpImagePath As String
        Public Property FtpUserName As String
        Public Property FtpPassword As String
        Public Property WebImagePath As String
    End Class

End Namespace
