' Keeps patient case records in the SQL Server table "data" behind this form. It fills the doctor,
' operation and diagnosis combo boxes from lookup tables, and saves the form fields as a new row
' or over the loaded row. It also deletes the loaded row, lists rows in DataGridView1 (all of them
' or one day's), and loads a clicked row back into the fields. Each handler calls Conn_Dbase and
' then uses and closes the shared SQLConn. The shared fields sid and index carry the selection: a
' grid cell click sets them, Save and Delete read them, and New, Delete and a click on the last
' grid row reset them to 0 and -1.
Imports System.Drawing.Printing
Imports System.Data.Sql
Imports System.Data.SqlClient

Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "autofill"

    ''' <summary>
    ''' Fills c_referredbydr with every doctor name whose type is exactly 'Referred By Dr.'. The
    ''' list is cleared only when the query returns rows, so an empty result leaves the earlier
    ''' items in the box. The reader is closed before the command and connection are released.
    ''' </summary>
    Sub addtoreferredbydr()
        Call Conn_Dbase()
        Dim com As New SqlCommand("SELECT name FROM doctor where type='Referred By Dr.'", SQLConn)
        Dim dr As SqlDataReader

        dr = com.ExecuteReader()
        If (dr.HasRows) = True Then
            c_referredbydr.Items.Clear()
            While dr.Read
                c_referredbydr.Items.Add(dr.Item(0).ToString)
            End While
        End If
        dr.Close()
        com.Dispose()
        SQLConn.Dispose()
        SQLConn.Close()

    End Sub
    ''' <summary>
    ''' Same pattern as addtoreferredbydr, for type 'Surgeon Dr.' into c_surgeondr. With no matching
    ''' rows, the old items stay.
    ''' </summary>
    Sub addsurgeondr()
        Call Conn_Dbase()
        Dim com As New SqlCommand("SELECT name FROM doctor WHERE type = 'Surgeon Dr.'", SQLConn)
        Dim dr As SqlDataReader

        dr = com.ExecuteReader()
        If (dr.HasRows) = True Then
            c_surgeondr.Items.Clear()
            While dr.Read
                c_surgeondr.Items.Add(dr.Item(0).ToString)
            End While
        End If
        dr.Close()
        com.Dispose()
        SQLConn.Dispose()
        SQLConn.Close()


    End Sub
    ''' <summary>
    ''' Same pattern, for type 'Anaesthetist Dr.' into c_anaesthetistdr.
    ''' </summary>
    Sub addanaesthetistdr()
        Call Conn_Dbase()
        Dim com As New SqlCommand("SELECT name FROM doctor WHERE type = 'Anaesthetist Dr.'", SQLConn)
        Dim dr As SqlDataReader

        dr = com.ExecuteReader()
        If (dr.HasRows) = True Then
            c_anaesthetistdr.Items.Clear()
            While dr.Read
                c_anaesthetistdr.Items.Add(dr.Item(0).ToString)
            End While
        End If
        dr.Close()
        com.Dispose()
        SQLConn.Dispose()
        SQLConn.Close()


    End Sub
    ''' <summary>
    ''' Loads every name in the operation table, with no type filter, into c_operation, clearing it
    ''' only when rows come back.
    ''' </summary>
    Sub addtooperation()
        Call Conn_Dbase()
        Dim com As New SqlCommand("SELECT name FROM operation", SQLConn)
        Dim dr As SqlDataReader

        dr = com.ExecuteReader()
        If (dr.HasRows) = True Then
            c_operation.Items.Clear()
            While dr.Read
                c_operation.Items.Add(dr.Item(0).ToString)
            End While
        End If
        dr.Close()
        com.Dispose()
        SQLConn.Dispose()
        SQLConn.Close()

    End Sub
    ''' <summary>
    ''' Loads every name from the diagnosis1 table into c_diagnosis, with the same
    ''' clear-only-on-rows rule.
    ''' </summary>
    Sub addtodiagnosis()
        Call Conn_Dbase()
        Dim com As New SqlCommand("SELECT name FROM diagnosis1", SQLConn)
        Dim dr As SqlDataReader

        dr = com.ExecuteReader()
        If (dr.HasRows) = True Then
            c_diagnosis.Items.Clear()
            While dr.Read
                c_diagnosis.Items.Add(dr.Item(0).ToString)
            End While
        End If
        dr.Close()
        com.Dispose()
        SQLConn.Dispose()
        SQLConn.Close()

    End Sub
