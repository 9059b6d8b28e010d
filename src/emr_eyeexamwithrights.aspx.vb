Imports System.Web.UI
Imports System.Web.Script.Serialization
Imports System.Data.SqlClient
Imports DatamateFx40.Mediware.CAS.Domain

Partial Class EMR_EyeExamWithRights
    Inherits System.Web.UI.Page

End Class
