Namespace Passwordstate

    ''' <summary>
    ''' Checks whether the signed-in user holds a role by counting SecurityAdminRoles rows that
    ''' match the session's UserID and the role. COUNT(*) always yields one row, so Rows(0) exists.
    ''' </summary>
    Public Class SecurityAdmin

        ''' <summary>True only where the signed-in user holds this security-admin role.</summary>
        Public Shared Function QueryIfSecurityAdminRole(ByVal Role As String) As Boolean
            Dim dt As DataTable = Database.Query("SELECT COUNT(*) AS Roles FROM SecurityAdminRoles WHERE UserID = @p0 AND Role = @p1",
                                                 HttpContext.Current.Session("UserID"), Role)
            Return dt.Rows(0)("Roles") > 0
        End Function

    End Class

End Namespace
