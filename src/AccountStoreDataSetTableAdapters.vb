Namespace AccountStoreDataSetTableAdapters

    ''' <summary>
    ''' Reads Table1 of the account store into AccountStoreDataSet.Table1.
    ''' </summary>
    Partial Public Class Table1TableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AccountStoreDataSet.Table1DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim oleConnection As New OleDb.OleDbConnection(My.Settings.Default.AccountStoreConnectionString)
            oleConnection.Open()
            Try
                Dim command As New OleDb.OleDbCommand("SELECT AccName, AccPass, Popserver, Popport, EnableSSL, EnableTLS, Custom1, Custom2, Custom3 FROM Table1", oleConnection)
                Return New OleDb.OleDbDataAdapter(command).Fill(dataTable)
            Finally
                oleConnection.Close()
            End Try
        End Function
    End Class
End Namespace
