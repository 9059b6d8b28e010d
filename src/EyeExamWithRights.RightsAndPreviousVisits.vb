' Works out which eye-exam sections the current user may use and renders the patient's previous
' visits as an HTML table. LoadSpecificRights reads the user's menu rows from MenuBLL and maps
' known menu unique IDs to integer codes 1 to 5. The EntryFrom request value chooses which menu
' group is read. loadPrevdata fetches visit dates for the patient, doctor and IP number given in
' the request and writes the table into divPrevData. Both methods log exceptions through
' objGenFun, and the load button's server click only calls LoadData.
Imports System.Data.SqlClient
Imports System.Web.Services
Imports Cylaza.Sysatro.CAS.Domain
Imports System.Web.HttpContext
Imports CylazaFx40.Sysatro.CAS.Domain
Imports CylazaFx40.Sysatro.CAS.Core
Imports System.Web.UI.WebControls.Expressions
Imports System.IO

Partial Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Codes are added in row order. A duplicate menu row adds a duplicate code, and unmatched IDs
    ''' add nothing. For example, rows EYEEXAMDIALATED then EYEEXAMPHYEXAM yield {3, 5}. On an
    ''' exception the function returns Nothing rather than an empty list, so callers must check for
    ''' Nothing.
    ''' </summary>
    Public Function LoadSpecificRights() As List(Of Integer)
        Dim objMenuBZ As New MenuBLL
        Dim dtbMenuNew As New DataTable
        Dim drw As DataRow
        LoadSpecificRights = New List(Of Integer)
        Try
            ' An EntryFrom of "CD" reads the "CR" menu group. Any other value, including a missing
            ' one, reads "WE".
            If Request("EntryFrom") = "CD" Then
                dtbMenuNew = objMenuBZ.GetUserMenuData(Session("HoCode"), Session("UserCode"), Session("UserName"), "CR", "S", "")
            Else
                dtbMenuNew = objMenuBZ.GetUserMenuData(Session("HoCode"), Session("UserCode"), Session("UserName"), "WE", "S", "")
            End If
            If dtbMenuNew.Rows.Count > 0 Then
                For Each drw In dtbMenuNew.Select()
                    ' A DBNull ID is turned into an empty string, so it matches no code instead of
                    ' breaking the comparison.
                    If IIf(IsDBNull(drw("CMENU_UNIQUEID")), "", drw("CMENU_UNIQUEID")) = "EYEEXAMALLFIELDS" Then
                        LoadSpecificRights.Add(1)
                    ElseIf IIf(IsDBNull(drw("CMENU_UNIQUEID")), "", drw("CMENU_UNIQUEID")) = "EYEEXAMARMIOPNCT" Then
                        LoadSpecificRights.Add(2)
                    ElseIf IIf(IsDBNull(drw("CMENU_UNIQUEID")), "", drw("CMENU_UNIQUEID")) = "EYEEXAMDIALATED" Then
                        LoadSpecificRights.Add(3)
                    ElseIf IIf(IsDBNull(drw("CMENU_UNIQUEID")), "", drw("CMENU_UNIQUEID")) = "EYEEXAMOTHERPROC" Then
                        LoadSpecificRights.Add(4)
                    ElseIf IIf(IsDBNull(drw("CMENU_UNIQUEID")), "", drw("CMENU_UNIQUEID")) = "EYEEXAMPHYEXAM" Then
                        LoadSpecificRights.Add(5)
                    End If
                Next
            End If
            Return LoadSpecificRights
        Catch ex As Exception
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            Return Nothing
        End Try
    End Function

    Sub loadPrevdata()
        Dim objSpectacleBLL As New SpectacleBLL
        Dim dtbVisitDates As DataTable = New DataTable
        Dim objSB = New System.Text.StringBuilder
        Try
            ' The patient, doctor and IP number all come straight from the request, so the page
            ' must be opened with pt_no, DoCode and IPno.
            dtbVisitDates = objSpectacleBLL.GetVisitDates(Request("pt_no"), Request("DoCode"), Request("IPno"))
            If dtbVisitDates.Rows.Count > 0 Then
                objSB.AppendLine("<table class='CommonTable' style='width:100%;'>")
                objSB.AppendLine("<tr>")
                objSB.AppendLine("<th>Sl#</th>")
                objSB.AppendLine("<th>Date</th>")
                objSB.AppendLine("<th>Doctor</th>")
                objSB.AppendLine("<th></th>")
                objSB.AppendLine("</tr>")
                ' Serial numbers start at 1 and follow the row order that GetVisitDates returns.
                Dim SlNo As Integer = 0
                For Each dRow As DataRow In dtbVisitDates.Rows
                    SlNo = SlNo + 1
                    objSB.AppendLine("<tr>")
                    objSB.AppendLine("<td>" & SlNo & "</td>")
                    objSB.AppendLine("<td>" & objGenFun.GetDateString(dRow("VisitDate"), "dd/MM/yyyy") & "</td>")

                    ' The doctor name and eye code are HTML-encoded before being placed in markup.
                    ' The date is formatted as dd/MM/yyyy by GetDateString.
                    objSB.AppendLine("<td>" & Server.HtmlEncode(Convert.ToString(dRow("DOC_NAME"))) & "</td>")

                    ' Client script finds edit buttons by the clsEditData class and reads the
                    ' visit's eye code from data-eyecode.
                    objSB.AppendLine("<td><img src='../img/edit.png' class='NewButton clsEditData' data-eyecode='" & Server.HtmlEncode(Convert.ToString(dRow("EYE_CODE"))) & "' /></td>")
                    objSB.AppendLine("</tr>")
                Next
                objSB.AppendLine("</table>")
                divPrevData.InnerHtml = objSB.ToString
            Else
                ' An empty result replaces any earlier table with plain text.
                divPrevData.InnerHtml = "Data Not Found"
                Exit Sub
            End If
        Catch ex As Exception
            ' On failure an error dialog is shown through RunScript, and divPrevData keeps
            ' whatever it held before.
            RunScript("ShowError('Error','Failed to Load Previous Visits.');")
            objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod.Name & " , Exception: " & ex.Message & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

    Protected Sub btnLoad_ServerClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoad.ServerClick
        LoadData()
    End Sub
End Class
