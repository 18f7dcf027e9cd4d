<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TreeList2 = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn2 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn3 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn4 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn5 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn6 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn7 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn8 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn9 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn10 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.TreeListColumn11 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeList2
        '
        Me.TreeList2.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1, Me.TreeListColumn2, Me.TreeListColumn3, Me.TreeListColumn4, Me.TreeListColumn5, Me.TreeListColumn6, Me.TreeListColumn7, Me.TreeListColumn8, Me.TreeListColumn9, Me.TreeListColumn10, Me.TreeListColumn11})
        Me.TreeList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeList2.Location = New System.Drawing.Point(0, 0)
        Me.TreeList2.Name = "TreeList2"
        Me.TreeList2.Size = New System.Drawing.Size(984, 480)
        Me.TreeList2.TabIndex = 0
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "Account"
        Me.TreeListColumn1.FieldName = "AccName"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.Width = 150
        '
        'TreeListColumn2
        '
        Me.TreeListColumn2.Caption = "Server"
        Me.TreeListColumn2.FieldName = "Popserver"
        Me.TreeListColumn2.Name = "TreeListColumn2"
        Me.TreeListColumn2.Width = 150
        '
        'TreeListColumn3
        '
        Me.TreeListColumn3.Caption = "Port"
        Me.TreeListColumn3.FieldName = "Popport"
        Me.TreeListColumn3.Name = "TreeListColumn3"
        Me.TreeListColumn3.Width = 70
        '
        'TreeListColumn4
        '
        Me.TreeListColumn4.Caption = "Password"
        Me.TreeListColumn4.FieldName = "AccPass"
        Me.TreeListColumn4.Name = "TreeListColumn4"
        Me.TreeListColumn4.Width = 150
        '
        'TreeListColumn5
        '
        Me.TreeListColumn5.Caption = "SSL"
        Me.TreeListColumn5.FieldName = "EnableSSL"
        Me.TreeListColumn5.Name = "TreeListColumn5"
        Me.TreeListColumn5.Width = 70
        '
        'TreeListColumn6
        '
        Me.TreeListColumn6.Caption = "TLS"
        Me.TreeListColumn6.FieldName = "EnableTLS"
        Me.TreeListColumn6.Name = "TreeListColumn6"
        Me.TreeListColumn6.Width = 70
        '
        'TreeListColumn7
        '
        Me.TreeListColumn7.Caption = "Found"
        Me.TreeListColumn7.FieldName = "Found"
        Me.TreeListColumn7.Name = "TreeListColumn7"
        Me.TreeListColumn7.Width = 70
        '
        'TreeListColumn8
        '
        Me.TreeListColumn8.Caption = "Extracted"
        Me.TreeListColumn8.FieldName = "Extracted"
        Me.TreeListColumn8.Name = "TreeListColumn8"
        Me.TreeListColumn8.Width = 70
        '
        'TreeListColumn9
        '
        Me.TreeListColumn9.Caption = "Account Type"
        Me.TreeListColumn9.FieldName = "AccountType"
        Me.TreeListColumn9.Name = "TreeListColumn9"
        Me.TreeListColumn9.Width = 70
        '
        'TreeListColumn10
        '
        Me.TreeListColumn10.Caption = "Folders"
        Me.TreeListColumn10.FieldName = "Folders"
        Me.TreeListColumn10.Name = "TreeListColumn10"
        Me.TreeListColumn10.Width = 150
        '
        'TreeListColumn11
        '
        Me.TreeListColumn11.Caption = "Login"
        Me.TreeListColumn11.FieldName = "LoginType"
        Me.TreeListColumn11.Name = "TreeListColumn11"
        Me.TreeListColumn11.Width = 70
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 480)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 61)
        Me.PanelControl1.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(12, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(150, 37)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Add Account"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(168, 12)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(150, 37)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Register"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 541)
        Me.Controls.Add(Me.TreeList2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Extract Any Mail Ultimate"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TreeList2 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents TreeListColumn1 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn2 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn3 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn4 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn5 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn6 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn7 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn8 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn9 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn10 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents TreeListColumn11 As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
