Imports System.Globalization
Imports System.IO
Imports System.Web
Imports System.Web.UI

''' <summary>
''' The page's shared helpers: the signed-in check, client scripts, dates and the site's log file.
''' </summary>
Public Class GenFunction

    ''' <summary>
    ''' Sends the browser to the sign-in page when no user is signed in, with the address to come
    ''' back to.
    ''' </summary>
    Public Sub CheckSession()
        Dim context As HttpContext = HttpContext.Current
        If Convert.ToString(context.Session("UserCode")) = "" Then
            context.Response.Redirect(VirtualPathUtility.ToAbsolute("~/Login.aspx") & "?ReturnUrl=" & HttpUtility.UrlEncode(context.Request.RawUrl))
        End If
    End Sub

    ''' <summary>
    ''' Registers the script to run once the page's elements exist. Each call has its own key, so
    ''' the scripts run in the order they were registered.
    ''' </summary>
    Public Sub RunScript(ByVal page As Page, ByVal script As String, ByVal addScriptTags As Boolean)
        ScriptManager.RegisterStartupScript(page, page.GetType(), Guid.NewGuid().ToString(), script, addScriptTags)
    End Sub

    Public Function ConvertToDate(ByVal text As String, ByRef result As DateTime, ByVal format As String) As Boolean
        Return DateTime.TryParseExact(text, format, CultureInfo.InvariantCulture, DateTimeStyles.None, result)
    End Function

    Public Function GetDateString(ByVal value As Object, ByVal format As String) As String
        Return Convert.ToDateTime(value).ToString(format, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Appends the message and the exception to App_Data/ErrorLog.txt.
    ''' </summary>
    Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal userCode As String, ByVal moduleName As String)
        Dim path As String = HttpContext.Current.Server.MapPath("~/App_Data/ErrorLog.txt")
        Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
        File.AppendAllText(path, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & vbCrLf & Convert.ToString(ex) & vbCrLf)
    End Sub
End Class
