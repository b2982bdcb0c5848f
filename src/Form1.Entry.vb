' Supports the patient entry screen of Form1: it resets the screen for a new record, walks the
' user through the fields with the Enter key, and fills the under-doctor list from the database.
' clearinfo blanks the text fields and calls get_id, which reads the highest id in the data table
' and shows the next one in t_id. get_id and addtounderdr each call module1.Conn_Dbase before
' querying through the shared SQLConn and close it when done. clearinfo also resets the form-level
' sid and index. The KeyDown handlers form one chain of focus moves that leads from t_regno on the
' first tab page to Button1 on the second.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the highest id in the data table plus one. For example, a table whose largest id is
    ''' 41 gives 42, and an empty table gives 1. The result is read from the first column of the
    ''' query's row.
    ''' </summary>
    Private Function get_id() As Integer

        Dim id As Integer = 0

        Dim data_cmd As SqlClient.SqlCommand

        Dim data_reader As SqlClient.SqlDataReader

        ' Conn_Dbase runs before the command is created so that the shared SQLConn is set up
        ' first. SQLConn is closed again before the method returns, so the caller has no
        ' connection to manage.
        module1.Conn_Dbase()

        data_cmd = New SqlClient.SqlCommand("select max(id) from data", SQLConn)

        data_reader = data_cmd.ExecuteReader

        ' An aggregate query with no GROUP BY returns exactly one row, even for an empty table.
        ' The loop therefore runs once, and id stays 0 only if no row comes back at all.
        If data_reader.HasRows Then

            While data_reader.Read

                ' MAX over zero rows yields NULL, not 0. That NULL case is what picks 1 as the
                ' first id.
                If Not IsDBNull(data_reader(0)) Then

                    id = data_reader(0) + 1

                Else

                    id = 1

                End If

            End While

        End If

        SQLConn.Close()

        Return id


    End Function

    ''' <summary>
    ''' Prepares the form for a new record. The text and combo fields are blanked, focus goes to
    ''' t_regno, and t_id gets the next id. c_date, c_doa, c_dod, c_typedate, sex1, sex2, type1 and
    ''' type2 are not touched, so they keep their previous values. No value is ever assigned to the
    ''' result, so it is always 0.
    ''' </summary>
    Private Function clearinfo() As Integer

        module1.Conn_Dbase()

        t_regno.Text = ""

        t_name.Text = ""

        t_addr.Text = ""

        t_age.Text = ""

        c_bgroup.Text = ""

        t_weight.Text = ""

        c_underdr.Text = ""

        c_referredbydr.Text = ""

        t_allergies.Text = ""

        t_history.Text = ""

        c_surgeondr.Text = ""

        c_anaesthetistdr.Text = ""

        c_anaesthetia.Text = ""

        t_hb.Text = ""

        t_esr.Text = ""

        t_tc.Text = ""

        t_ecg.Text = ""

        t_decho.Text = ""

        t_xray.Text = ""

        t_screative.Text = ""

        t_uriner.Text = ""

        t_hiv.Text = ""

        t_f.Text = ""

        t_pp.Text = ""

        t_fandp.Text = ""

        t_treatment.Text = ""

        t_opdon.Text = ""

        c_diagnosis.Text = ""

        c_operation.Text = ""

        t_regno.Focus()


        ' get_id calls Conn_Dbase and closes SQLConn on its own, separately from the call and
        ' close in this method. The integer it returns is converted to text for the box.
        t_id.Text = get_id()

        ' sid and index are form-level fields declared elsewhere. This method sets them to 0 and
        ' -1 as its reset state.
        sid = 0

        index = -1

        SQLConn.Close()

    End Function

    ''' <summary>
    ''' Each KeyDown handler below moves focus only when Enter is pressed; other keys go through
    ''' unchanged. Together they set the Enter order of the form. To change that order, edit the
    ''' target of the handler for the field that comes before the changed spot.
    ''' </summary>
    Private Sub t_regno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_regno.KeyDown

        If e.KeyCode = Keys.Enter Then

            c_date.Focus()

        End If

    End Sub

    Private Sub c_date_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_date.KeyDown

        If e.KeyCode = Keys.Enter Then

            t_name.Focus()

        End If

    End Sub

    Private Sub t_name_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_name.KeyDown
        If e.KeyCode = Keys.Enter Then

            t_addr.Focus()

        End If
    End Sub

    Private Sub t_addr_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_addr.KeyDown
        If e.KeyCode = Keys.Enter Then

            sex1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' sex1 and sex2 both send focus to t_age, so either option leads to the same next field.
    ''' </summary>
    Private Sub sex1_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sex1.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_age.Focus()
        End If
    End Sub


    Private Sub t_sex2_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sex2.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_age.Focus()
        End If
    End Sub

    Private Sub t_age_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_age.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_bgroup.Focus()
        End If
    End Sub

    Private Sub c_bgroup_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_bgroup.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_weight.Focus()
        End If
    End Sub

    Private Sub t_weight_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_weight.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_doa.Focus()
        End If
    End Sub

    Private Sub t_doa_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_doa.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_dod.Focus()
        End If
    End Sub

    Private Sub t_dod_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_dod.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_underdr.Focus()
        End If
    End Sub

    Private Sub c_underdr_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_underdr.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_referredbydr.Focus()
        End If
    End Sub

    Private Sub c_referredbydr_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_referredbydr.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_diagnosis.Focus()
        End If
    End Sub

    Private Sub c_diagnosis_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_diagnosis.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_operation.Focus()
        End If
    End Sub

    Private Sub c_operation_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_operation.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_allergies.Focus()
        End If
    End Sub

    Private Sub t_allergies_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_allergies.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_history.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This is the last field on the first tab. Enter shows the second tab page and hands focus to
    ''' the page rather than to a field inside it.
    ''' </summary>
    Private Sub t_history_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_history.KeyDown
        ' The tab is switched in code here, and setting SelectedTab does not raise
        ' TabControl1.Click. For that reason the first field of the page is not selected on this
        ' path.
        If e.KeyCode = Keys.Enter Then
            TabControl1.SelectedTab = TabPage2
            TabPage2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This handler runs on a click on the tab strip. It puts focus on the first field of the page
    ''' that is now selected: type1 on the second page and t_regno on the first.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        If TabControl1.SelectedTab Is TabPage2 Then
            type1.Select()
        End If

        If TabControl1.SelectedTab Is TabPage1 Then
            t_regno.Focus()
        End If

    End Sub

    ''' <summary>
    ''' type1 and type2 both lead to c_typedate, matching the sex1/sex2 pair on the first page.
    ''' </summary>
    Private Sub t_type1_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles type1.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_typedate.Focus()
        End If
    End Sub

    Private Sub t_type2_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles type2.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_typedate.Focus()
        End If
    End Sub

    Private Sub c_typedate_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_typedate.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_surgeondr.Focus()
        End If
    End Sub

    Private Sub c_surgeondr_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_surgeondr.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_anaesthetistdr.Focus()
        End If
    End Sub

    Private Sub c_anaesthetistdr_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_anaesthetistdr.KeyDown
        If e.KeyCode = Keys.Enter Then
            c_anaesthetia.Focus()
        End If
    End Sub

    Private Sub c_anaesthetia_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles c_anaesthetia.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_hb.Focus()
        End If
    End Sub

    Private Sub t_hb_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_hb.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_esr.Focus()
        End If
    End Sub

    Private Sub t_esr_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_esr.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_tc.Focus()
        End If
    End Sub

    Private Sub t_tc_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_tc.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_ecg.Focus()
        End If
    End Sub

    Private Sub t_ecg_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_ecg.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_decho.Focus()
        End If
    End Sub

    Private Sub t_decho_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_decho.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_xray.Focus()
        End If
    End Sub

    ''' <summary>
    ''' From t_xray the chain goes to t_f, t_pp, t_screative, t_uriner, t_hiv and then t_fandp. This
    ''' is a different order from the one clearinfo uses to blank these boxes.
    ''' </summary>
    Private Sub t_xray_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_xray.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_f.Focus()
        End If
    End Sub

    Private Sub t_f_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_f.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_pp.Focus()
        End If
    End Sub

    Private Sub t_pp_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_pp.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_screative.Focus()
        End If
    End Sub

    Private Sub t_screative_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_screative.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_uriner.Focus()
        End If
    End Sub

    Private Sub t_uriner_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_uriner.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_hiv.Focus()
        End If
    End Sub

    Private Sub t_hiv_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_hiv.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_fandp.Focus()
        End If
    End Sub

    Private Sub t_fandp_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_fandp.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_treatment.Focus()
        End If
    End Sub

    Private Sub t_treatment_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_treatment.KeyDown
        If e.KeyCode = Keys.Enter Then
            t_opdon.Focus()
        End If
    End Sub

    ''' <summary>
    ''' t_opdon is the last field in the chain. Enter moves to Button1 instead of another input.
    ''' </summary>
    Private Sub t_opdon_keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_opdon.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' This is Public, so other forms can call it to refill c_underdr. It loads the name of every
    ''' doctor row whose type is exactly 'Under Dr.', in whatever order the server returns them.
    ''' </summary>
    Public Sub addtounderdr()

        Dim data_cmd As SqlClient.SqlCommand

        Dim data_reader As SqlClient.SqlDataReader

        module1.Conn_Dbase()

        data_cmd = New SqlClient.SqlCommand("SELECT name FROM doctor where type='Under Dr.'", SQLConn)

        data_reader = data_cmd.ExecuteReader

        ' The list is cleared only when the query returns rows. If no doctor has that type, the
        ' items already in c_underdr remain.
        If data_reader.HasRows Then

            c_underdr.Items.Clear()

            While data_reader.Read

                ' Each name is added as a string, so the combo holds plain text and no ids. A name
                ' that appears twice in the table shows up twice.
                c_underdr.Items.Add(data_reader(0).ToString)

            End While

        End If

        ' The reader is closed before the command and the connection are released. This leaves
        ' nothing open on SQLConn for the next Conn_Dbase call.
        data_reader.Close()

        data_cmd.Dispose()

        SQLConn.Dispose()

        SQLConn.Close()

    End Sub

End Class
