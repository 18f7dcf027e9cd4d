' Stand-in for DevExpress: TreeList, shown as a list with a header per column. Own code.
Namespace XtraTreeList
    Public Class TreeList
        Inherits ListView

        Public Sub New()
            View = View.Details
            FullRowSelect = True
        End Sub

        ''' <summary>Adds a row with the values in column order. Rows are not nested: the callers add top-level rows only.</summary>
        Public Function AppendNode(nodeData As Object, parentNode As Nodes.TreeListNode) As Nodes.TreeListNode
            Dim node As New Nodes.TreeListNode(CType(nodeData, Object()))
            Items.Add(node)
            Return node
        End Function
    End Class
End Namespace

Namespace XtraTreeList.Columns
    Public Class TreeListColumn
        Inherits ColumnHeader

        Public Property FieldName As String

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
End Namespace

Namespace XtraTreeList.Nodes
    Public Class TreeListNode
        Inherits ListViewItem

        Public Sub New(values As Object())
            MyBase.New(Array.ConvertAll(values, Function(value) Convert.ToString(value)))
        End Sub
    End Class
End Namespace
