Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>
    ''' An outpatient consultation. OpnKey is 0 until the consultation is stored.
    ''' </summary>
    Public Class OpConsultDto
        Public Property OpnKey As Integer
        Public Property VisitDate As Date
        Public Property DoctorCode As String
        Public Property VisitSlNo As String
        Public Property PatientNo As String
        Public Property UserCode As String
    End Class

    ''' <summary>
    ''' An inpatient consultation: VisitSlNo holds the IP number and VisitDate the admission date.
    ''' </summary>
    Public Class IPConsultDto
        Inherits OpConsultDto
        Public Property CVSlno As String
        Public Property TRSlno As String
    End Class
End Namespace
