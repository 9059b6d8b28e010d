Imports System.Data
Imports Cylaza.Mediware.CAS.Core

Namespace Cylaza.Mediware.CAS.Domain

    Public Class OpConsultBLL

        ''' <summary>
        ''' The consultation of that visit, patient and doctor; where there is none, a new DTO
        ''' whose OpnKey is 0. The callers pass "N" as status, which this store does not keep.
        ''' </summary>
        Public Function GetOpConsultation(ByVal visitNo As String, ByVal ptNo As String, ByVal doCode As String, ByVal status As String) As OpConsultDto
            Dim dto As New OpConsultDto
            Dim dt As DataTable = GetTable("SELECT opn_key, visit_date, do_code, vsc_slno, pt_no, us_code FROM op_consultation WHERE vsc_slno = $1 AND pt_no = $2 AND do_code = $3 ORDER BY opn_key LIMIT 1", visitNo, ptNo, doCode)
            If dt.Rows.Count > 0 Then
                Dim row As DataRow = dt.Rows(0)
                dto.OpnKey = row("opn_key")
                dto.VisitDate = If(IsDBNull(row("visit_date")), Date.MinValue, row("visit_date"))
                dto.DoctorCode = Convert.ToString(row("do_code"))
                dto.VisitSlNo = Convert.ToString(row("vsc_slno"))
                dto.PatientNo = Convert.ToString(row("pt_no"))
                dto.UserCode = Convert.ToString(row("us_code"))
            End If
            Return dto
        End Function

        ''' <summary>
        ''' Stores a new consultation and gives the DTO its new key, which it also returns.
        ''' </summary>
        Public Function Save(ByVal dto As OpConsultDto) As Integer
            dto.OpnKey = Execute("INSERT INTO op_consultation (vsc_slno, pt_no, do_code, visit_date, us_code) VALUES ($1, $2, $3, $4, $5) RETURNING opn_key", dto.VisitSlNo, dto.PatientNo, dto.DoctorCode, dto.VisitDate, dto.UserCode)
            Return dto.OpnKey
        End Function
    End Class

    Public Class IPConsultBLL

        ''' <summary>
        ''' The consultation of that admission; Nothing where none matches. The callers pass
        ''' DateTime.MinValue as the last date, which this store does not keep.
        ''' </summary>
        Public Function GetIPConsultation(ByVal ipNo As String, ByVal ptNo As String, ByVal doCode As String, ByVal admitDate As Date, ByVal cvSlno As String, ByVal trSlno As String, ByVal toDate As Date) As IPConsultDto
            Dim dt As DataTable = GetTable("SELECT opn_key, admit_date, do_code, ip_no, pt_no, us_code, cv_slno, tr_slno FROM ip_consultation WHERE ip_no = $1 AND pt_no = $2 AND do_code = $3 AND admit_date = $4 AND cv_slno = $5 AND tr_slno = $6 ORDER BY opn_key LIMIT 1", ipNo, ptNo, doCode, admitDate, cvSlno, trSlno)
            If dt.Rows.Count = 0 Then Return Nothing
            Dim row As DataRow = dt.Rows(0)
            Return New IPConsultDto With {.OpnKey = row("opn_key"), .VisitDate = row("admit_date"), .DoctorCode = row("do_code"), .VisitSlNo = row("ip_no"),
                                          .PatientNo = row("pt_no"), .UserCode = Convert.ToString(row("us_code")), .CVSlno = row("cv_slno"), .TRSlno = row("tr_slno")}
        End Function
    End Class
End Namespace
