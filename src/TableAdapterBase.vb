''' <summary>
''' What the report forms call on the typed datasets' TableAdapters: each fills its table from one
''' select on the data file named by My.Settings.CharityDbConnectionString.
''' </summary>
Public MustInherit Class TableAdapterBase
    Public Property ClearBeforeFill As Boolean

    ''' <summary>Returns the number of rows read; with ClearBeforeFill the table is emptied first.</summary>
    Protected Function FillFrom(ByVal dataTable As DataTable, ByVal selectText As String) As Integer
        If Me.ClearBeforeFill Then
            dataTable.Clear()
        End If
        Return New OleDb.OleDbDataAdapter(selectText, New OleDb.OleDbConnection(My.Settings.CharityDbConnectionString)).Fill(dataTable)
    End Function
End Class