#End Region


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DoctorDataSet5.data is the set that Save and Delete refill after they change the table.
        Me.DataTableAdapter.Fill(Me.DoctorDataSet5.data)
        Me.DoctorTableAdapter.Fill(Me.DoctorDataSet1.doctor)
        Conn_Dbase()

        ' t_id must hold digit text, because Save in update mode and the report update both pass
        ' it through Integer.Parse.
        t_id.Text = get_id()
        t_regno.Focus()
        ' These defaults matter because Save writes sex2 or type2 whenever sex1 or type1 is
        ' unchecked, so a form with neither checked would still save the second option.
        sex1.Checked = True
        type1.Checked = True
        addtounderdr()
        addtoreferredbydr()
        addsurgeondr()
        addanaesthetistdr()
        addtodiagnosis()
        addtooperation()
        SQLConn.Close()
    End Sub


    ''' <summary>
    ''' Saves the form. With sid at 0 it inserts a new row. Otherwise it updates the row whose id is
    ''' in t_id, which CellClick fills from the same row it takes sid from. On success the grid data
    ''' is refilled, the form is cleared and the report table gets t_id.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call Conn_Dbase()
        Try
            '>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>insert record<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
            If sid = 0 Then
                ' The 35 columns are listed without id. CellClick reads a row back by position,
                ' with id at item 0 and these 35 columns at items 1 to 35 in this same order, so
                ' adding or reordering a column must be done in both places.
                Dim cmd1 As New SqlCommand("insert into data(regno,date,name,addr,sex,age,bgroup,weight,doa,dod,underdr,referredbydr,diagnosis,operation,allergies,history,type,typedate,surgeondr,anaesthetistdr,anaesthetia,hb,esr,tc,ecg,decho,xray,screative,uriner,hiv,f,pp,fandp,treatment,opdon) values(@regno,@date,@name,@addr,@sex,@age,@bgroup,@weight,@doa,@dod,@underdr,@referredbydr,@diagnosis,@operation,@allergies,@history,@type,@typedate,@surgeondr,@anaesthetistdr,@anaesthetia,@hb,@esr,@tc,@ecg,@decho,@xray,@screative,@uriner,@hiv,@f,@pp,@fandp,@treatment,@opdon)", SQLConn)
                ' Text fields are trimmed and sent as VarChar, age and weight included. Only the
                ' pickers c_date, c_doa, c_dod and c_typedate go as DateTime.
                cmd1.Parameters.Add("@regno", SqlDbType.VarChar).Value = t_regno.Text.Trim
                cmd1.Parameters.Add("@date", SqlDbType.DateTime).Value = c_date.Value
                cmd1.Parameters.Add("@name", SqlDbType.VarChar).Value = t_name.Text.Trim
                cmd1.Parameters.Add("@addr", SqlDbType.VarChar).Value = t_addr.Text.Trim
                ' The radio button's Text is stored. CellClick checks sex1 again only when the
                ' stored text is "M", so sex1.Text must be "M" for a record to reload as saved.
                If sex1.Checked = True Then
                    cmd1.Parameters.Add("@sex", SqlDbType.VarChar).Value = sex1.Text
                Else
                    cmd1.Parameters.Add("@sex", SqlDbType.VarChar).Value = sex2.Text
                End If
                cmd1.Parameters.Add("@age", SqlDbType.VarChar).Value = t_age.Text.Trim
                cmd1.Parameters.Add("@bgroup", SqlDbType.VarChar).Value = c_bgroup.Text.Trim
                cmd1.Parameters.Add("@weight", SqlDbType.VarChar).Value = t_weight.Text.Trim
                cmd1.Parameters.Add("@doa", SqlDbType.DateTime).Value = c_doa.Value
                cmd1.Parameters.Add("@dod", SqlDbType.DateTime).Value = c_dod.Value
                cmd1.Parameters.Add("@underdr", SqlDbType.VarChar).Value = c_underdr.Text.Trim
                cmd1.Parameters.Add("@referredbydr", SqlDbType.VarChar).Value = c_referredbydr.Text.Trim
                cmd1.Parameters.Add("@diagnosis", SqlDbType.VarChar).Value = c_diagnosis.Text.Trim
                cmd1.Parameters.Add("@operation", SqlDbType.VarChar).Value = c_operation.Text.Trim
                cmd1.Parameters.Add("@allergies", SqlDbType.VarChar).Value = t_allergies.Text.Trim
                cmd1.Parameters.Add("@history", SqlDbType.VarChar).Value = t_history.Text.Trim
                ' As with sex, CellClick checks type1 only for the stored text "Treatment Given",
                ' so type1.Text must match it.
                If type1.Checked = True Then
                    cmd1.Parameters.Add("@type", SqlDbType.VarChar).Value = type1.Text
                Else
                    cmd1.Parameters.Add("@type", SqlDbType.VarChar).Value = type2.Text
                End If
                cmd1.Parameters.Add("@typedate", SqlDbType.DateTime).Value = c_typedate.Value
                cmd1.Parameters.Add("@surgeondr", SqlDbType.VarChar).Value = c_surgeondr.Text.Trim
                cmd1.Parameters.Add("@anaesthetistdr", SqlDbType.VarChar).Value = c_anaesthetistdr.Text.Trim
                cmd1.Parameters.Add("@anaesthetia", SqlDbType.VarChar).Value = c_anaesthetia.Text.Trim
                cmd1.Parameters.Add("@hb", SqlDbType.VarChar).Value = t_hb.Text.Trim
                cmd1.Parameters.Add("@esr", SqlDbType.VarChar).Value = t_esr.Text.Trim
                cmd1.Parameters.Add("@tc", SqlDbType.VarChar).Value = t_tc.Text.Trim
                cmd1.Parameters.Add("@ecg", SqlDbType.VarChar).Value = t_ecg.Text.Trim
                cmd1.Parameters.Add("@decho", SqlDbType.VarChar).Value = t_decho.Text.Trim
                cmd1.Parameters.Add("@xray", SqlDbType.VarChar).Value = t_xray.Text.Trim
                cmd1.Parameters.Add("@screative", SqlDbType.VarChar).Value = t_screative.Text.Trim
                cmd1.Parameters.Add("@uriner", SqlDbType.VarChar).Value = t_uriner.Text.Trim
                cmd1.Parameters.Add("@hiv", SqlDbType.VarChar).Value = t_hiv.Text.Trim
                cmd1.Parameters.Add("@f", SqlDbType.VarChar).Value = t_f.Text.Trim
                cmd1.Parameters.Add("@pp", SqlDbType.VarChar).Value = t_pp.Text.Trim
                cmd1.Parameters.Add("@fandp", SqlDbType.VarChar).Value = t_fandp.Text.Trim
                cmd1.Parameters.Add("@treatment", SqlDbType.VarChar).Value = t_treatment.Text.Trim
                cmd1.Parameters.Add("@opdon", SqlDbType.VarChar).Value = t_opdon.Text.Trim
                cmd1.ExecuteNonQuery()
            Else
                '>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>update record<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
                Dim cmd As New SqlCommand("update data set regno=@regno,date=@date,name=@name,addr=@addr,sex=@sex,age=@age,bgroup=@bgroup,weight=@weight,doa=@doa,dod=@dod,underdr=@underdr,referredbydr=@referredbydr,diagnosis=@diagnosis,operation=@operation,allergies=@allergies,history=@history,type=@type,typedate=@typedate,surgeondr=@surgeondr,anaesthetistdr=@anaesthetistdr,anaesthetia=@anaesthetia,hb=@hb,esr=@esr,tc=@tc,ecg=@ecg,decho=@decho,xray=@xray,screative=@screative,uriner=@uriner,hiv=@hiv,f=@f,pp=@pp,fandp=@fandp,treatment=@treatment,opdon=@opdon where id=" & Integer.Parse(t_id.Text), SQLConn)
                ' Same 35 parameters and sources as the insert branch. A change to one branch has
                ' to be made in the other.
                cmd.Parameters.Add("@regno", SqlDbType.VarChar).Value = t_regno.Text.Trim
                cmd.Parameters.Add("@date", SqlDbType.DateTime).Value = c_date.Value
                cmd.Parameters.Add("@name", SqlDbType.VarChar).Value = t_name.Text.Trim
                cmd.Parameters.Add("@addr", SqlDbType.VarChar).Value = t_addr.Text.Trim
                If sex1.Checked = True Then
                    cmd.Parameters.Add("@sex", SqlDbType.VarChar).Value = sex1.Text
                Else
                    cmd.Parameters.Add("@sex", SqlDbType.VarChar).Value = sex2.Text
                End If
                cmd.Parameters.Add("@age", SqlDbType.VarChar).Value = t_age.Text.Trim
                cmd.Parameters.Add("@bgroup", SqlDbType.VarChar).Value = c_bgroup.Text.Trim
                cmd.Parameters.Add("@weight", SqlDbType.VarChar).Value = t_weight.Text.Trim
                cmd.Parameters.Add("@doa", SqlDbType.DateTime).Value = c_doa.Value
                cmd.Parameters.Add("@dod", SqlDbType.DateTime).Value = c_dod.Value
                cmd.Parameters.Add("@underdr", SqlDbType.VarChar).Value = c_underdr.Text.Trim
                cmd.Parameters.Add("@referredbydr", SqlDbType.VarChar).Value = c_referredbydr.Text.Trim
                cmd.Parameters.Add("@diagnosis", SqlDbType.VarChar).Value = c_diagnosis.Text.Trim
                cmd.Parameters.Add("@operation", SqlDbType.VarChar).Value = c_operation.Text.Trim
                cmd.Parameters.Add("@allergies", SqlDbType.VarChar).Value = t_allergies.Text.Trim
                cmd.Parameters.Add("@history", SqlDbType.VarChar).Value = t_history.Text.Trim
                If type1.Checked = True Then
                    cmd.Parameters.Add("@type", SqlDbType.VarChar).Value = type1.Text
                Else
                    cmd.Parameters.Add("@type", SqlDbType.VarChar).Value = type2.Text
                End If
                cmd.Parameters.Add("@typedate", SqlDbType.DateTime).Value = c_typedate.Value
                cmd.Parameters.Add("@surgeondr", SqlDbType.VarChar).Value = c_surgeondr.Text.Trim
                cmd.Parameters.Add("@anaesthetistdr", SqlDbType.VarChar).Value = c_anaesthetistdr.Text.Trim
                cmd.Parameters.Add("@anaesthetia", SqlDbType.VarChar).Value = c_anaesthetia.Text.Trim
                cmd.Parameters.Add("@hb", SqlDbType.VarChar).Value = t_hb.Text.Trim
                cmd.Parameters.Add("@esr", SqlDbType.VarChar).Value = t_esr.Text.Trim
                cmd.Parameters.Add("@tc", SqlDbType.VarChar).Value = t_tc.Text.Trim
                cmd.Parameters.Add("@ecg", SqlDbType.VarChar).Value = t_ecg.Text.Trim
                cmd.Parameters.Add("@decho", SqlDbType.VarChar).Value = t_decho.Text.Trim
                cmd.Parameters.Add("@xray", SqlDbType.VarChar).Value = t_xray.Text.Trim
                cmd.Parameters.Add("@screative", SqlDbType.VarChar).Value = t_screative.Text.Trim
                cmd.Parameters.Add("@uriner", SqlDbType.VarChar).Value = t_uriner.Text.Trim
                cmd.Parameters.Add("@hiv", SqlDbType.VarChar).Value = t_hiv.Text.Trim
                cmd.Parameters.Add("@f", SqlDbType.VarChar).Value = t_f.Text.Trim
                cmd.Parameters.Add("@pp", SqlDbType.VarChar).Value = t_pp.Text.Trim
                cmd.Parameters.Add("@fandp", SqlDbType.VarChar).Value = t_fandp.Text.Trim
                cmd.Parameters.Add("@treatment", SqlDbType.VarChar).Value = t_treatment.Text.Trim
                cmd.Parameters.Add("@opdon", SqlDbType.VarChar).Value = t_opdon.Text.Trim
                cmd.ExecuteNonQuery()
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' A failed save keeps the form as typed, so nothing entered is lost.
            SQLConn.Close()
            Exit Sub
        End Try
        ' Reached only when the insert or update succeeded: the adapter data is reloaded and the
        ' fields cleared before the report update.
        Me.DataTableAdapter.Fill(Me.DoctorDataSet5.data)
        Call clearinfo()
        SQLConn.Close()

        '>>>>>>>>>>>>>>>>>>>>>>>>>adding data id into report table as id for default report generation<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        Call Conn_Dbase()
        Try
            ' The statement has no WHERE, so every row in the report table gets this id. t_id is
            ' parsed to an integer before being joined into the text, so a bad value throws and
            ' the Catch below shows it.
            Dim cmd2 As New SqlCommand("update report set id=" & Integer.Parse(t_id.Text), SQLConn)
            cmd2.Parameters.Add("@id", SqlDbType.VarChar).Value = t_id.Text.Trim
            cmd2.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        SQLConn.Close()

    End Sub

    ''' <summary>
    ''' Deletes the row loaded by the last grid click. With sid at 0 it only asks for a selection.
    ''' Yes deletes; No and Cancel only reset index. After any answer the form is cleared and the
    ''' adapter data reloaded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If sid = 0 Then
            MsgBox("Please,select record to delete", MsgBoxStyle.Information, "Case Paper Register")
            Exit Sub
        End If
        Dim result As Long
        result = MsgBox("Are you sure you want to delete the selected record ", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Confirm Delete")
        If result = vbYes Then
            If sid <> 0 Then
                Try
                    Call Conn_Dbase()
                    ' The id comes from sid, not from t_id, so the deleted row is the clicked one
                    ' even if t_id was edited since.
                    Dim cmd As New SqlCommand("delete from data where id=" & sid, SQLConn)
                    cmd.ExecuteNonQuery()
                    ' The grid row goes once the record is gone; the row index was set by the last
                    ' cell click.
                    DataGridView1.Rows.RemoveAt(index)
                    cmd.Dispose()
                    SQLConn.Dispose()
                    SQLConn.Close()
                    ' Resetting sid here makes the next Save insert instead of updating an id that
                    ' no longer exists.
                    sid = 0
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    SQLConn.Close()
                End Try
            End If
            ' index is -1 after every answer, so a later delete needs a fresh cell click to set
            ' the grid row again.
            index = -1
        Else
            index = -1
        End If
        Call clearinfo()
        Me.DataTableAdapter.Fill(Me.DoctorDataSet5.data)
    End Sub

    ''' <summary>
    ''' Starts a new record: fields cleared, a new t_id from get_id, and sid 0 so Save inserts.
    ''' index -1 means no grid row is tied to the form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call Conn_Dbase()
        clearinfo()
        t_regno.Focus()
        t_id.Text = get_id()
        sid = 0
        index = -1
        SQLConn.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call Conn_Dbase()
        Try
            ' Sets the id column of every report row to t_id before the report form is shown, so
            ' it runs with the current record's id. A non-numeric t_id throws and is shown, and
            ' the form still opens.
            Dim cmd2 As New SqlCommand("update report set id=" & Integer.Parse(t_id.Text), SQLConn)
            cmd2.Parameters.Add("@id", SqlDbType.VarChar).Value = t_id.Text.Trim
            cmd2.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        SQLConn.Close()
        My.Forms.report.Show()
    End Sub


    Sub display_info()
        'This sub refills the grid with all records
        DataGridView1.Rows.Clear()
        ' Rows are added one by one and filled through the counter row. This works because the
        ' grid was just cleared, so the nth Rows.Add gives index n.
        DataGridView1.Refresh()
        Dim row As Integer
        Dim com As SqlCommand
        Dim reader As SqlDataReader

        Try
            Call Conn_Dbase()
            row = 0
            ' Cell 0 must stay the id, since CellClick takes sid from Cells(0) of the clicked row.
            ' The other seven columns are display only.
            com = New SqlCommand("select id,regno,date,name,doa,dod,diagnosis,operation from data", SQLConn)
            reader = com.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(row).Cells(0).Value = reader.Item(0).ToString
                    DataGridView1.Rows(row).Cells(1).Value = reader.Item(1).ToString
                    DataGridView1.Rows(row).Cells(2).Value = reader.Item(2).ToString
                    DataGridView1.Rows(row).Cells(3).Value = reader.Item(3).ToString
                    DataGridView1.Rows(row).Cells(4).Value = reader.Item(4).ToString
                    DataGridView1.Rows(row).Cells(5).Value = reader.Item(5).ToString
                    DataGridView1.Rows(row).Cells(6).Value = reader.Item(6).ToString
                    DataGridView1.Rows(row).Cells(7).Value = reader.Item(7).ToString
                    row += 1
                End While

            End If
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the clicked row into the form and sets sid and index. The checks run in order. A click
    ''' on the last grid row acts like New. An empty grid leaves nothing selected. A header click
    ''' (RowIndex -1) clears index. For example, with 0 rows, totalrow is -1, so a header click
    ''' matches the first check and runs Button4_Click.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        'the clicked row gives the id of the record to show
        Dim totalrow As Integer
        Dim com As SqlCommand
        Dim reader As SqlDataReader
        Try
            totalrow = DataGridView1.Rows.Count - 1
            If totalrow = e.RowIndex Then
                sid = 0
                index = -1
                Button4_Click(sender, e)
                Exit Sub
            End If

            If totalrow = -1 Then
                sid = 0
                index = -1
                Exit Sub
            End If
            ' index is set from CurrentRow before the header check. Delete later uses it with
            ' Rows.RemoveAt.
            index = DataGridView1.CurrentRow.Index
            If e.RowIndex = -1 Then
                index = -1
                Exit Sub
            End If


            sid = DataGridView1.Rows(e.RowIndex).Cells(0).Value
            'display info
            Call Conn_Dbase()
            ' The row is read by position with select *, so the item numbers below depend on the
            ' table's column order: id first, then the 35 columns in Save's order.
            com = New SqlCommand("select * from data where id=" & sid, SQLConn)
            reader = com.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    t_id.Text = reader.Item(0).ToString
                    t_regno.Text = reader.Item(1).ToString
                    ' The picker is set straight from the column. A null date throws on this
                    ' assignment, the Catch shows it, and the fields after this point keep their
                    ' earlier values.
                    c_date.Value = reader.Item(2)
                    t_name.Text = reader.Item(3).ToString
                    t_addr.Text = reader.Item(4).ToString
                    ' Only the exact text "M" checks sex1. Any other stored value, empty included,
                    ' checks sex2.
                    If reader.Item(5).ToString = "M" Then
                        sex1.Checked = True
                    Else
                        sex2.Checked = True
                    End If
                    t_age.Text = reader.Item(6).ToString
                    c_bgroup.Text = reader.Item(7).ToString
                    t_weight.Text = reader.Item(8).ToString
                    c_doa.Value = reader.Item(9)
                    c_dod.Value = reader.Item(10)
                    c_underdr.Text = reader.Item(11).ToString
                    c_referredbydr.Text = reader.Item(12).ToString
                    c_diagnosis.Text = reader.Item(13).ToString
                    c_operation.Text = reader.Item(14).ToString
                    t_allergies.Text = reader.Item(15).ToString
                    t_history.Text = reader.Item(16).ToString
                    ' Only the exact text "Treatment Given" checks type1. Anything else checks
                    ' type2.
                    If reader.Item(17).ToString = "Treatment Given" Then
                        type1.Checked = True
                    Else
                        type2.Checked = True
                    End If
                    c_typedate.Value = reader.Item(18)
                    c_surgeondr.Text = reader.Item(19).ToString
                    c_anaesthetistdr.Text = reader.Item(20).ToString
                    c_anaesthetia.Text = reader.Item(21).ToString
                    t_hb.Text = reader.Item(22).ToString
                    t_esr.Text = reader.Item(23).ToString
                    t_tc.Text = reader.Item(24).ToString
                    t_ecg.Text = reader.Item(25).ToString
                    t_decho.Text = reader.Item(26).ToString
                    t_xray.Text = reader.Item(27).ToString
                    t_screative.Text = reader.Item(28).ToString
                    t_uriner.Text = reader.Item(29).ToString
                    t_hiv.Text = reader.Item(30).ToString
                    t_f.Text = reader.Item(31).ToString
                    t_pp.Text = reader.Item(32).ToString
                    t_fandp.Text = reader.Item(33).ToString
                    t_treatment.Text = reader.Item(34).ToString
                    t_opdon.Text = reader.Item(35).ToString


                End While

            End If
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try
        ' Runs after a load or an error, so typing resumes in the Reg No field.
        t_regno.Focus()
    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByToolStripButton.Click
        Try
            ' Runs the adapter's FillBy query into the same DoctorDataSet5.data table that Load
            ' and Save fill. A failure shows only the exception message.
            Me.DataTableAdapter.FillBy(Me.DoctorDataSet5.data)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        t_regno.Focus()
        ' Only the first paint, as the form shows, puts the cursor in Reg No; later repaints leave
        ' it in the field being typed in.
        RemoveHandler Panel2.Paint, AddressOf Panel2_Paint
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'this function clears the grid view, calls the display sub and updates the grid with all the updated info in table
        'So user need not manually click on any other button to view the updated info.
        Call display_info()
        ' The form is cleared after the grid reload, so no loaded record stays on screen.
        Call clearinfo()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'reload the combobox lists from the database
        Call addtounderdr()
        Call addtoreferredbydr()
        Call addsurgeondr()
        Call addanaesthetistdr()
        Call addtodiagnosis()
        Call addtooperation()
        ' The fields are cleared after the lists reload. Each list keeps its old items if its
        ' query returned no rows.
        Call clearinfo()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        'to choose one particular day and view records of that particular day
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()
        Dim row As Integer
        Dim com As SqlCommand
        Dim reader As SqlDataReader

        Try
            Call Conn_Dbase()
            row = 0
            ' In SQL Server, a datetime cast to FLOAT is a count of days with the time of day as
            ' the fraction. FLOOR drops the fraction, so a stored noon value, x.5, becomes x,
            ' midnight of the same day, and compares equal to @day.
            com = New SqlCommand("select id,regno,date,name,doa,dod,diagnosis,operation from data where CAST(FLOOR(CAST(date as FLOAT))AS DATETIME)=@day", SQLConn)
            ' @day goes as a datetime at midnight of the picked day, so the time of day set in the
            ' picker has no effect and the server reads no date text in the client's order.
            com.Parameters.Add("@day", SqlDbType.DateTime).Value = DateTimePicker1.Value.Date
            reader = com.ExecuteReader
            If reader.HasRows = True Then
                While reader.Read
                    ' Filled the same way as display_info, so CellClick still finds the id in cell
                    ' 0 of a filtered grid.
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(row).Cells(0).Value = reader.Item(0).ToString
                    DataGridView1.Rows(row).Cells(1).Value = reader.Item(1).ToString
                    DataGridView1.Rows(row).Cells(2).Value = reader.Item(2).ToString
                    DataGridView1.Rows(row).Cells(3).Value = reader.Item(3).ToString
                    DataGridView1.Rows(row).Cells(4).Value = reader.Item(4).ToString
                    DataGridView1.Rows(row).Cells(5).Value = reader.Item(5).ToString
                    DataGridView1.Rows(row).Cells(6).Value = reader.Item(6).ToString
                    DataGridView1.Rows(row).Cells(7).Value = reader.Item(7).ToString
                    row += 1
                End While

            End If
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            ' CheckedChanged also fires when RadioButton1 is unchecked by another button in its
            ' group, so GroupBox1 is disabled then and enabled only while RadioButton1 is checked.
            If RadioButton1.Checked = True Then
                GroupBox1.Enabled = True
            Else
                GroupBox1.Enabled = False
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
