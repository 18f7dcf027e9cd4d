Imports System.Text.RegularExpressions

Public Class ValidateAccount
    ''' <summary>
    ''' An address is valid when it has one "@" with a name before it and a dotted domain after it.
    ''' </summary>
    Public Function IsValidEmailAddress(ByVal emailaddress As String) As Boolean
        Return Regex.IsMatch(emailaddress, "^[^@\s]+@[^@\s]+\.[^@\s.]+$")
    End Function
End Class
