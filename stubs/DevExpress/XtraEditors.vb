' Stand-in for DevExpress: the XtraEditors controls that the forms use, each built on the matching
' System.Windows.Forms control. Own code; only the members that the project uses.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace XtraEditors
    Public Enum HotTrackSelectMode
        SelectItemOnHotTrackEx
    End Enum

    Public Enum LabelAutoSizeMode
        Horizontal
        Vertical
    End Enum

    Public Enum LabelLineOrientation
        Horizontal
    End Enum

    Public Enum LineLocation
        Bottom
    End Enum

    Public Enum PopupFilterMode
        Contains
    End Enum

    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property IconOptions As New FormIconOptions

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
    End Class

    Public Class FormIconOptions
        Public Property ShowIcon As Boolean = True
    End Class

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A group box whose caption is its Text.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property BorderStyle As Controls.BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As AppearanceObject
        Public Property AllowHtmlString As Boolean
        Public Property LineColor As Color
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineVisible As Boolean
        Private sizeMode As LabelAutoSizeMode

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub

        ''' <summary>Horizontal sizes the label to its text; Vertical keeps its width and wraps the text.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return sizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                sizeMode = value
                AutoSize = value = LabelAutoSizeMode.Horizontal
            End Set
        End Property

        ''' <summary>With AllowHtmlString, &lt;br&gt; breaks the line.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = If(AllowHtmlString AndAlso value IsNot Nothing, value.Replace("<br>", vbCrLf), value)
            End Set
        End Property
    End Class

    Public Class HyperlinkLabelControl
        Inherits LabelControl
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property ShowFocusRectangle As DefaultBoolean

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub
    End Class

    Public Class SimpleButtonImageOptions
        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As RepositoryItemTextEdit

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property
    End Class

    ''' <summary>An editable field whose drop-down lists the DisplayMember values of its DataSource.</summary>
    Public Class LookUpEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit

        Public Sub New()
            Properties = New RepositoryItemLookUpEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Public Sub Clear()
            SelectedIndex = -1
            Text = ""
        End Sub
    End Class

    ''' <summary>An integer field with no bounds.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public ReadOnly Property Properties As RepositoryItemSpinEdit

        Public Sub New()
            Properties = New RepositoryItemSpinEdit(Me)
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = Convert.ToDecimal(value)
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As RepositoryItemCheckEdit

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub
    End Class

    ''' <summary>A switch that shows OnText or OffText and raises Toggled when IsOn changes.</summary>
    Public Class ToggleSwitch
        Inherits CheckBox

        Public ReadOnly Property Properties As RepositoryItemToggleSwitch
        Public Event Toggled As EventHandler

        Public Sub New()
            Properties = New RepositoryItemToggleSwitch(Me)
        End Sub

        Public Property IsOn As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Friend Sub ShowState()
            Text = If(IsOn, Properties.OnText, Properties.OffText)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            ShowState()
            RaiseEvent Toggled(Me, e)
        End Sub
    End Class

    ''' <summary>A checked list whose items keep the value added in an item with Value.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize

        Public Shadows ReadOnly Property Items As Controls.CheckedListBoxItemCollection
        Public Property HotTrackSelectMode As HotTrackSelectMode
        ''' <summary>Kept here only: the list below needs its selection to tick an item by click.</summary>
        Public Shadows Property SelectionMode As SelectionMode

        Public Sub New()
            Items = New Controls.CheckedListBoxItemCollection(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        Simple
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum SearchMode
        AutoComplete
    End Enum

    Public Enum TextEditStyles
        Standard
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public ReadOnly Property FieldName As String
        Public ReadOnly Property Caption As String
        Public ReadOnly Property Width As Integer

        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As FormatType, formatString As String, visible As Boolean, alignment As HorzAlignment, sortOrder As Data.ColumnSortOrder, allowSort As DefaultBoolean)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
        End Sub
    End Class

    Public Class CheckedListBoxItem
        Public ReadOnly Property Value As Object

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Private ReadOnly list As CheckedListBox

        Public Sub New(list As CheckedListBox)
            Me.list = list
        End Sub

        Public Sub Add(value As Object)
            list.Items.Add(New CheckedListBoxItem(value))
        End Sub

        Public Sub Clear()
            list.Items.Clear()
        End Sub
    End Class
End Namespace
