' A Windows form for keeping records of doctors (name and type) in a SQL Server table named
' doctor. The field sid holds the id of the record picked in the grid, and index holds that
' record's grid row. While sid is 0 the form is in new-record mode: Button1 inserts and Button3
' refuses to delete. A grid click loads a record and sets sid, which turns Button1 into an update.
' clearinfo and Button4 switch the form back to new-record mode and show the next id, while
' display_info rebuilds the grid rows by hand from a reader.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class doctor

    'form level variable declaration
    Dim sid As Integer = 0
    ''' <summary>
    ''' The grid row of the selected record, or -1 when none. Button3_Click removes this row after a
    ''' delete succeeds.
    ''' </summary>
    Dim index As Integer = -1

    ''' <summary>
    ''' Predicts the next id as max(id) + 1; for example, a largest id of 7 gives 8. The value is
    ''' only displayed, because the insert in Button1_Click does not send an id.
    ''' </summary>
    Private Function get_id() As Integer
        Dim id As Integer = 0

        Conn_Dbase()

        Dim cmd As New SqlCommand("select max(id) from doctor", SQLConn)

        Dim dr1 As SqlDataReader = cmd.ExecuteReader

        If dr1.HasRows Then
            While dr1.Read

                ' MAX over an empty table still returns one row holding NULL, so an empty table
                ' gives 1.
                If Not IsDBNull(dr1.Item(0)) Then

                    id = dr1.Item(0) + 1

                Else

                    id = 1

                End If

            End While

        End If

        SQLConn.Close()

        Return id

    End Function

    ''' <summary>
    ''' Sets sid to 0 and index to -1 as well as blanking the fields, and those two resets are what
    ''' put Button1 back into insert mode and make Button3 ask for a selection.
    ''' </summary>
    Private Function clearinfo() As Integer
        Conn_Dbase()

        'clear field

        doctor_name.Text = ""
        doctor_type.Text = ""

        doctor_name.Focus()


        doctor_id.Text = get_id()

        sid = 0
        index = -1
        SQLConn.Close()
    End Function

