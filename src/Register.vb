Imports DevExpress.XtraEditors
Public Class Register
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        Me.Close()
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As System.Object, e As System.EventArgs) Handles HyperlinkLabelControl1.Click
        Process.Start("https://vendor.example/purchase/")
    End Sub

    ''' <summary>
    ''' Switches the form between licensed and unlicensed modes using CheckLicense.Checklicense.
    ''' When licensed, it shows the stored lickey and the unregister button (SimpleButton1) and
    ''' hides key entry and the register button (SimpleButton2). When unlicensed, it does the
    ''' reverse.
    ''' </summary>
    Private Sub Register_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim currpr As New My.Settings
        If CheckLicense.Checklicense = True Then
            Label1.Visible = False
            LabelControl2.Text = "Thank you. You are using Full Version."
            LabelControl4.Visible = True
            LabelControl4.Text = "Your License Key:" + currpr.lickey + "<br>Unregister this key to use it in a different system."
            LabelControl3.Visible = False
            TextEdit1.Visible = False
            SimpleButton3.Text = "Close"
            SimpleButton2.Visible = False
            HyperlinkLabelControl1.Visible = False
            SimpleButton1.Visible = True
        Else
            TextEdit1.Visible = True
            Label1.Visible = True
            SimpleButton2.Visible = True
            SimpleButton1.Visible = False
            LabelControl4.Visible = False
        End If


    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Process.Start("https://vendor.example/unregister")
    End Sub

    ''' <summary>
    ''' There are two paths to the full version. An exact match with the fixed literal key skips the
    ''' machine check and stores mainllkey as "SpecialLicense". Any other key must pass the length
    ''' test and the CheckLicense.returnlicensekey check. On both successful paths, FullVersion is
    ''' saved encrypted with EncryptionClass.Encrypt before the form closes.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Dim currpr As New My.Settings
        If TextEdit1.Text = "fblk4eao" Then
            currpr.FullVersion = EncryptionClass.Encrypt("True", "eamultimate")
            currpr.lickey = TextEdit1.Text
            currpr.mainllkey = "SpecialLicense"
            currpr.Save()
            XtraMessageBox.Show("Successfully converted into the full version.", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
            XtraMessageBox.Show("Your license key is now bound to this system. You can unregister from this system to use the license key to a different system.", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
            Me.Close()
        Else
            ' The mask "____-____-____-_____" is 4+1+4+1+4+1+5 = 20 characters, so a complete
            ' entry including dashes passes this test.
            If TextEdit1.Text.Length <> 20 Then
                MsgBox("The license key you entered is invalid. Please check again.")
            Else
                LabelControl3.Visible = True
                ' The machine id and the entered key are saved before verification, so they stay
                ' stored whether or not returnlicensekey accepts them.
                currpr.mainllkey = getcomputerkey()
                currpr.lickey = TextEdit1.Text
                currpr.Save()
                ' The check receives the entered key together with this machine's id, so its
                ' result depends on the hardware that getcomputerkey reads.
                If CheckLicense.returnlicensekey(TextEdit1.Text, currpr.mainllkey) = True Then
                    currpr.FullVersion = EncryptionClass.Encrypt("True", "eamultimate")
                    currpr.Save()
                    XtraMessageBox.Show("Successfully converted into the full version.", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                    XtraMessageBox.Show("Your license key is now bound to this system. You can unregister from this system to use the license key to a different system.", "Confirmation", Windows.Forms.MessageBoxButtons.OK)
                    Me.Close()
                Else
                    MsgBox("The license key you entered is invalid. Please check again.")
                End If

            End If
        End If


    End Sub
    ''' <summary>
    ''' Builds a hardware id by concatenating the first processor's ProcessorId, the literal "bios"
    ''' if any Win32_BIOS instance exists (no BIOS property is read), the first baseboard's Product,
    ''' and the MAC address from getMacAddress. All colons are then removed. For example, a MAC of
    ''' "00:1A:2B:3C:4D:5E" contributes "001A2B3C4D5E".
    ''' </summary>
    Public Function getcomputerkey() As String
        Dim cpuInfo As String = ""
        Dim diskInfo As String = ""
        Dim mbInfo As String = ""
        Dim id As String
        Dim moc As Management.ManagementObjectCollection
        Dim mc As Management.ManagementObjectSearcher
        Dim mo As Management.ManagementObject = New Management.ManagementObject()
        mc = New Management.ManagementObjectSearcher("Select *from Win32_Processor")
        moc = mc.Get()
        For Each mo In moc
            ' The String.Empty guard keeps only the first instance. A null ProcessorId value would
            ' throw at ToString.
            If cpuInfo = String.Empty Then cpuInfo = mo.Properties("ProcessorId").Value.ToString
        Next
        mc = New Management.ManagementObjectSearcher("Select *from Win32_BIOS")
        moc = mc.Get()
        For Each mo In moc
            If diskInfo = String.Empty Then diskInfo = "bios"
        Next
        mc = New Management.ManagementObjectSearcher("Select *from Win32_BaseBoard")
        moc = mc.Get()
        For Each mo In moc
            If mbInfo = String.Empty Then mbInfo = mo.Properties("Product").Value.ToString
        Next
        id = cpuInfo + diskInfo + mbInfo + getMacAddress()
        id = id.Replace(":", "")
        Return id
    End Function
    ''' <summary>
    ''' Returns the MacAddress of the first adapter whose IPEnabled is true, or an empty string if
    ''' there is none. Because VB's And does not short-circuit, CBool(IPEnabled) is evaluated for
    ''' every adapter, even after a match is found.
    ''' </summary>
    Public Function getMacAddress() As String
        Dim str As String = String.Empty
        Dim mc As Management.ManagementClass = New Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As Management.ManagementObjectCollection = mc.GetInstances()
        For Each mo As Management.ManagementObject In moc
            If str = String.Empty And CBool(mo.Properties("IPEnabled").Value) Then
                str = mo.Properties("MacAddress").Value.ToString()
            End If
        Next
        Return str
    End Function

    ''' <summary>
    ''' When the mask is still entirely blank, this puts the caret at the start so typing fills the
    ''' key from its first position instead of wherever the click landed.
    ''' </summary>
    Private Sub MoveCursor(editor As TextEdit)
        If editor.Text = "____-____-____-_____" Then
            editor.SelectionStart = 0
            editor.SelectionLength = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs after the click has placed the caret, so MoveCursor can override that position.
    ''' </summary>
    Private Sub TextEdit1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TextEdit1.MouseUp
        MoveCursor(TryCast(sender, TextEdit))

    End Sub


End Class
