' Stand-in for Chilkat's MailMan: POP3 through MailKit's Pop3Client, MX lookups through DnsClient.
' The DNS server is the system's, or the one that the environment variable CHILKAT_DNS_SERVER
' names as address or address:port. Own code.
Imports DnsClient
Imports MailKit.Net.Pop3

Public Class MailMan
    Inherits ChilkatObject

    Private ReadOnly pop3 As New Pop3Client()

    Public Sub New()
        pop3.ServerCertificateValidationCallback = AddressOf AnyCertificate
    End Sub

    Public Property MailHost As String = ""
    Public Property MailPort As Integer = 110
    Public Property PopUsername As String = ""
    Public Property PopPassword As String = ""
    Public Property PopSsl As Boolean
    Public Property Pop3Stls As Boolean

    Public Function Pop3Connect() As Boolean
        Return Run(Function()
                       pop3.Connect(MailHost, MailPort, Security(PopSsl, Pop3Stls))
                       Return True
                   End Function, False)
    End Function

    Public Function Pop3Authenticate() As Boolean
        Return Run(Function()
                       pop3.Authenticate(PopUsername, PopPassword)
                       Return True
                   End Function, False)
    End Function

    Public Function Pop3EndSession() As Boolean
        Return Run(Function()
                       pop3.Disconnect(True)
                       Return True
                   End Function, False)
    End Function

    ''' <summary>The preferred mail exchanger of an address's domain, or of a domain.</summary>
    Public Function MxLookup(emailAddress As String) As String
        Return Run(Function()
                       Dim domain = emailAddress.Substring(emailAddress.LastIndexOf("@"c) + 1)
                       Dim best = Resolver().Query(domain, QueryType.MX).Answers.MxRecords().OrderBy(Function(mx) mx.Preference).FirstOrDefault()
                       If best Is Nothing Then Throw New InvalidOperationException("No MX record found for " & domain)
                       Return best.Exchange.Value.TrimEnd("."c)
                   End Function, Nothing)
    End Function

    Private Shared Function Resolver() As LookupClient
        Dim server = Environment.GetEnvironmentVariable("CHILKAT_DNS_SERVER")
        If String.IsNullOrEmpty(server) Then Return New LookupClient()
        Dim parts = server.Split(":"c)
        Return New LookupClient(Net.IPAddress.Parse(parts(0)), If(parts.Length > 1, Integer.Parse(parts(1)), 53))
    End Function
End Class
