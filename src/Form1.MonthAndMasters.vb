' Lists this year's records for a chosen month in a grid, and opens lookup forms for doctors,
' diagnoses, operations, tablets and doses. Choosing a month in ComboBox1 triggers the handler
' that queries the data table and refills DataGridView1. Checking RadioButton2 enables GroupBox2
' and moves ComboBox1 to the current month, which fires that same reload. The refresh button
' rebinds the tablet and dose combo boxes from RecordSearch results.
Imports System.Data.SqlClient


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes sure ComboBox1 holds a month and that its index matches the month name. For example,
    ''' with empty text in March, Now.Month is 3, so index 2 is selected. A name matching no case
    ''' leaves the index unchanged. Assigning an index different from the current one raises
    ''' SelectedIndexChanged, which reloads the grid.
    ''' </summary>
    Public Sub selectedindexcheck()
        Dim m As String
        m = ComboBox1.Text
        If m = "" Then
            ComboBox1.SelectedIndex = Now.Month - 1
            m = ComboBox1.Text

        End If
        Select Case m
            Case "January"
                ComboBox1.SelectedIndex = 0
            Case "February"
                ComboBox1.SelectedIndex = 1
            Case "March"
                ComboBox1.SelectedIndex = 2
            Case "April"
                ComboBox1.SelectedIndex = 3
            Case "May"
                ComboBox1.SelectedIndex = 4
            Case "June"
                ComboBox1.SelectedIndex = 5
            Case "July"
                ComboBox1.SelectedIndex = 6
            Case "August"
                ComboBox1.SelectedIndex = 7
            Case "September"
                ComboBox1.SelectedIndex = 8
            Case "Octomber"
                ComboBox1.SelectedIndex = 9
            Case "November"
                ComboBox1.SelectedIndex = 10
            Case "December"
                ComboBox1.SelectedIndex = 11
        End Select
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Clearing first keeps the row counter i below in step with the grid's row indexes, since
        ' each Rows.Add appends after the previous row.
        DataGridView1.Rows.Clear()
        DataGridView1.Refresh()

        Try
            Call Conn_Dbase()
            ' Index is zero-based and SQL months are one-based; for example, index 9 filters
            ' MONTH(typedate)=10. The year always comes from the server clock, so earlier years
            ' cannot be shown.
            Dim sql = "select id,regno,date,name,doa,dod,diagnosis,operation from data where YEAR(typedate)=YEAR(GETDATE()) and MONTH(typedate)=" & ComboBox1.SelectedIndex + 1

            Dim com As New SqlCommand(sql, SQLConn)
            Dim reader As SqlDataReader
            Dim i As Integer = 0
            reader = com.ExecuteReader

            If reader.HasRows Then
                While reader.Read
                    DataGridView1.Rows.Add()
                    ' Columns are copied by position in the select order. ToString turns a
                    ' database null into an empty cell.
                    DataGridView1.Rows(i).Cells(0).Value = reader(0).ToString
                    DataGridView1.Rows(i).Cells(1).Value = reader(1).ToString
                    DataGridView1.Rows(i).Cells(2).Value = reader(2).ToString
                    DataGridView1.Rows(i).Cells(3).Value = reader(3).ToString
                    DataGridView1.Rows(i).Cells(4).Value = reader(4).ToString
                    DataGridView1.Rows(i).Cells(5).Value = reader(5).ToString
                    DataGridView1.Rows(i).Cells(6).Value = reader(6).ToString
                    DataGridView1.Rows(i).Cells(7).Value = reader(7).ToString
                    i = i + 1


                End While

            End If

            ' The connection is closed on both the success and the error path, so the next month
            ' change can call Conn_Dbase again.
            SQLConn.Close()


        Catch ex As Exception
            ' Shows the full exception text, including the stack trace, to the user.
            MsgBox(ex.ToString)
            SQLConn.Close()
        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            If RadioButton2.Checked = True Then
                GroupBox2.Enabled = True


                ' Jumping to the current month also reloads the grid through SelectedIndexChanged
                ' when the index actually changes.
                ComboBox1.SelectedIndex = Now.Month - 1
                Call selectedindexcheck()
            Else
                GroupBox2.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub



    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Button7, Button8, Button11 and Button12 all open the same doctor form.
        doctor.Show()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        doctor.Show()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        diagnosis.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        operation.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        doctor.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        doctor.Show()
    End Sub

    Private Sub c_typedate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles c_typedate.ValueChanged

    End Sub


    Private Sub sex1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sex1.CheckedChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        tablet.Show()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        dose.Show()
    End Sub

    Private Sub Label54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label54.Click

    End Sub

    Private Sub btn_refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_refresh.Click
        ' DataSource is assigned before DisplayMember and ValueMember, so the lists show the name
        ' columns while SelectedValue returns each row's id.
        cmb_tablet.DataSource = RecordSearch("select * from  tablet", "tablet")
        cmb_tablet.DisplayMember = "tablet_nm"
        cmb_tablet.ValueMember = "id"

        cmb_dose.DataSource = RecordSearch("select * from  dose", "dose")
        cmb_dose.DisplayMember = "dose_type"
        cmb_dose.ValueMember = "id"
    End Sub

    Private Sub t_regno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_regno.TextChanged

    End Sub

    Private Sub c_diagnosis_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles c_diagnosis.SelectedIndexChanged

    End Sub
End Class
