' Decides whether an email address's domain can receive mail: it first checks the domains loaded
' from a list file beside the executable, and otherwise asks Chilkat's MailMan for an MX lookup,
' caching each success.
Imports Chilkat

Public Class VerifyMX
    Dim knownmxresult As StringArray = New StringArray()
    Dim knowndomain As StringArray = New StringArray()
    Dim glob As [Global] = New [Global]()

    Public Sub New()
        glob.UnlockBundle("YOUR-CHILKAT-UNLOCK-CODE")
        knowndomain.LoadFromFile(System.IO.Path.Combine(Application.StartupPath, "domainlist.txt"))
        knownmxresult.LoadFromFile(System.IO.Path.Combine(Application.StartupPath, "mxnamelist.txt"))
    End Sub

    Public Function HasValidMX(ByVal emailtocheck As String) As Boolean
        Dim success As Boolean

        Dim emailarr As String()
        ' For "a@b@c" the domain is "b", and text with no "@" returns False.
        emailarr = emailtocheck.Split("@"c)
        If emailarr.Length < 2 Then
            Return False
        End If
        Dim domaintocheck As String

        domaintocheck = emailarr(1)
        If knowndomain.Contains(domaintocheck) = True Then
            Return True
        End If
        Dim domain As String
        Dim mailObj As MailMan = New MailMan()

        domain = mailObj.MxLookup(domaintocheck)
        success = mailObj.LastMethodSuccess

        If success = False Then
            Return False
        End If
        ' The domain is cached only in memory, and the two lists grow in step, one MX result per
        ' domain.
        knowndomain.Append(domaintocheck)
        knownmxresult.Append(domain)
        Return True

    End Function

End Class
