' Stand-in for the hospital's sign-in, which is not part of this code. It checks no password and
' keeps no user list: it puts the hospital code, user code and user name that it is given into
' the session and goes back to the address asked for.
Imports System.Web
Imports System.Web.SessionState

Public Class SignInHandler
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim request As HttpRequest = context.Request
        Dim returnUrl As String = request("ReturnUrl")
        If String.IsNullOrEmpty(request("UserCode")) Then
            context.Response.ContentType = "text/html"
            context.Response.Write("<!DOCTYPE html><html><body><form method='get'>" &
                "Hospital code <input name='HoCode' /> User code <input name='UserCode' /> User name <input name='UserName' />" &
                "<input type='hidden' name='ReturnUrl' value='" & HttpUtility.HtmlAttributeEncode(returnUrl) & "' />" &
                "<input type='submit' value='Sign in' /></form></body></html>")
            Return
        End If
        context.Session("HoCode") = request("HoCode")
        context.Session("UserCode") = request("UserCode")
        context.Session("UserName") = request("UserName")
        If String.IsNullOrEmpty(returnUrl) Then
            context.Response.Write("Signed in as " & HttpUtility.HtmlEncode(request("UserCode")))
        Else
            context.Response.Redirect(returnUrl)
        End If
    End Sub
End Class
