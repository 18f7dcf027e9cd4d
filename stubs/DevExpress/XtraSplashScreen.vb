' Stand-in for DevExpress: SplashScreenManager and the WaitForm base class. Own code.
Namespace XtraWaitForm
    Public Class WaitForm
        Inherits XtraEditors.XtraForm
    End Class
End Namespace

Namespace XtraSplashScreen
    ''' <summary>Shows a form of the wait form type over its parent while work runs.</summary>
    Public Class SplashScreenManager
        Inherits Component

        Private ReadOnly parentForm As Form
        Private ReadOnly waitFormType As Type
        Private waitForm As Form

        Public Sub New(parentForm As Form, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean, throwExceptionIfAlreadyOpened As Boolean)
            Me.parentForm = parentForm
            Me.waitFormType = waitFormType
        End Sub

        Public Property ClosingDelay As Integer

        Public Sub ShowWaitForm()
            waitForm = CType(Activator.CreateInstance(waitFormType), Form)
            waitForm.Show(parentForm)
            ' The work that follows holds this thread: let the form appear and paint first.
            Application.DoEvents()
            waitForm.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            waitForm.Close()
        End Sub
    End Class
End Namespace
