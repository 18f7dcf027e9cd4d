' Stand-in for DevExpress: the small types, enums and components that the forms name.
' Own code, built on System.Windows.Forms; only the members that the project uses.
Namespace Data
    Public Enum ColumnSortOrder
        None
    End Enum
End Namespace

Namespace Data.Mask
    Public Class SimpleMaskManager
    End Class
End Namespace

Namespace Utils
    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum FormatType
        None
    End Enum

    Public Enum HorzAlignment
        Near
        Center
        Far
    End Enum

    ''' <summary>Font and colours of a control: each value set is applied to the control at once.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions

        Public Property Font As Font
            Get
                Return owner.Font
            End Get
            Set(value As Font)
                owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return owner.ForeColor
            End Get
            Set(value As Color)
                owner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return owner.BackColor
            End Get
            Set(value As Color)
                owner.BackColor = value
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class
End Namespace

Namespace Utils.Behaviors
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Utils.Svg
    ''' <summary>An SVG image, read from its text in a .resx file.</summary>
    <TypeConverter(GetType(SvgImageConverter))>
    Public Class SvgImage
        Public ReadOnly Property Svg As String

        Public Sub New(svg As String)
            Me.Svg = svg
        End Sub
    End Class

    Public Class SvgImageConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            Return If(TypeOf value Is String, New SvgImage(CStr(value)), MyBase.ConvertFrom(context, culture, value))
        End Function
    End Class
End Namespace
