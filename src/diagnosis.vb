''' <summary>
''' A form for keeping a list of diagnosis names in the diagnosis1 table, with one text box for the
''' id, one for the name and a grid of saved rows. Clicking a grid row loads that record and stores
''' its id in sid and its row number in index. Button1 then updates that record, and Button3 deletes
''' it. When sid is 0, Button1 inserts a new name instead. After each save, delete or reset, the
''' form goes back to new-record mode, and the id box shows the next expected id from get_id.
''' </summary>
Public Class diagnosis
    ''' <summary>
    ''' Zero means no record is selected, so Button1 inserts; any other value is the id that
    ''' CellClick read from the first grid cell.
    ''' </summary>
    Dim sid As Integer = 0
    ''' <summary>
    ''' The grid row of the selected record, or -1 for none; Button3 removes this row after deleting
    ''' the record.
    ''' </summary>
    Dim index As Integer = -1
    ''' <summary>
    ''' Returns one more than the largest id, only for display, because the insert sends just the
    ''' name; get_id closes SQLConn itself.
    ''' </summary>
    Private Function get_id() As Integer
        get_id = 0 : Conn_Dbase()
        Dim cmd = New SqlClient.SqlCommand("select max(id) from diagnosis1", SQLConn)
        Dim rd = cmd.ExecuteReader()
        If rd.HasRows Then
            While (rd.Read())
                ' MAX returns NULL on an empty table, which gives 1; stored ids 1, 2 and 7 give 8.
                If IsDBNull(rd.Item(0)) = False Then
                    get_id = rd.Item(0) + 1
                Else
                    get_id = 1
                End If
            End While
        End If
        SQLConn.Close()
    End Function
    Private Function clearinfo() As Integer
        ' Returns the form to new-record mode, clearing both boxes and the selection, and shows
        ' the next id.
        Conn_Dbase() : t_diagnosisid.Text = "" : t_diagnosisname.Text = "" : t_diagnosisname.Focus() : t_diagnosisid.Text = get_id()
        sid = 0 : index = -1
        SQLConn.Close()
    End Function
    Private Sub t_diagnosisid_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_diagnosisid.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_diagnosisname.Focus()
        End If
    End Sub

    Private Sub t_diagnosisname_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_diagnosisname.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

    Private Sub diagnosis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Diagnosis1TableAdapter.Fill(Me.DoctorDataSet3.diagnosis1)
        Conn_Dbase() : t_diagnosisid.Text = get_id() : t_diagnosisname.Focus() : SQLConn.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Conn_Dbase()
        Try
            ' Whether this is an insert or an update depends only on sid, not on what is typed in
            ' the id box.
            If sid = 0 Then
                'insert vlaues to diagnosis table
                Dim cmd = New SqlClient.SqlCommand("insert into diagnosis1(name) values(@name)", SQLConn)
                cmd.Parameters.Add("@name", SqlDbType.VarChar).Value = t_diagnosisname.Text.Trim()
                cmd.ExecuteNonQuery()
            Else
                ' The id is parsed from the text box, so text that is not a number throws here and
                ' ends in the Catch message.
                Dim cmd1 = New SqlClient.SqlCommand("update diagnosis1 set name=@name where id=" & Int32.Parse(t_diagnosisid.Text), SQLConn)
                cmd1.Parameters.Add("@name", SqlDbType.VarChar).Value = t_diagnosisname.Text.Trim()
                cmd1.ExecuteNonQuery()
            End If
        Catch ex As Exception : MsgBox(ex.ToString())
            ' A failed save keeps the name as typed.
            SQLConn.Close() : Exit Sub
        End Try
        ' The designer dataset is refilled as well as the hand-filled grid.
        Me.Diagnosis1TableAdapter.Fill(Me.DoctorDataSet3.diagnosis1)
        ' The grid is filled by hand, so it is listed again to show the saved name.
        display_info()
        clearinfo()
        SQLConn.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If sid = 0 Then
            MsgBox("Please,select record to delete", vbInformation, "Diagnosis")
            clearinfo()
        Else
            ' Only Yes deletes; No or Cancel just drop the row index, and both paths then reset
            ' the form.
            If MsgBox("Are you sure you want to delete the selected record ", vbQuestion + vbYesNoCancel, "Confirm Delete") = vbYes Then
                If sid = 0 Then
                Else
                    Try
                        Conn_Dbase()
                        Dim SQLComm1 = New SqlClient.SqlCommand("delete from diagnosis1 where id=" & sid, SQLConn)
                        SQLComm1.ExecuteNonQuery()
                        ' The grid row goes once the record is gone, using the index saved by
                        ' CellClick.
                        DataGridView1.Rows.RemoveAt(index)
                        SQLComm1.Dispose()
                        SQLConn.Dispose()
                        SQLConn.Close()
                        sid = 0
                    Catch ex As Exception : MsgBox(ex.ToString())
                        SQLConn.Close()
                    End Try
                End If
                index = -1
            Else
                index = -1
            End If
            clearinfo()
            t_diagnosisname.Focus()
            ' Repeats the id lookup after clearinfo, so the box shows max(id)+1 over the rows that
            ' remain.
            t_diagnosisid.Text = get_id()
            Me.Diagnosis1TableAdapter.Fill(Me.DoctorDataSet3.diagnosis1)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Unlike clearinfo, this does not blank the id box before the new id is written.
        Conn_Dbase() : t_diagnosisname.Text = "" : t_diagnosisname.Focus() : t_diagnosisid.Text = get_id()
        sid = 0 : index = -1
        SQLConn.Close()
    End Sub
    Public Sub display_info()
        ' The grid is emptied first, so rows are rebuilt from scratch; i counts them so each
        ' fetched row fills the row just added.
        DataGridView1.Rows.Clear() : DataGridView1.Refresh()
        Try
            Conn_Dbase()
            Dim i As Integer = 0
            Dim cmd = New SqlClient.SqlCommand("select * from diagnosis1", SQLConn)
            Dim rd = cmd.ExecuteReader()
            If rd.HasRows Then
                While rd.Read()
                    ' Only the first two columns (id, name) are copied, as text.
                    DataGridView1.Rows.Add() : DataGridView1.Rows(i).Cells(0).Value = rd.Item(0).ToString : DataGridView1.Rows(i).Cells(1).Value = rd.Item(1).ToString
                    i = i + 1
                End While
            End If
            SQLConn.Close()
        Catch ex As Exception : MsgBox(ex.ToString())
            SQLConn.Close()
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' A click on the last grid row acts like Button4, putting the form in new-record mode
            ' instead of loading a record.
            Dim lastRow As Integer = DataGridView1.Rows.Count - 1
            If lastRow = e.RowIndex Then
                sid = 0
                index = -1
                Button4_Click(sender, e)
                Exit Sub
            ElseIf lastRow = -1 Then
                sid = 0
                index = -1
                Exit Sub
            End If
            index = DataGridView1.CurrentRow.Index
            ' A header click gives RowIndex -1 and leaves the selection cleared.
            If e.RowIndex = -1 Then
                index = -1
                Exit Sub
            Else
                ' The id comes from the grid's first cell, and the record is then read again from
                ' the database to fill both boxes.
                sid = DataGridView1.Rows(e.RowIndex).Cells(0).Value
                Conn_Dbase()
                Dim cmd = New SqlClient.SqlCommand("select * from diagnosis1 where id=" & sid, SQLConn)
                Dim rd = cmd.ExecuteReader()
                If rd.HasRows Then
                    While rd.Read()
                        t_diagnosisid.Text = rd.Item(0).ToString
                        t_diagnosisname.Text = rd.Item(1).ToString
                    End While
                End If
                SQLConn.Close()
            End If
        Catch ex As Exception : MsgBox(ex.ToString())
            SQLConn.Close()
        End Try
        t_diagnosisname.Focus()
    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByToolStripButton.Click
        Try
            ' Unlike the other handlers, errors here show only the exception message.
            Me.Diagnosis1TableAdapter.FillBy(Me.DoctorDataSet3.diagnosis1)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Reloads the grid from the table and then resets the form, as Button4 does.
        display_info()
        t_diagnosisid.Text = "" : t_diagnosisname.Text = ""
        t_diagnosisname.Focus() : t_diagnosisid.Text = get_id()
        sid = 0 : index = -1

    End Sub
End Class
