''' <summary>
''' A Windows form that lists the rows of the dose table in a grid and lets the user add, rename or
''' delete a dose by its name. Two fields carry the selection: sid holds the id taken from the first
''' cell of the clicked grid row (0 means none, so Save inserts), and index holds that row's grid
''' position (-1 means none). A grid click loads the record into the text boxes and sets both
''' fields. Save, delete and clear then reset them through clearinfo, which also reloads the grid
''' and shows the next proposed id. Database steps open the shared SQLConn with Conn_Dbase and close
''' it afterwards.
''' </summary>
Public Class dose

    ''' <summary>
    ''' Id of the record picked in the grid; 0 means nothing is picked, so btn_save inserts instead
    ''' of updating.
    ''' </summary>
    Private sid As Integer = 0
    ''' <summary>
    ''' Grid row position of the picked record, used by delete to remove that row; -1 means none.
    ''' </summary>
    Private index As Integer = -1

    ''' <summary>
    ''' Proposes the next id as one more than the largest id in dose, for example a maximum of 7
    ''' gives 8. The insert in btn_save does not send this value, so it is only shown to the user.
    ''' </summary>
    Private Function get_id() As Integer


        Dim d_id As Integer = 0

        Conn_Dbase()
        Dim d_com As SqlClient.SqlCommand = New SqlClient.SqlCommand("select max(id) from dose", SQLConn)
        Dim d_reader As SqlClient.SqlDataReader

        d_reader = d_com.ExecuteReader

        If d_reader.HasRows Then
            Do While d_reader.Read
                ' Max over an empty table comes back as a null, so the first proposed id is 1.
                If Not IsDBNull(d_reader.Item(0)) Then

                    d_id = d_reader.Item(0) + 1

                Else

                    d_id = 1

                End If
            Loop

        End If

        SQLConn.Close()

        Return d_id
    End Function
    ''' <summary>
    ''' Resets the form after a save, delete or clear: it empties both boxes, shows the next id,
    ''' reloads the grid and drops the selection.
    ''' </summary>
    Private Function clearinfo() As Integer

        Conn_Dbase()

        txt_did.Text = ""
        txt_dnm.Text = ""

        txt_dnm.Focus()

        txt_did.Text = get_id()

        display_info()
        ' With sid back at 0, the next Save inserts a new row.
        sid = 0

        index = -1
        SQLConn.Close()

    End Function
    ''' <summary>
    ''' Rebuilds the grid from scratch, copying the first two columns of each dose row as text into
    ''' cells 0 and 1, so grid row i matches the i-th record read.
    ''' </summary>
    Sub display_info()

        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()

        Try
            Conn_Dbase()

            Dim i As Integer = 0

            Dim d_com As SqlClient.SqlCommand = New SqlClient.SqlCommand("select * from dose", SQLConn)

            Dim d_reader As SqlClient.SqlDataReader

            d_reader = d_com.ExecuteReader

            If d_reader.HasRows Then
                Do While d_reader.Read

                    DataGridView1.Rows.Add()

                    DataGridView1.Rows(i).Cells(0).Value = d_reader.Item(0).ToString
                    DataGridView1.Rows(i).Cells(1).Value = d_reader.Item(1).ToString
                    i = i + 1

                Loop

            End If

            SQLConn.Close()

        Catch ex As Exception

            MsgBox(ex.ToString)
            SQLConn.Close()

        End Try

    End Sub

    Private Sub dose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed dataset table before showing the next id and the manually filled list.
        Me.DoseTableAdapter.Fill(Me.DoctorDataSet7.dose)
        Conn_Dbase()
        txt_did.Text = get_id()

        display_info()

        txt_dnm.Focus()

        SQLConn.Close()
    End Sub

    Private Sub txt_did_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_did.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            txt_dnm.Focus()
        End If
    End Sub

    Private Sub txt_did_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_did.TextChanged

    End Sub

    Private Sub txt_dnm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_dnm.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            btn_save.Focus()
        End If
    End Sub

    Private Sub txt_dnm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dnm.TextChanged

    End Sub

    ''' <summary>
    ''' Saves the trimmed name, inserting when sid is 0 and otherwise updating the record whose id
    ''' is in txt_did, which the grid click filled.
    ''' </summary>
    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click

        Conn_Dbase()

        Try

            If sid = 0 Then
                Dim e_saveinfo As SqlClient.SqlCommand = New SqlClient.SqlCommand("insert into dose(dose_type) values(@dose_type)", SQLConn)
                e_saveinfo.Parameters.Add("@dose_type", SqlDbType.VarChar).Value = txt_dnm.Text.Trim()
                e_saveinfo.ExecuteNonQuery()


            Else

                Dim e_saveinfo As SqlClient.SqlCommand = New SqlClient.SqlCommand("update dose set dose_type=@dose_type where id=" & Integer.Parse(txt_did.Text), SQLConn)
                e_saveinfo.Parameters.Add("@dose_type", SqlDbType.VarChar).Value = txt_dnm.Text.Trim()
                e_saveinfo.ExecuteNonQuery()


            End If


        Catch ex As Exception

            MsgBox(ex.ToString)
            ' A failed save keeps the dose as typed.
            SQLConn.Close()
            ' Returning here skips the reload and reset, so the selection is kept too.
            Exit Sub

        End Try

        ' After a successful save, the dataset and grid are reloaded, and clearinfo clears the
        ' selection.
        Me.DoseTableAdapter.Fill(Me.DoctorDataSet7.dose)
        display_info()

        clearinfo()

        SQLConn.Close()

    End Sub

    ''' <summary>
    ''' Deletes the picked record only after a Yes; No and Cancel just clear index.
    ''' </summary>
    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click

        If sid = 0 Then

            MsgBox("Please,select record to delete", MsgBoxStyle.Information, "Operation")
            clearinfo()
        Else

            Dim result = MsgBox("Are you sure you want to delete the selected record ", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Confirm Delete")

            If result = MsgBoxResult.Yes Then

                ' The grid row is removed before the database delete, using the position saved by
                ' the grid click.
                DataGridView1.Rows.RemoveAt(index)


                If sid = 0 Then

                Else

                    Try
                        Conn_Dbase()

                        Dim d_comobj As New SqlClient.SqlCommand("delete from dose where id=" & sid, SQLConn)
                        d_comobj.ExecuteNonQuery()

                        d_comobj.Dispose()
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

            ' Every answer ends with a clear and reload, so the grid again shows what the table
            ' holds, even if the delete failed.
            clearinfo()
            txt_dnm.Focus()
            txt_did.Text = get_id()
            display_info()
            Me.DoseTableAdapter.Fill(Me.DoctorDataSet7.dose)

        End If


    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByToolStripButton.Click
        Try
            Me.DoseTableAdapter.FillBy(Me.DoctorDataSet7.dose)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            ' Count minus one is the index of the last grid row; a click there clears the
            ' selection instead of loading a record.
            Dim last_row As Integer = DataGridView1.Rows.Count - 1
            ' click on empty space of datagridview
            If last_row = e.RowIndex Then
                sid = 0
                index = -1
                btn_clear_Click(sender, e)
                Exit Sub
            ElseIf last_row = -1 Then
                sid = 0
                index = -1

                Exit Sub
            End If

            index = DataGridView1.CurrentRow.Index 'get index of row 

            ' A header click reports row -1, which selects nothing.
            If e.RowIndex = -1 Then
                index = -1
                Exit Sub
            End If

            ' Cell 0 holds the id, as display_info wrote it.
            sid = DataGridView1.Rows(e.RowIndex).Cells(0).Value

            Conn_Dbase()

            Dim e_selectinfo As SqlClient.SqlCommand = New SqlClient.SqlCommand("select * from dose where id=" & sid, SQLConn)

            Dim e_selectinfo_reader As SqlClient.SqlDataReader

            e_selectinfo_reader = e_selectinfo.ExecuteReader

            If e_selectinfo_reader.HasRows Then

                Do While e_selectinfo_reader.Read

                    ' Loading the id and name back makes the next Save update this record.
                    txt_did.Text = e_selectinfo_reader.Item(0).ToString
                    txt_dnm.Text = e_selectinfo_reader.Item(1).ToString

                Loop

            End If

            SQLConn.Close()

        Catch ex As Exception

            MsgBox(ex.ToString)
            SQLConn.Close()

        End Try

        txt_dnm.Focus()

    End Sub

    Private Sub btn_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear.Click
        clearinfo()
    End Sub

    Private Sub btn_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_all.Click

        ' clearinfo reloads the grid again itself and also resets the selection.
        display_info()
        clearinfo()


    End Sub
End Class
