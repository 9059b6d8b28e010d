Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web
Imports Npgsql

''' <summary>
''' A browser for the tests: it keeps the session cookie, follows redirects and posts a form back
''' with the fields that a browser would send.
''' </summary>
Public Class Browser
    Public Const Root As String = "http://127.0.0.1:8080"
    Public Const PagePath As String = "/EMR/EyeExamWithRights.aspx"
    Private ReadOnly cookies As New CookieContainer
    Public Property Url As String
    Public Property Html As String

    Public Function SignIn(ByVal userCode As String) As Browser
        Open("/Login.aspx?HoCode=H1&UserCode=" & userCode & "&UserName=Tester")
        Return Me
    End Function

    Public Function Open(ByVal path As String) As String
        Return Send(WebRequest.Create(Root & path))
    End Function

    ''' <summary>
    ''' Posts the current page back with its fields, changed as given.
    ''' </summary>
    Public Function PostBack(ByVal changes As Dictionary(Of String, String)) As String
        Dim fields As Dictionary(Of String, String) = Form()
        For Each change In changes
            fields(change.Key) = change.Value
        Next
        Dim body As String = String.Join("&", fields.Select(Function(f) HttpUtility.UrlEncode(f.Key) & "=" & HttpUtility.UrlEncode(f.Value)))
        Dim request As HttpWebRequest = WebRequest.Create(Url)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(body)
        request.GetRequestStream().Write(bytes, 0, bytes.Length)
        Return Send(request)
    End Function

    Private Function Send(ByVal request As HttpWebRequest) As String
        request.CookieContainer = cookies
        Using response As HttpWebResponse = request.GetResponse()
            Url = response.ResponseUri.ToString()
            Html = New StreamReader(response.GetResponseStream()).ReadToEnd()
        End Using
        Return Html
    End Function

    ''' <summary>
    ''' The form's fields as a browser sends them: inputs but buttons, each select's selected
    ''' option (else its first), each text area's text.
    ''' </summary>
    Public Function Form() As Dictionary(Of String, String)
        Dim fields As New Dictionary(Of String, String)
        For Each input As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim type As String = Attribute(input.Value, "type")
            If Attribute(input.Value, "name") <> "" AndAlso type <> "submit" AndAlso type <> "button" Then fields(Attribute(input.Value, "name")) = Attribute(input.Value, "value")
        Next
        For Each list As Match In Regex.Matches(Html, "<select\b[^>]*name=""([^""]*)""[^>]*>(.*?)</select>", RegexOptions.Singleline)
            Dim options As MatchCollection = Regex.Matches(list.Groups(2).Value, "<option\b[^>]*>")
            Dim chosen = options.Cast(Of Match)().FirstOrDefault(Function(o) o.Value.Contains("selected="))
            If chosen Is Nothing AndAlso options.Count > 0 Then chosen = options(0)
            If chosen IsNot Nothing Then fields(list.Groups(1).Value) = Attribute(chosen.Value, "value")
        Next
        For Each area As Match In Regex.Matches(Html, "<textarea\b[^>]*name=""([^""]*)""[^>]*>(.*?)</textarea>", RegexOptions.Singleline)
            fields(area.Groups(1).Value) = HttpUtility.HtmlDecode(area.Groups(2).Value).TrimStart(ControlChars.Cr, ControlChars.Lf)
        Next
        Return fields
    End Function

    Public Function Field(ByVal name As String) As String
        Dim value As String = Nothing
        Form().TryGetValue(name, value)
        Return value
    End Function

    ''' <summary>
    ''' The texts of a select's options, in order.
    ''' </summary>
    Public Function Options(ByVal name As String) As String()
        Dim list As Match = Regex.Match(Html, "<select\b[^>]*name=""" & name & """[^>]*>(.*?)</select>", RegexOptions.Singleline)
        Return Regex.Matches(list.Groups(1).Value, "<option\b[^>]*>([^<]*)</option>").Cast(Of Match)().Select(Function(m) HttpUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function

    Private Shared Function Attribute(ByVal tag As String, ByVal name As String) As String
        Dim found As Match = Regex.Match(tag, "\s" & name & "=""([^""]*)""")
        Return If(found.Success, HttpUtility.HtmlDecode(found.Groups(1).Value), "")
    End Function
End Class

''' <summary>
''' The site's database, for the rows the tests make and read.
''' </summary>
Public Module Db
    Public Const ConnectionString As String = "Host=127.0.0.1;Port=5432;Database=eyeexam;Username=eyeexam;Password=eyeexam"

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New NpgsqlConnection(ConnectionString)
            connection.Open()
            Dim command As New NpgsqlCommand(sql, connection)
            For Each value In values
                command.Parameters.Add(New NpgsqlParameter() With {.Value = value})
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Function NewCode(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ''' <summary>
    ''' Gives the user the named rights of a menu set.
    ''' </summary>
    Public Sub Grant(ByVal userCode As String, ByVal menuSet As String, ByVal ParamArray rights() As String)
        For Each right As String In rights
            Scalar("INSERT INTO user_menu_rights (ho_code, us_code, menu_set, cmenu_uniqueid) VALUES ('H1', $1, $2, $3)", userCode, menuSet, right)
        Next
    End Sub

    ''' <summary>
    ''' A browser signed in as a new user who has the named rights of the "WE" menu set.
    ''' </summary>
    Public Function SignedIn(ByVal ParamArray rights() As String) As Browser
        Dim user As String = NewCode("U")
        Grant(user, "WE", rights)
        Return New Browser().SignIn(user)
    End Function

    ''' <summary>
    ''' The page's address for an outpatient visit of doctor D1 on 01/12/2026.
    ''' </summary>
    Public Function OpPath(ByVal ptNo As String, ByVal visitNo As String) As String
        Return Browser.PagePath & "?OPIP=OP&VisitNo=" & visitNo & "&pt_no=" & Uri.EscapeDataString(ptNo) & "&DoCode=D1&VisitDate=01/12/2026"
    End Function

    Public ReadOnly AllRights As String() = {"EYEEXAMALLFIELDS", "EYEEXAMARMIOPNCT", "EYEEXAMDIALATED", "EYEEXAMOTHERPROC", "EYEEXAMPHYEXAM"}

    Public ReadOnly LogFile As String = Path.Combine(Path.GetDirectoryName(GetType(Db).Assembly.Location), "..", "..", "src", "App_Data", "ErrorLog.txt")
End Module
