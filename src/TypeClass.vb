''' <summary>
''' Holds a nested structure of six ArrayList fields describing email messages.
''' </summary>
Public Class TypeClass
    Structure emaildata
        Public emailid, emailname, subject, emailaccount, mailboxname, emaildatetime As ArrayList
    End Structure
End Class
