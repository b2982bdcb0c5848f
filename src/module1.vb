''' <summary>
''' The shared connection of the forms. Conn_Dbase opens SQLConn on the doctorConnectionString
''' setting; RecordSearch returns the rows of a query as a table named tableName.
''' </summary>
Module module1

    Public SQLConn As SqlClient.SqlConnection

    Public Sub Conn_Dbase()
        ' Callers call this again while an earlier connection is still open, so that one is
        ' closed first and given back to the pool.
        If SQLConn IsNot Nothing Then SQLConn.Close()
        SQLConn = New SqlClient.SqlConnection(My.Settings.doctorConnectionString)
        SQLConn.Open()
    End Sub

    Public Function RecordSearch(ByVal sql As String, ByVal tableName As String) As DataTable
        Dim table As New DataTable(tableName)
        FillTable(table, sql, False)
        Return table
    End Function

    ''' <summary>
    ''' Fills a table from a query on a connection of its own, as the table adapters do.
    ''' </summary>
    Public Function FillTable(ByVal table As DataTable, ByVal sql As String, ByVal clearBeforeFill As Boolean) As Integer
        If clearBeforeFill Then table.Clear()
        Using conn As New SqlClient.SqlConnection(My.Settings.doctorConnectionString)
            Return New SqlClient.SqlDataAdapter(sql, conn).Fill(table)
        End Using
    End Function

End Module
