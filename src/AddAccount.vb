' Collects a mail account's address, password, server, port and SSL/TLS flags, and saves them to
' the Access account store opened through the OleDb connection string in settings. The settings
' lookup fills the server fields from a stored row for the address's domain, falling back to a
' provider domain found through MX records. The test and folder buttons pass the current field
' values to CheckLogin, and the toggle gates the folder list, whose checked items become the
' account's folder selection. Saving writes the encrypted password to Table1 and appends the same
' values as a node to Form1.TreeList2.
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraEditors

Public Class AddAccount
    ''' <summary>
    ''' Used only by the settings lookup, to check the address format before any query runs.
    ''' </summary>
    Dim validateacc As New ValidateAccount
    
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the account. A new address is inserted into Table1 and then shown in the tree. An
    ''' address that already has a Plain row is not inserted again, but it still gets a tree node.
    ''' The form closes once the connection is closed.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        ' validate required fields
        If DxValidationProvider1.Validate() Then
            ' An address without "@" has no domain to store, so it is refused as in Get Settings.
            If LookUpEdit1.Text.Contains("@") = False Then
                XtraMessageBox.Show("You must enter a valid account email.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                Return
            End If
            ' The password is kept only in encrypted form, and the same value goes to both the
            ' insert and the tree node.
            Dim encpassword As String = EncryptionClass.Encrypt(TextEdit2.Text, "ENCRYPTION_KEY_PLACEHOLDER")
            Dim selectedfolders As String
            ' Stays "All Folders" when the toggle is off or nothing is checked. If "Inbox" and
            ' "Sent" are checked, it becomes "Inbox,Sent".
            selectedfolders = "All Folders"
            If ToggleSwitch1.IsOn = True Then
                For Each remotefolder In CheckedListBoxControl1.CheckedItems
                    If selectedfolders = "All Folders" Then
                        selectedfolders = remotefolder.Value
                    Else
                        selectedfolders = selectedfolders & "," & remotefolder.Value
                    End If

                Next
            End If
            ' get database path from connectionstring in app.config
            Dim Accesspath = My.Settings.Default.AccountStoreConnectionString
            Dim oleConnection As OleDb.OleDbConnection
            ' create oleconnection object 
            oleConnection = New OleDb.OleDbConnection(Accesspath)
            ' open oleconnection object
            oleConnection.Open()
            ' There is no Catch here, so a failing query still closes the connection, but the
            ' exception escapes before Me.Close and the form stays open.
            Try
                ' avoid adding existing account again
                Dim q As String = "SELECT COUNT(AccName) as AccountNumber FROM Table1 WHERE AccName=? AND Custom2='Plain'"
                Dim cmd1 As OleDb.OleDbCommand = New OleDb.OleDbCommand(q, oleConnection)
                cmd1.Parameters.AddWithValue("@AccName", LookUpEdit1.Text)
                Dim countcheck As Integer = cmd1.ExecuteScalar()
                ' For an existing account, no row is written, but a node is still appended using
                ' the current form values.
                If countcheck > 0 Then
                    Dim newtreelist2child As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
                    Dim accounttypecheck As New CheckAccountType
                    ' The array order must follow TreeList2's columns: address, server, port,
                    ' password, SSL, TLS, two zero counters, the type derived from the port, the
                    ' folders and the kind.
                    Form1.TreeList2.AppendNode(New Object() {LookUpEdit1.Text, TextEdit3.Text, SpinEdit1.Value, encpassword, CheckEdit1.Checked, CheckEdit4.Checked, "0", "0", accounttypecheck.returnacctype(SpinEdit1.Value), selectedfolders, "Plain"}, newtreelist2child)
                Else
                    ' insert info into database
                    Dim SqlQuery As String = "INSERT INTO Table1 (AccName, AccPass, Popserver, Popport, EnableSSL, EnableTLS, Custom1, Custom2, Custom3) VALUES (?,?,?,'" & SpinEdit1.Value & "','" & CheckEdit1.Checked & "','" & CheckEdit4.Checked & "',?,'Plain',?)"
                    Dim command As New OleDb.OleDbCommand(SqlQuery, oleConnection)
                    command.Parameters.AddWithValue("@AccName", LookUpEdit1.Text)
                    command.Parameters.AddWithValue("@AccPass", encpassword)
                    command.Parameters.AddWithValue("@Popserver", TextEdit3.Text)
                    command.Parameters.AddWithValue("@Custom1", LookUpEdit1.Text.Split("@")(1))
                    command.Parameters.AddWithValue("@Custom3", selectedfolders)
                    Dim rowsAffected As Integer = command.ExecuteNonQuery()
                    ' If no row was written, only a message is shown, and the form still closes
                    ' afterwards.
                    If rowsAffected > 0 Then
                        ' add node in treelist2
                        Dim newtreelist2child As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
                        Dim accounttypecheck As New CheckAccountType
                        Form1.TreeList2.AppendNode(New Object() {LookUpEdit1.Text, TextEdit3.Text, SpinEdit1.Value, encpassword, CheckEdit1.Checked, CheckEdit4.Checked, "0", "0", accounttypecheck.returnacctype(SpinEdit1.Value), selectedfolders, "Plain"}, newtreelist2child)
                    Else
                        XtraMessageBox.Show("An error occured while entering the data into Account Store. Please contact support team to resolve the issue.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                    End If
                End If
            Finally
                oleConnection.Close()
            End Try
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Fills the server, port and SSL/TLS fields from the first stored Plain row whose Custom1
    ''' matches the address's domain, or the provider's domain if the first search finds nothing.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Dim oleConnection As OleDb.OleDbConnection = Nothing
        Try
            If validateacc.IsValidEmailAddress(LookUpEdit1.Text) = True Then
                Dim email As String = LookUpEdit1.Text
                Dim emailarray() As String = email.Split("@")
                Dim domain As String = LCase(emailarray(1))
                ' check for domain in datatable to get server,port,ssl settings
                Dim Accesspath = My.Settings.Default.AccountStoreConnectionString
                oleConnection = New OleDb.OleDbConnection(Accesspath)
                ' open oleconnection object
                oleConnection.Open()
                ' With TOP 1, any single matching row supplies the settings. The columns are read
                ' by index 0 to 3 below, so their order here matters.
                Dim sqlquery As String = "SELECT TOP 1 Popserver, Popport, EnableSSL, EnableTLS, Custom1 FROM Table1 WHERE Custom1=? AND Custom2='Plain'"
                Dim command As New OleDb.OleDbCommand(sqlquery, oleConnection)
                command.Parameters.AddWithValue("@Custom1", domain)
                Dim dr As OleDb.OleDbDataReader
                dr = command.ExecuteReader(CommandBehavior.Default)
                If dr.HasRows Then
                    dr.Read()
                    TextEdit3.Text = dr.Item(0).ToString()
                    SpinEdit1.Value = CInt(dr.Item(1))
                    CheckEdit1.Checked = dr.Item(2)
                    CheckEdit4.Checked = dr.Item(3)
                    XtraMessageBox.Show("Settings loaded.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                    TextEdit2.Focus()
                    dr.Close()
                Else
                    ' The first reader is closed before the connection is reused for the second
                    ' command.
                    dr.Close()
                    ' get provider's domain from domain using MX record
                    Dim providerlookup As New GetEmailProviderFrom_MX
                    ' Returns either a provider domain to search again or the literal "others"
                    ' when none applies.
                    domain = providerlookup.returnproviderdomain(LookUpEdit1.Text)
                    If domain = "others" Then
                        XtraMessageBox.Show("Settings for this domain is not available. Default settings will be loaded." & vbCrLf & "You can directly chat with us and get your email IMAP or POP settings.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                    Else
                        ' Same query with the provider domain. If it finds no row, the fields are
                        ' left as they were and no message is shown.
                        Dim sqlquery2 As String = "SELECT TOP 1 Popserver, Popport, EnableSSL, EnableTLS, Custom1 FROM Table1 WHERE Custom1=? AND Custom2='Plain'"
                        Dim command2 As New OleDb.OleDbCommand(sqlquery2, oleConnection)
                        command2.Parameters.AddWithValue("@Custom1", domain)
                        Dim dr2 As OleDb.OleDbDataReader
                        dr2 = command2.ExecuteReader(CommandBehavior.Default)
                        If dr2.HasRows Then
                            dr2.Read()
                            TextEdit3.Text = dr2.Item(0).ToString()
                            SpinEdit1.Value = CInt(dr2.Item(1))
                            CheckEdit1.Checked = dr2.Item(2)
                            CheckEdit4.Checked = dr2.Item(3)
                            XtraMessageBox.Show("Settings loaded.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                            TextEdit2.Focus()
                        End If
                        dr2.Close()
                    End If

                End If
            Else
                XtraMessageBox.Show("You must enter a valid account email.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            ' Any failure is shown as its raw message. Finally closes the connection only if it
            ' was created.
            MsgBox(ex.Message)
        Finally
            If oleConnection IsNot Nothing Then oleConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Resets the form each time it loads, so a reused form instance does not keep the previous
    ''' account's values.
    ''' </summary>
    Private Sub AddAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' to show data in lookupedit1
        Me.Table1TableAdapter1.Fill(Me.AccountStoreDataSet1.Table1)
        LookUpEdit1.Clear()
        TextEdit2.Clear()
        TextEdit3.Clear()
        CheckEdit1.Checked = False
        CheckEdit4.Checked = False
        SpinEdit1.Value = 0
        ToggleSwitch1.IsOn = False
        CheckedListBoxControl1.Items.Clear()
        ' The folder controls start disabled to match the toggle being reset to off. The Toggled
        ' handler re-enables them.
        SimpleButton5.Enabled = False
        CheckedListBoxControl1.Enabled = False
    End Sub

    ''' <summary>
    ''' Tries a login with the current field values while a wait form is shown. It reports success,
    ''' a connection failure or a login failure.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If DxValidationProvider1.Validate() Then
            SplashScreenManager1.ShowWaitForm()
            Dim loginchecker As New CheckLogin
            Dim loginresult As Boolean
            loginresult = loginchecker.PerformLogin(TextEdit3.Text, SpinEdit1.Value, LookUpEdit1.Text, TextEdit2.Text, CheckEdit1.Checked, CheckEdit4.Checked)
            SplashScreenManager1.CloseWaitForm()
            If loginresult = True Then
                XtraMessageBox.Show("Login successful.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
            Else
                ' Tells a failure to reach the server apart from a rejected password.
                If loginchecker.connectfailed = True Then
                    XtraMessageBox.Show("Connect failed. Contact with support team to get correct POP/IMAP settings.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                Else
                    XtraMessageBox.Show("Login failed. Check your password and try again.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Fetches the server's folders into the checklist so the user can pick which ones the account
    ''' uses.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If DxValidationProvider1.Validate() Then
            SplashScreenManager1.ShowWaitForm()
            Dim loginchecker As New CheckLogin
            Dim resultmsg As String
            ' Returns comma-joined folder names on success, or an error message otherwise.
            ' lastjobsucceded tells which.
            resultmsg = loginchecker.GetFolderList(TextEdit3.Text, SpinEdit1.Value, LookUpEdit1.Text, TextEdit2.Text, CheckEdit1.Checked, CheckEdit4.Checked)
            SplashScreenManager1.CloseWaitForm()
            ' clear folders list from checklistbox control
            CheckedListBoxControl1.Items.Clear()
            If loginchecker.lastjobsucceded = True Then
                ' For example, "INBOX,Sent,Drafts" becomes three list items.
                Dim folders() As String = resultmsg.Split(",")
                For Each foldername In folders
                    CheckedListBoxControl1.Items.Add(foldername)
                Next
                XtraMessageBox.Show("All folders has been collected.", "Extract Any Mail Ultimate", MessageBoxButtons.OK)
            Else
                XtraMessageBox.Show(resultmsg, "Extract Any Mail Ultimate", MessageBoxButtons.OK)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Folder fetching and selection are available only while the toggle is on. Saving reads
    ''' checked items only in that state.
    ''' </summary>
    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        If ToggleSwitch1.IsOn = True Then
            SimpleButton5.Enabled = True
            CheckedListBoxControl1.Enabled = True
        Else
            SimpleButton5.Enabled = False
            CheckedListBoxControl1.Enabled = False
        End If
    End Sub


End Class
