Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms as a user would, against the test servers and a fresh account store.</summary>
Friend Module Ui
    Public Const Server = "127.0.0.1"
    Public Const Alice = "alice@mailhost.test"
    Public Const AlicePass = "alice-pass"

    ''' <summary>Runs a step and answers each modal dialog it opens: records the dialog's text and closes it.</summary>
    Function Answer(stepToRun As Action) As List(Of String)
        Dim dialogs As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           dialogs.Add(TextOf(dialog))
                                           dialog.Close()
                                       Next
                                   End Sub
            timer.Start()
            stepToRun()
        End Using
        Return dialogs
    End Function

    ''' <summary>A dialog's caption and the text it shows (a message box keeps its text in a field).</summary>
    Private Function TextOf(dialog As Form) As String
        Dim fields = dialog.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        Return String.Join(vbLf, {dialog.Text}.Concat(fields.Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(dialog)))))
    End Function

    ''' <summary>Points |DataDirectory| at a fresh copy of the empty account store and returns a connection to it.</summary>
    Function FreshAccountStore() As OleDb.OleDbConnection
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AccountStore.accdb"), IO.Path.Combine(folder, "AccountStore.accdb"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim connection As New OleDb.OleDbConnection(My.Settings.Default.AccountStoreConnectionString)
        connection.Open()
        Return connection
    End Function

    ''' <summary>How many files this process holds open on the account store that FreshAccountStore made.</summary>
    Function OpenStoreFiles() As Integer
        Dim store = IO.Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "AccountStore.accdb")
        Return IO.Directory.GetFiles("/proc/self/fd").Where(AddressOf IO.File.Exists).Count(Function(fd) New Mono.Unix.UnixSymbolicLinkInfo(fd).ContentsPath = store)
    End Function

    Function Query(store As OleDb.OleDbConnection, sql As String) As DataRowCollection
        Dim table As New DataTable
        Call New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand(sql, store)).Fill(table)
        Return table.Rows
    End Function

    Sub StoreAccount(store As OleDb.OleDbConnection, ParamArray values As String())
        Dim command As New OleDb.OleDbCommand("INSERT INTO Table1 VALUES (?,?,?,?,?,?,?,?,?)", store)
        For Each value In values
            command.Parameters.AddWithValue("@value", value)
        Next
        command.ExecuteNonQuery()
    End Sub

    ''' <summary>An Add Account dialog on screen with its fields filled in.</summary>
    Function Filled(account As String, password As String, port As Integer, Optional ssl As Boolean = False, Optional tls As Boolean = False) As AddAccount
        Dim form = Shown(New AddAccount())
        form.LookUpEdit1.Text = account
        form.TextEdit2.Text = password
        form.TextEdit3.Text = Server
        form.SpinEdit1.Value = port
        form.CheckEdit1.Checked = ssl
        form.CheckEdit4.Checked = tls
        Return form
    End Function

    Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Module
