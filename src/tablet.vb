' Maintains a tablet table of id and name rows through a grid and two text boxes. display_info
' lists every row, and clicking a grid row loads that row into the boxes and records its id in sid
' and its grid position in index. The value of sid decides whether Save inserts or updates, and
' whether Delete acts. clearinfo resets both fields and shows the next proposed id, so saves,
' deletes and clears all end with the form in insert mode.
Imports System.Data.SqlClient
Public Class tablet
    ''' <summary>
    ''' Id of the record loaded from the grid; 0 means nothing is selected, so Save inserts and
    ''' Delete refuses.
    ''' </summary>
    Dim sid As Integer = 0
    ''' <summary>
    ''' Grid row of the loaded record, used to drop that row after a delete; -1 when no row is
    ''' selected.
    ''' </summary>
    Dim index As Integer = -1

    ''' <summary>
    ''' Proposes the next id as one more than the largest stored id, e.g. ids 3 and 7 give 8; an
    ''' empty table makes max(id) NULL, which gives 1.
    ''' </summary>
    Private Function get_id() As Integer
        Dim maxid As Integer = 0
        Conn_Dbase()
        Dim RST As SqlClient.SqlDataReader
        Dim cmd As SqlClient.SqlCommand
        cmd = New SqlClient.SqlCommand("select max(id) from tablet", SQLConn)
        RST = cmd.ExecuteReader
        If RST.HasRows() Then
            Do While RST.Read()
                If Not IsDBNull(RST(0)) Then
                    maxid = RST(0) + 1
                Else
                    maxid = 1
                End If
            Loop
        End If
        SQLConn.Close()
        Return maxid
    End Function

    ''' <summary>
    ''' Returns the form to insert mode: it empties both boxes, shows the proposed id, reloads the
    ''' grid and clears sid and index.
    ''' </summary>
    Private Function clearinfo() As Integer
        Conn_Dbase()
        Me.txt_tid.Text = ""
        Me.txt_tnm.Text = ""

        txt_tnm.Focus()
        txt_tid.Text = get_id()
        display_info()
        sid = 0
        index = -1
        SQLConn.Close()
    End Function

    ''' <summary>
    ''' Rebuilds the grid from scratch, copying the first two columns of each record as text; n
    ''' tracks the row just added, which relies on the grid being empty after Clear.
    ''' </summary>
    Public Sub display_info()
        Me.DataGridView1.Rows.Clear()
        Me.DataGridView1.Refresh()
        Try
            Conn_Dbase()
            Dim n As Integer = 0
            Dim RST As SqlClient.SqlDataReader
            Dim cmd As SqlClient.SqlCommand
            cmd = New SqlClient.SqlCommand("select * from tablet", SQLConn)
            RST = cmd.ExecuteReader
            If RST.HasRows() Then
                Do While RST.Read()
                    Me.DataGridView1.Rows.Add()
                    Me.DataGridView1.Rows(n).Cells(0).Value = RST.Item(0).ToString
                    Me.DataGridView1.Rows(n).Cells(1).Value = RST.Item(1).ToString
                    n = n + 1
                Loop
            End If
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the bound dataset, then proposes an id and lists the records by hand, so the form
    ''' opens in insert mode.
    ''' </summary>
    Private Sub tablet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabletTableAdapter.Fill(Me.DoctorDataSet6.tablet)
        Conn_Dbase()
        txt_tid.Text = get_id()
        display_info()
        txt_tnm.Focus()
        SQLConn.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus from the id box to the name box.
    ''' </summary>
    Private Sub txt_tid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_tid.KeyDown
        If e.KeyCode = Keys.Enter Then
            txt_tnm.Focus()
        End If
    End Sub

    Private Sub txt_tid_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_tid.TextChanged

    End Sub

    ''' <summary>
    ''' Enter on the name moves focus to Save, so a record can be entered from the keyboard alone.
    ''' </summary>
    Private Sub txt_tnm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_tnm.KeyDown
        If e.KeyCode = Keys.Enter Then
            btn_save.Focus()
        End If
    End Sub

    Private Sub txt_tnm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_tnm.TextChanged

    End Sub

    ''' <summary>
    ''' Insert sends only the trimmed name; update uses the id shown in txt_tid, which a grid click
    ''' filled, and a non-numeric id makes Integer.Parse throw into the message box.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Conn_Dbase()
        Try
            If sid = 0 Then
                Dim cmd As SqlClient.SqlCommand
                cmd = New SqlClient.SqlCommand("insert into tablet(tablet_nm) values(@tablet_nm)", SQLConn)
                cmd.Parameters.Add("@tablet_nm", SqlDbType.VarChar).Value = Me.txt_tnm.Text.Trim()
                cmd.ExecuteNonQuery()
            Else
                Dim cmd As SqlClient.SqlCommand
                cmd = New SqlClient.SqlCommand("update tablet set tablet_nm=@tablet_nm where id=" & Integer.Parse(txt_tid.Text), SQLConn)
                cmd.Parameters.Add("@tablet_nm", SqlDbType.VarChar).Value = Me.txt_tnm.Text.Trim()
                cmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' A failed save keeps the name as typed.
            SQLConn.Close()
            Exit Sub
        End Try
        ' After a save, clearinfo puts the form back into insert mode.
        Me.TabletTableAdapter.Fill(Me.DoctorDataSet6.tablet)
        display_info()
        clearinfo()
        SQLConn.Close()
    End Sub

    ''' <summary>
    ''' Deleting needs a selected record and a Yes answer; No or Cancel only resets index, and every
    ''' path ends by resetting the form.
    ''' </summary>
    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If sid = 0 Then
            MsgBox("Please,select record to delete", MsgBoxStyle.Information, "Operation")
            clearinfo()
            Exit Sub
        End If
        If MsgBox("Are you sure you want to delete the selected record ", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Confirm Delete") = MsgBoxResult.Yes Then
            If sid = 0 Then
            Else
                Try
                    Conn_Dbase()
                    Dim cmd As SqlClient.SqlCommand
                    cmd = New SqlClient.SqlCommand("delete from tablet where id=" & sid, SQLConn)
                    cmd.ExecuteNonQuery()
                    ' The grid row goes once the record is gone.
                    DataGridView1.Rows.RemoveAt(index)
                    cmd.Dispose()
                    SQLConn.Dispose()
                    SQLConn.Close()
                    sid = 0
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    SQLConn.Close()
                End Try
            End If
            index = -1
        Else
            index = -1
        End If

        ' clearinfo already clears sid and index; the steps after it refresh the id, the grid and
        ' the dataset once more.
        clearinfo()
        Me.txt_tnm.Focus()
        txt_tid.Text = get_id()
        display_info()
        TabletTableAdapter.Fill(DoctorDataSet6.tablet)
    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByToolStripButton.Click
        Try
            Me.TabletTableAdapter.FillBy(Me.DoctorDataSet6.tablet)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Discards any selection and starts a new entry.
    ''' </summary>
    Private Sub btn_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear.Click
        clearinfo()
    End Sub

    ''' <summary>
    ''' Clicking the last grid row clears the form instead of loading it; e.g. with a Count of 4, n
    ''' is 3, so a click on row 3 clears and a click on row 1 loads that row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim n As Integer = DataGridView1.Rows.Count - 1
            If n = e.RowIndex Then
                sid = 0
                index = -1
                btn_clear_Click(sender, e)
                Exit Sub
            ElseIf n = -1 Then
                sid = 0
                index = -1
                Exit Sub
            End If

            index = DataGridView1.CurrentRow.Index
            ' A header click reports RowIndex -1 and selects nothing.
            If e.RowIndex = -1 Then
                index = -1
                Exit Sub
            End If
            ' Cell 0 holds the id as text from display_info, and the assignment converts it to
            ' Integer for sid.
            sid = Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value
            Conn_Dbase()
            Dim RST As SqlClient.SqlDataReader
            Dim cmd As SqlClient.SqlCommand
            ' The boxes are refilled from the database rather than from the grid cells.
            cmd = New SqlClient.SqlCommand("select * from tablet where id=" & sid, SQLConn)
            RST = cmd.ExecuteReader
            If RST.HasRows() Then
                Do While RST.Read()
                    Me.txt_tid.Text = RST(0).ToString
                    Me.txt_tnm.Text = RST(1).ToString
                Loop
            End If
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try
        txt_tnm.Focus()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Reloads the list and resets the form to insert mode.
    ''' </summary>
    Private Sub btn_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_all.Click
        display_info()
        clearinfo()
    End Sub
End Class
