Public Class Form1

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Using dialog As New AddAccount
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Using dialog As New Register
            dialog.ShowDialog(Me)
        End Using
    End Sub
End Class
