''' <summary>
''' Opens the main window, checks that its list has 11 columns, and checks that its two buttons open
''' the Add Account and Register dialogs.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowOpensAddAccountAndRegister()
        Dim main = Shown(My.Forms.Form1)
        Assert.Equal(11, main.TreeList2.Columns.Count)
        Assert.Contains(Answer(Sub() main.SimpleButton1.PerformClick()), Function(dialog) dialog.StartsWith("Extract Any Mail Ultimate: Add Account"))
        Assert.Contains(Answer(Sub() main.SimpleButton2.PerformClick()), Function(dialog) dialog.StartsWith("Register"))
        main.Close()
    End Sub
End Class
