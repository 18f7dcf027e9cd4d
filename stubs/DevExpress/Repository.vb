' Stand-in for DevExpress: the Properties objects of the XtraEditors editors. Settings that the
' plain controls cannot show are kept; the rest is applied to the editor. Own code.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace XtraEditors.Repository
    Public Class RepositoryItem
        Implements ISupportInitialize

        Protected ReadOnly Owner As Control

        Public Sub New(owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public Property NullText As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MaskSettings
        Private ReadOnly settings As New Dictionary(Of String, Object)

        Public Sub [Set](name As String, value As Object)
            settings(name) = value
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public Sub New(owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public Property UseMaskAsDisplayFormat As Boolean

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return CType(Owner, TextBox).UseSystemPasswordChar
            End Get
            Set(value As Boolean)
                CType(Owner, TextBox).UseSystemPasswordChar = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem

        Public Sub New(owner As NumericUpDown)
            MyBase.New(owner)
        End Sub

        Public Property BeepOnError As Boolean
        Public Property IsFloatValue As Boolean
    End Class

    ''' <summary>The data settings are handed to the drop-down list once the designer has set them all.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem

        Public Sub New(owner As ComboBox)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Columns As New List(Of LookUpColumnInfo)
        Public Property DataSource As Object
        Public Property DisplayMember As String
        Public Property ValueMember As String
        Public Property NullValuePrompt As String
        Public Property PopupFilterMode As PopupFilterMode
        Public Property SearchMode As SearchMode
        Public Property TextEditStyle As TextEditStyles

        Public Overrides Sub EndInit()
            Dim list = CType(Owner, ComboBox)
            list.DataSource = DataSource
            list.DisplayMember = DisplayMember
            list.ValueMember = ValueMember
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Sub New(owner As CheckBox)
            MyBase.New(owner)
        End Sub

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem

        Public Sub New(owner As ToggleSwitch)
            MyBase.New(owner)
        End Sub

        Public Property AutoWidth As Boolean
        Public Property ContentAlignment As HorzAlignment
        Public Property OffText As String
        Public Property OnText As String
        Public Property ThumbWidth As Integer

        Public Overrides Sub EndInit()
            CType(Owner, ToggleSwitch).ShowState()
        End Sub
    End Class
End Namespace
