' Stand-in for Chilkat: what every object of that library has, the outcome of its last call.
' Own code; the work is handed on to MailKit, DnsClient and .NET's WebClient.
Public MustInherit Class ChilkatObject
    Public Property LastMethodSuccess As Boolean
    Public Property LastErrorText As String = ""

    ''' <summary>Runs one call: sets LastMethodSuccess, and LastErrorText on failure, when onFailure is returned.</summary>
    Protected Function Run(Of T)(work As Func(Of T), onFailure As T) As T
        Try
            Dim result = work()
            LastMethodSuccess = True
            LastErrorText = ""
            Return result
        Catch ex As Exception
            LastMethodSuccess = False
            LastErrorText = ex.GetType().Name & ": " & ex.Message
            Return onFailure
        End Try
    End Function

    ''' <summary>The stand-in has no licensing of its own.</summary>
    Public Function UnlockComponent(unlockCode As String) As Boolean
        Return Run(Function() True, False)
    End Function

    ''' <summary>SSL on connect, else STARTTLS/STLS when asked for, else plain text.</summary>
    Protected Shared Function Security(ssl As Boolean, startTls As Boolean) As MailKit.Security.SecureSocketOptions
        If ssl Then Return MailKit.Security.SecureSocketOptions.SslOnConnect
        Return If(startTls, MailKit.Security.SecureSocketOptions.StartTls, MailKit.Security.SecureSocketOptions.None)
    End Function

    ''' <summary>Like the library it stands in for, server certificates are not verified.</summary>
    Protected Shared Function AnyCertificate(sender As Object, certificate As Security.Cryptography.X509Certificates.X509Certificate, chain As Security.Cryptography.X509Certificates.X509Chain, errors As Net.Security.SslPolicyErrors) As Boolean
        Return True
    End Function
End Class

Public Class [Global]
    Inherits ChilkatObject

    Public Function UnlockBundle(unlockCode As String) As Boolean
        Return Run(Function() True, False)
    End Function
End Class

Public Class Http
    Inherits ChilkatObject

    ''' <summary>A GET of the URL; its body, or Nothing on failure.</summary>
    Public Function QuickGetStr(url As String) As String
        Return Run(Function()
                       Using client As New Net.WebClient()
                           Return client.DownloadString(url)
                       End Using
                   End Function, Nothing)
    End Function
End Class

Public Class StringArray
    Inherits ChilkatObject

    Private ReadOnly strings As New List(Of String)

    ''' <summary>Appends the file's lines; a missing file loads nothing.</summary>
    Public Function LoadFromFile(path As String) As Boolean
        Return Run(Function()
                       strings.AddRange(IO.File.ReadAllLines(path))
                       Return True
                   End Function, False)
    End Function

    Public Function Contains(str As String) As Boolean
        Return Run(Function() strings.Contains(str), False)
    End Function

    Public Function Append(str As String) As Boolean
        Return Run(Function()
                       strings.Add(str)
                       Return True
                   End Function, False)
    End Function
End Class
