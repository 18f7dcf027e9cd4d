''' <summary>
''' The wait form that AddAccount's SplashScreenManager shows while Check Login and Load Folders run.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraWaitForm.WaitForm

    Public Sub New()
        Me.Text = "Please wait"
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(246, 73)
        Me.Controls.Add(New DevExpress.XtraEditors.LabelControl With {.Text = "Please wait...", .Location = New Point(24, 26)})
    End Sub
End Class
