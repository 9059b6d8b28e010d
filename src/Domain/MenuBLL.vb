Imports System.Data

Namespace Cylaza.Mediware.CAS.Domain

    Public Class MenuBLL

        ''' <summary>
        ''' The user's rights in a menu set, a row each, with CMENU_UNIQUEID. The callers pass "S"
        ''' and "" for the menu type and parent, which this store does not keep.
        ''' </summary>
        Public Function GetUserMenuData(ByVal hoCode As String, ByVal userCode As String, ByVal userName As String, ByVal menuSet As String, ByVal menuType As String, ByVal parentMenu As String) As DataTable
            Return GetTable("SELECT cmenu_uniqueid AS ""CMENU_UNIQUEID"" FROM user_menu_rights WHERE ho_code = $1 AND us_code = $2 AND menu_set = $3", hoCode, userCode, menuSet)
        End Function
    End Class
End Namespace
