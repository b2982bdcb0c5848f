''' <summary>
''' Form for the operation table, written like diagnosis: sid is 0 in new-entry mode and holds the
''' id of the opened row otherwise; index is that row in the grid, or -1 for none.
''' </summary>
Public Class operation
    ''' <summary>
    ''' A form for listing, adding, renaming and deleting the names in the operation table. Its grid
    ''' is filled by display_info, which reads the rows itself; the table adapter fill runs
    ''' alongside it. A grid click sets sid and index to the chosen row. Button1 then updates that
    ''' row, or inserts a new one while sid is 0. Button3 deletes the row sid names. clearinfo
    ''' returns the form to new-entry mode. Every database step opens the shared SQLConn through
    ''' Conn_Dbase and closes it afterwards.
    ''' </summary>
    Dim sid As Integer = 0
    Dim index As Integer = -1

    ''' <summary>
    ''' Gets the highest id over the shared connection and returns one more, so a table whose top id
    ''' is 7 shows 8 for the next entry; the insert sends only the name.
    ''' </summary>
    Private Function get_id() As Integer
        get_id = 0
        Conn_Dbase()
        Dim cmd = New SqlClient.SqlCommand("select max(id) from operation", SQLConn)
        Dim rd = cmd.ExecuteReader()
        While rd.Read()
            ' An empty table gives one NULL row, so the first id shown is 1.
            If IsDBNull(rd.Item(0)) Then
                get_id = 1
            Else
                get_id = rd.Item(0) + 1
            End If
        End While
        SQLConn.Close()
    End Function

    Private Sub clearinfo()
        t_operationname.Text = ""
        t_operationname.Focus()
        ' The integer from get_id goes into the box as text, the same form Button1 parses back
        ' when it updates.
        t_operationid.Text = get_id()
        sid = 0
        index = -1
    End Sub

    Private Sub t_operationid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_operationid.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_operationname.Focus()
        End If
    End Sub

    Private Sub t_operationname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_operationname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

    Private Sub operation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OperationTableAdapter.Fill(Me.DoctorDataSet4.operation)
        t_operationid.Text = get_id()
        t_operationname.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Conn_Dbase()
        Try
            ' sid picks the statement. An update takes its id from the text box, which the grid
            ' click filled from the row read for sid.
            If sid = 0 Then
                Dim cmd = New SqlClient.SqlCommand("insert into operation(name) values(@name)", SQLConn)
                cmd.Parameters.Add("@name", SqlDbType.VarChar).Value = t_operationname.Text.Trim()
                cmd.ExecuteNonQuery()
            Else
                Dim cmd = New SqlClient.SqlCommand("update operation set name=@name where id=@id", SQLConn)
                cmd.Parameters.Add("@name", SqlDbType.VarChar).Value = t_operationname.Text.Trim()
                ' Text that is not a whole number makes Integer.Parse throw, and the Catch below
                ' reports it.
                cmd.Parameters.Add("@id", SqlDbType.Int).Value = Integer.Parse(t_operationid.Text)
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString())
            ' A failed save keeps the name as typed.
            SQLConn.Close()
            Exit Sub
        End Try
        SQLConn.Close()
        Me.OperationTableAdapter.Fill(Me.DoctorDataSet4.operation)
        ' The grid is filled by hand, so it is listed again to show the saved name.
        display_info()
        clearinfo()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only a Yes answer deletes. No, Cancel and the no-selection case all fall through to
        ' clearinfo, which ends the selection.
        If sid = 0 Then
            MsgBox("Please,select record to delete", vbInformation, "Operation")
        ElseIf MsgBox("Are you sure you want to delete the selected record ", vbQuestion + vbYesNoCancel, "Confirm Delete") = vbYes Then
            Try
                Conn_Dbase()
                Dim cmd = New SqlClient.SqlCommand("delete from operation where id=@id", SQLConn)
                cmd.Parameters.Add("@id", SqlDbType.Int).Value = sid
                cmd.ExecuteNonQuery()
                ' The grid row goes once the record is gone.
                DataGridView1.Rows.RemoveAt(index)
            Catch ex As Exception
                MsgBox(ex.ToString())
            End Try
            SQLConn.Close()
            Me.OperationTableAdapter.Fill(Me.DoctorDataSet4.operation)
        End If
        clearinfo()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        clearinfo()
    End Sub

    Public Sub display_info()
        ' The grid is emptied first so that repeated calls from Save and Button2 don't list rows
        ' twice.
        DataGridView1.Rows.Clear()
        Try
            Conn_Dbase()
            Dim cmd = New SqlClient.SqlCommand("select id,name from operation", SQLConn)
            Dim rd = cmd.ExecuteReader()
            While rd.Read()
                DataGridView1.Rows.Add(rd.Item(0).ToString, rd.Item(1).ToString)
            End While
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString())
            SQLConn.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' The last grid row is the blank new-row line: a click there starts a new entry, and a
            ' header click (row -1) opens nothing.
            If e.RowIndex = DataGridView1.Rows.Count - 1 Then
                clearinfo()
                Exit Sub
            ElseIf e.RowIndex = -1 Then
                Exit Sub
            End If
            index = e.RowIndex
            ' The cell holds the id as text, because display_info adds ToString values; it is
            ' converted to Integer when stored in sid.
            sid = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            Conn_Dbase()
            Dim cmd = New SqlClient.SqlCommand("select id,name from operation where id=@id", SQLConn)
            cmd.Parameters.Add("@id", SqlDbType.Int).Value = sid
            Dim rd = cmd.ExecuteReader()
            ' Each row read overwrites both boxes. With no matching row the boxes keep their
            ' earlier text, but sid and index still point to the clicked row.
            While rd.Read()
                t_operationid.Text = rd.Item(0).ToString
                t_operationname.Text = rd.Item(1).ToString
            End While
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString())
            SQLConn.Close()
        End Try
        ' Runs even after an error, so focus goes back to the name box either way.
        t_operationname.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Lists the table again from the database, then leaves the form in new-entry mode with a
        ' fresh id.
        display_info()
        clearinfo()
    End Sub
End Class
