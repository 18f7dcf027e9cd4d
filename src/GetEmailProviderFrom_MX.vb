Public Class GetEmailProviderFrom_MX
    ''' <summary>
    ''' The provider's domain of an address: the last two labels of the preferred MX host of the
    ''' address's domain, in lower case (mx1.mailhost.test gives mailhost.test). "others" when no MX
    ''' record is found.
    ''' </summary>
    Public Function returnproviderdomain(ByVal emailaddress As String) As String
        Dim mailObj As New Chilkat.MailMan
        Dim mxhost As String = mailObj.MxLookup(emailaddress)
        If mailObj.LastMethodSuccess = False Then
            Return "others"
        End If
        Dim labels() As String = LCase(mxhost).Split("."c)
        Return String.Join(".", labels, Math.Max(labels.Length - 2, 0), Math.Min(labels.Length, 2))
    End Function
End Class
