' Stand-in for Chilkat's Imap and Mailboxes: IMAP through MailKit's ImapClient. Own code.
Imports MailKit.Net.Imap
Imports MailKit.Security

Public Class Imap
    Inherits ChilkatObject

    Private ReadOnly client As New ImapClient()

    Public Sub New()
        client.ServerCertificateValidationCallback = AddressOf AnyCertificate
    End Sub

    Public Property Port As Integer = 143
    Public Property Ssl As Boolean
    Public Property StartTls As Boolean
    ''' <summary>"XOAUTH2" logs in with the password as the access token.</summary>
    Public Property AuthMethod As String = ""

    Public Function Connect(hostname As String) As Boolean
        Return Run(Function()
                       client.Connect(hostname, Port, Security(Ssl, StartTls))
                       Return True
                   End Function, False)
    End Function

    Public Function Login(userName As String, password As String) As Boolean
        Return Run(Function()
                       If String.Equals(AuthMethod, "XOAUTH2", StringComparison.OrdinalIgnoreCase) Then
                           client.Authenticate(New SaslMechanismOAuth2(userName, password))
                       Else
                           client.Authenticate(userName, password)
                       End If
                       Return True
                   End Function, False)
    End Function

    ''' <summary>The folders of the personal namespace; the callers ask for all of them ("" and "*").</summary>
    Public Function ListMailboxes(reference As String, wildcardedMailbox As String) As Mailboxes
        Return Run(Function() New Mailboxes(client.GetFolders(client.PersonalNamespaces(0)).Select(Function(folder) folder.FullName).ToList()), Nothing)
    End Function

    Public Function Disconnect() As Boolean
        Return Run(Function()
                       client.Disconnect(True)
                       Return True
                   End Function, False)
    End Function

    ''' <summary>Sends IMAP's ID command, the one raw command the callers send, and returns the server's reply.</summary>
    Public Function SendRawCommand(cmd As String) As String
        Return Run(Function()
                       If Not cmd.StartsWith("ID ", StringComparison.OrdinalIgnoreCase) Then Throw New NotSupportedException("Only the ID command is sent raw.")
                       Dim values = Text.RegularExpressions.Regex.Matches(cmd, """([^""]*)""").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value).ToList()
                       Dim ours As New ImapImplementation()
                       For i = 0 To values.Count - 2 Step 2
                           ours.Properties(values(i)) = values(i + 1)
                       Next
                       Dim theirs = client.Identify(ours)
                       If theirs Is Nothing Then Return "* ID NIL" & vbCrLf
                       Return "* ID (" & String.Join(" ", theirs.Properties.Select(Function(p) """" & p.Key & """ """ & p.Value & """")) & ")" & vbCrLf
                   End Function, Nothing)
    End Function
End Class

Public Class Mailboxes
    Private ReadOnly names As List(Of String)

    Public Sub New(names As List(Of String))
        Me.names = names
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return names.Count
        End Get
    End Property

    Public Function GetName(index As Integer) As String
        Return names(index)
    End Function
End Class
