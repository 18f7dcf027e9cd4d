Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms as a user would, with the account store in a fresh folder.</summary>
Friend Module Ui
    ''' <summary>Runs a step and answers each modal dialog it opens: records the dialog's text and closes it.</summary>
    Function Answer(stepToRun As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           shown.Add(TextOf(dialog))
                                           dialog.Close()
                                       Next
                                   End Sub
            timer.Start()
            stepToRun()
        End Using
        Return shown
    End Function

    ''' <summary>A dialog's caption and the text it shows (a message box keeps its text in a field).</summary>
    Private Function TextOf(dialog As Form) As String
        Dim fields = dialog.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
        Return String.Join(vbLf, {dialog.Text}.Concat(fields.Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(dialog)))))
    End Function

    ''' <summary>Points |DataDirectory| at a fresh copy of the empty account store and returns its connection.</summary>
    Function FreshAccountStore() As OleDb.OleDbConnection
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AccountStore.accdb"), IO.Path.Combine(folder, "AccountStore.accdb"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim connection As New OleDb.OleDbConnection(My.Settings.Default.AccountStoreConnectionString)
        connection.Open()
        Return connection
    End Function

    Function Shown(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Module