#Region "enter to tab"

    Private Sub doctor_id_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles doctor_id.KeyDown
        If e.KeyCode = Keys.Enter Then
            doctor_name.Focus()
        End If
    End Sub


    Private Sub doctor_name_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles doctor_name.KeyDown
        If e.KeyCode = Keys.Enter Then
            doctor_type.Focus()
        End If
    End Sub

    Private Sub doctor_type_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles doctor_type.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Both table adapters fill their datasets before the next id is shown, so the grid starts out
    ''' bound to the current table contents.
    ''' </summary>
    Private Sub doctor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.DoctorTableAdapter1.Fill(Me.DoctorDataSet2.doctor)
        Me.DoctorTableAdapter.Fill(Me.DoctorDataSet1.doctor)

        Conn_Dbase()

        'display next id number
        doctor_id.Text = get_id()

        'set focus
        doctor_name.Focus()
        SQLConn.Close()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Conn_Dbase()

        Try
            ' sid is non-zero only after a grid click loaded a record, so this choice decides
            ' between a new row and an edit.
            If sid = 0 Then
                Dim cmd As New SqlCommand("insert into doctor(name,type) values(@name,@type)", SQLConn)
                cmd.Parameters.Add("@name", SqlDbType.VarChar).Value = doctor_name.Text.Trim
                cmd.Parameters.Add("@type", SqlDbType.VarChar).Value = doctor_type.Text.Trim
                cmd.ExecuteNonQuery()
            Else
                ' The update targets the id shown in the doctor_id box, which the grid click
                ' filled from the database. Text that is not a number makes Integer.Parse throw,
                ' and the Catch below handles it.
                Dim cmd As New SqlCommand("update doctor set name=@name,type=@type where id=" & Integer.Parse(doctor_id.Text), SQLConn)
                cmd.Parameters.Add("@name", SqlDbType.VarChar).Value = doctor_name.Text.Trim
                cmd.Parameters.Add("@type", SqlDbType.VarChar).Value = doctor_type.Text.Trim
                cmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' A failed save keeps the fields as typed.
            SQLConn.Close()
            Exit Sub
        End Try

        ' This line is reached only after a successful save, because the Catch exits early.
        Me.DoctorTableAdapter.Fill(Me.DoctorDataSet1.doctor)

        ' The grid is filled by hand, so it is listed again to show the saved doctor.
        display_info()
        clearinfo()

        SQLConn.Close()
    End Sub

    ''' <summary>
    ''' With no record selected, the handler warns the user and resets the form without touching the
    ''' database.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If sid = 0 Then
            MsgBox("Please,select record to delete", MsgBoxStyle.Information, "Doctor")
            clearinfo()
        Else
            'display message box if truth then proceed delete process
            If MsgBox("Are you sure you want to delete the selected record ", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Confirm Delete") = MsgBoxResult.Yes Then
                If sid = 0 Then
                Else
                    Try
                        Conn_Dbase()
                        Dim cmd As New SqlCommand("delete from doctor where id=" & sid, SQLConn)
                        cmd.ExecuteNonQuery()
                        'delete the selected row once the record is gone
                        DataGridView1.Rows.RemoveAt(index)
                        cmd.Dispose()
                        SQLConn.Dispose()
                        SQLConn.Close()
                        ' Clearing sid after the delete stops a second press from targeting the
                        ' same id.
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
            ' Whether the user answered Yes or No and whether the delete succeeded, the form
            ' returns to new-record mode and the dataset is refilled.
            clearinfo()


            Me.DoctorTableAdapter.Fill(Me.DoctorDataSet1.doctor)

        End If

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Conn_Dbase()
        clearinfo()
        SQLConn.Close()

    End Sub

    ''' <summary>
    ''' Rows are cleared and added one at a time, with i tracking the row just added. Table columns
    ''' 0 to 2 are copied by position into grid cells 0 to 2, so the column order of doctor must
    ''' match the grid.
    ''' </summary>
    Sub display_info()
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        Try
            Conn_Dbase()
            Dim i As Integer = 0
            Dim cmd As New SqlCommand("select * from doctor", SQLConn)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.HasRows Then
                While dr.Read
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(i).Cells(0).Value = dr(0).ToString
                    DataGridView1.Rows(i).Cells(1).Value = dr(1).ToString
                    DataGridView1.Rows(i).Cells(2).Value = dr(2).ToString

                    i = i + 1
                End While

            End If
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try


    End Sub

    Private Sub DataGridView1_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

            ' rowCount is the index of the last grid row. For example, a grid with 4 rows gives 3,
            ' so clicking row 3 resets the form instead of loading a record.
            Dim rowCount = DataGridView1.Rows.Count - 1
            If rowCount = e.RowIndex Then
                sid = 0
                index = -1
                Button4_Click(sender, e)

                Exit Sub
            ElseIf rowCount = -1 Then
                sid = 0
                index = -1

                Exit Sub
            End If


            index = DataGridView1.CurrentRow.Index

            ' A header click reports RowIndex -1. That case undoes the index just taken from
            ' CurrentRow and leaves sid unchanged.
            If e.RowIndex = -1 Then
                index = -1
                Exit Sub
            End If

            ' Only the id is read from the grid. The fields are then reloaded from the database,
            ' so they show the stored values even if the grid is out of date.
            sid = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            Conn_Dbase()

            Dim cmd1 As New SqlCommand("select * from doctor where id=" & sid, SQLConn)

            Dim dr1 As SqlDataReader = cmd1.ExecuteReader

            If dr1.HasRows Then
                While dr1.Read

                    doctor_id.Text = dr1(0).ToString
                    doctor_name.Text = dr1(1).ToString
                    doctor_type.Text = dr1(2).ToString

                End While
            End If

            SQLConn.Close()
        Catch ex As Exception

            MsgBox(ex.ToString)
            SQLConn.Close()

        End Try


        doctor_name.Focus()
    End Sub

    ''' <summary>
    ''' Shows only the exception message, whereas the other handlers show the full ex.ToString text.
    ''' </summary>
    Private Sub FillByToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.DoctorTableAdapter.FillBy(Me.DoctorDataSet1.doctor)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub DoctorBindingSource1_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles DoctorBindingSource1.CurrentChanged

    End Sub

    ''' <summary>
    ''' Reloads the grid from the table, then clears the form into new-record mode.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        display_info()
        clearinfo()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
