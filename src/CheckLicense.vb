''' <summary>
''' Checks the product license in two ways. Checklicense decrypts a stored setting and reads it as a
''' Boolean. The other two functions send the license key and computer key as query parameters in an
''' HTTPS GET and accept the key only when the reply is exactly "OK". The two online checks differ
''' only in how a failed request is reported.
''' </summary>
Module CheckLicense
    ''' <summary>
    ''' Starts True, and checklicensevalidity sets it False when the request itself fails; nothing
    ''' here sets it back, so a caller can tell a network failure from a rejected key.
    ''' </summary>
    Public httpsuccess As Boolean = True

    'Check the app.config file for license class
    Public Function Checklicense() As Boolean
        Try
            Dim mysetting As New My.Settings

            ' The decrypted setting is converted to Boolean, and any exception from decrypting or
            ' converting lands in the Catch, where it counts as unregistered.
            Dim isregistered As Boolean = EncryptionClass.Decrypt(mysetting.FullVersion, "YOUR-DECRYPTION-KEY")
            Return isregistered
        Catch ex As Exception
            Return False
        End Try
    End Function

    'Function to check license key and and computer key online
    Public Function returnlicensekey(ByVal licensekey As String, ByVal uniquekey As String) As Boolean
        Try
            Dim customurl As String = "https://license.example/license/checking/YOUR-PRODUCT-ID/68" & "?key=" & licensekey & "&ip=" & "192.168.1.1" & "&computerkey=" & uniquekey
            Dim glob As New Chilkat.Global
            Dim success = glob.UnlockBundle("YOUR-CHILKAT-UNLOCK-CODE")
            Dim http As New Chilkat.Http
            Dim s As String
            s = http.QuickGetStr("https://license.example/license/checking/YOUR-PRODUCT-ID/68" & "?key=" & licensekey & "&ip=" & "192.168.1.1" & "&computerkey=" & uniquekey)
            ' A transport failure here shows the error text to the user and returns False;
            ' checklicensevalidity sets httpsuccess instead.
            If (http.LastMethodSuccess <> True) Then
                MsgBox(http.LastErrorText)
                Return False
            End If
            If s = "OK" Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    'Check licence valid or no
    Public Function checklicensevalidity(ByVal licensekey As String, ByVal uniquekey As String) As Boolean
        Try
            Dim glob As New Chilkat.Global
            Dim success = glob.UnlockBundle("YOUR-CHILKAT-UNLOCK-CODE")
            Dim http As New Chilkat.Http
            Dim s As String
            s = http.QuickGetStr("https://license.example/license/checking/YOUR-PRODUCT-ID/68" & "?key=" & licensekey & "&ip=" & "192.168.1.1" & "&computerkey=" & uniquekey)
            ' No early return, so a failed request falls through to the "OK" comparison, which a
            ' missing reply fails.
            If (http.LastMethodSuccess <> True) Then
                httpsuccess = False
            End If
            If s = "OK" Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function unregisterlicense(ByVal licensekey As String) As Boolean
    End Function
End Module
