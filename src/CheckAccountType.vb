''' <summary>
''' Maps a mail server port to an account type: 143 and 993 give "IMAP", and every other port,
''' including 110 and 995, gives "POP".
''' </summary>
Public Class CheckAccountType
    Public Function returnacctype(ByVal port As Integer) As String
        Dim accounttype As String = "POP"


        Select Case port
            Case 110
                accounttype = "POP"
            Case 143
                accounttype = "IMAP"
            Case 993
                accounttype = "IMAP"
            Case 995
                accounttype = "POP"
            Case Else
                accounttype = "POP"
        End Select


        Return accounttype

    End Function
End Class
