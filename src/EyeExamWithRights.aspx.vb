' Declares a partial web page class whose helper field is created with each page instance.
Imports DatamateFx40.Mediware.CAS.Domain

Partial Public Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page

    Dim objGenFun As New GenFunction

    Public Sub New()
    End Sub
End Class
