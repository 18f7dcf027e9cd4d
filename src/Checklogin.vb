''' <summary>
''' Tests mail credentials and lists IMAP folders with Chilkat components; each call opens its own
''' connection and closes it before returning. PerformLogin connects and authenticates, reporting
''' failure through errordetails and the connectfailed or loginfailed flag. Both folder methods log
''' in over IMAP, list every mailbox and return the names as one comma-joined string, or an error
''' message in that same string. The flags only ever move away from their defaults, so an instance
''' keeps earlier results across calls.
''' </summary>
Public Class CheckLogin
    ''' <summary>
    ''' Set True only at the end of a successful folder listing; nothing resets it, so after one
    ''' success it stays True on this instance even if a later call fails.
    ''' </summary>
    Public lastjobsucceded As Boolean = False
    Public Property errordetails As String = ""
    Public Property connectfailed As Boolean = False
    Public Property loginfailed As Boolean = False
    Public Function PerformLogin(ByVal server As String, ByVal port As Integer, ByVal username As String, ByVal pass As String, ByVal enablessl As Boolean, ByVal enabletls As Boolean) As Boolean
        Dim success As Boolean
        ' Ports 143 and 993 go through IMAP and any other port through POP3, the same split
        ' CheckAccountType makes; enablessl selects implicit TLS and enabletls an upgrade after
        ' connecting.
        If port = 143 Or port = 993 Then
            Dim imap As New Chilkat.Imap
            success = imap.UnlockComponent("YOUR-CHILKAT-UNLOCK-CODE")
            imap.Port = port
            imap.Ssl = enablessl
            imap.StartTls = enabletls
            success = imap.Connect(server)
            If (success <> True) Then
                errordetails = ("Connection failed." & vbCrLf & imap.LastErrorText)
                connectfailed = True
                Return False
            Else
                ' For this one host an IMAP ID command is sent between connect and login, and its
                ' reply is only checked for being empty.
                If server = "imap.mail.yahoo.com" Then
                    Dim idresponse As String
                    idresponse = imap.SendRawCommand("ID (" & ControlChars.Quote & "GUID" & ControlChars.Quote & " " & ControlChars.Quote & "1" & ControlChars.Quote & ")")
                    ' A string compared with Nothing in VB equals it when empty, so a missing
                    ' reply and an empty one are both reported as connect failures.
                    If idresponse = Nothing Then
                        errordetails = ("Raw response failed." & vbCrLf & imap.LastErrorText)
                        connectfailed = True
                        imap.Disconnect()
                        Return False
                    End If
                End If
            End If
            success = imap.Login(username, pass)
            If (success <> True) Then
                errordetails = ("Login failed." & vbCrLf & imap.LastErrorText)
                loginfailed = True
                imap.Disconnect()
                Return False
            Else
                imap.Disconnect()
                Return True
            End If
        Else
            Dim MailMan As New Chilkat.MailMan
            success = MailMan.UnlockComponent("YOUR-CHILKAT-UNLOCK-CODE")
            MailMan.MailPort = port
            MailMan.MailHost = server
            MailMan.PopUsername = username
            MailMan.PopPassword = pass
            MailMan.PopSsl = enablessl
            MailMan.Pop3Stls = enabletls

            ' Connecting and authenticating are separate POP3 steps, which lets connectfailed and
            ' loginfailed say which stage failed; only a session that connected is ended.
            success = MailMan.Pop3Connect()
            If (success <> True) Then
                errordetails = ("Connection failed." & vbCrLf & MailMan.LastErrorText)
                connectfailed = True
                Return False
            Else
                success = MailMan.Pop3Authenticate()
                If (success <> True) Then
                    errordetails = ("Login failed." & vbCrLf & MailMan.LastErrorText)
                    loginfailed = True
                    MailMan.Pop3EndSession()
                    Return False
                Else
                    MailMan.Pop3EndSession()
                    Return True
                End If

            End If
        End If
    End Function

    ''' <summary>
    ''' Errors come back in the same string as the folder list, as fixed messages without
    ''' LastErrorText, so callers need lastjobsucceded or the text itself to tell them apart.
    ''' </summary>
    Public Function GetFolderList(ByVal server As String, ByVal port As Integer, ByVal username As String, ByVal pass As String, ByVal enablessl As Boolean, ByVal enabletls As Boolean) As String
        Dim imap As New Chilkat.Imap
        Dim success As Boolean = imap.UnlockComponent("YOUR-CHILKAT-UNLOCK-CODE")

        Dim foldernames As String = ""

        imap.Ssl = enablessl
        imap.StartTls = enabletls

        imap.Port = port

        success = imap.Connect(server)
        If (success <> True) Then
            Return "Connect failed. Contact with support team to get correct POP/IMAP settings."
        End If

        'sets username and pass
        success = imap.Login(username, pass)
        If (success <> True) Then
            imap.Disconnect()
            Return "Login failed. Check your password and try again."
        End If

        Dim folderName As String = ""
        Dim wildcard As String = "*"

        Dim mailboxes As Chilkat.Mailboxes
        ' An empty reference with the wildcard * matches every mailbox at every hierarchy level.
        mailboxes = imap.ListMailboxes(folderName, wildcard)
        If (imap.LastMethodSuccess <> True) Then
            imap.Disconnect()
            Return "Mailbox listing failed"
        End If

        'just gets a list of folders.
        Dim i As Integer

        ' Names are joined with commas: INBOX and Sent give "INBOX,Sent", and no mailboxes give an
        ' empty string while the call still counts as a success.
        For i = 0 To mailboxes.Count - 1
            If foldernames = "" Then
                foldernames = mailboxes.GetName(i)
            Else
                foldernames = foldernames & "," & mailboxes.GetName(i)
            End If
            
        Next i

        'disconnects imap

        success = imap.Disconnect()
        lastjobsucceded = True
        Return foldernames

    End Function

    Public Function GetFolderListOAuth(ByVal server As String, ByVal username As String, ByVal pass As String) As String
        Dim errortext As String

        Dim imap As New Chilkat.Imap
        Dim success As Boolean = imap.UnlockComponent("YOUR-CHILKAT-UNLOCK-CODE")

        Dim foldernames As String = ""

        imap.Ssl = True

        imap.Port = 993

        ' Implicit TLS on port 993 is fixed; XOAUTH2 is set after connecting but before Login, so
        ' pass is used as an OAuth2 access token.
        success = imap.Connect(server)
        If (success <> True) Then
            Return "Imap Connect Failed" & vbCrLf & imap.LastErrorText
        End If

        'set the auth method
        imap.AuthMethod = "XOAUTH2"

        'sets username and pass
        success = imap.Login(username, pass)
        If (success <> True) Then
            ' Unlike GetFolderList, each failure here appends LastErrorText to the returned
            ' message.
            errortext = "Login Failed" & vbCrLf & imap.LastErrorText
            imap.Disconnect()
            Return errortext
        End If

        Dim folderName As String = ""
        Dim wildcard As String = "*"

        Dim mailboxes As Chilkat.Mailboxes
        mailboxes = imap.ListMailboxes(folderName, wildcard)
        If (imap.LastMethodSuccess <> True) Then
            errortext = "Mailbox listing failed" & vbCrLf & imap.LastErrorText
            imap.Disconnect()
            Return errortext
        End If

        'just gets a list of folders.
        Dim i As Integer

        For i = 0 To mailboxes.Count - 1
            If foldernames = "" Then
                foldernames = mailboxes.GetName(i)
            Else
                foldernames = foldernames & "," & mailboxes.GetName(i)
            End If

        Next i

        'disconnects imap

        success = imap.Disconnect()
        lastjobsucceded = True
        Return foldernames

    End Function
End Class
