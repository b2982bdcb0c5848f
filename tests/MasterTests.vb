''' <summary>
''' The master forms: each adds, lists, opens, updates and deletes through its own buttons and
''' grid against the stand-in.
''' </summary>
Public Class MasterTests
    Inherits Harness

    ''' <summary>
    ''' Saves two names, lists them, opens the second and renames it, tries a name too long to
    ''' save, then tries Delete with nothing opened, with No, refused and with Yes on the first,
    ''' and Clear; Enter in the name field moves to nextField.
    ''' </summary>
    Private Sub RoundTrip(id As TextBox, name As Control, nextField As Control, save As Button, delete As Button,
                          clear As Button, all As Button, grid As DataGridView, table As String, column As String,
                          Optional content As Boolean = False)
        Dim names = Function() Rows("select " & column & " from " & table & " order by id").Rows.Cast(Of DataRow)().Select(Function(r) r(0))
        Assert.Equal("1", id.Text)
        name.Text = "first"
        save.PerformClick()
        name.Text = "second"
        save.PerformClick()
        Assert.Equal("3", id.Text)
        Assert.Equal({"first", "second"}, names())

        all.PerformClick()
        Assert.Equal({"first", "second"}, GridColumn(grid, 1))
        ClickRow(grid, 1, content)
        Assert.Equal("2", id.Text)
        Assert.Equal("second", name.Text)
        name.Text = "second renamed"
        save.PerformClick()
        Assert.Equal({"first", "second renamed"}, names())
        Assert.Equal({"first", "second renamed"}, GridColumn(grid, 1))

        ' A name too long for its column is refused, and the form keeps it.
        name.Text = New String("x"c, 501)
        save.PerformClick()
        Assert.Equal(501, name.Text.Length)
        Assert.Equal({"first", "second renamed"}, names())
        Assert.Single(Messages)
        Messages.Clear()

        delete.PerformClick()
        Assert.Equal({"Please,select record to delete"}, Messages)
        all.PerformClick()
        ClickRow(grid, 0, content)
        Answer = DialogResult.No
        delete.PerformClick()
        Assert.Equal({"first", "second renamed"}, names())
        ' A delete that the database refuses keeps the record and its grid row.
        RefuseDeletes(table, True)
        ClickRow(grid, 0, content)
        Answer = DialogResult.Yes
        delete.PerformClick()
        Assert.Equal({"first", "second renamed"}, names())
        Assert.Equal({"first", "second renamed"}, GridColumn(grid, 1))
        RefuseDeletes(table, False)
        ClickRow(grid, 0, content)
        delete.PerformClick()
        Assert.Equal({"second renamed"}, names())
        Assert.Equal({"second renamed"}, GridColumn(grid, 1))
        Assert.Equal(5, Messages.Count)

        ClickRow(grid, 0, content)
        clear.PerformClick()
        Assert.Equal("", name.Text)
        Assert.Equal("3", id.Text)
        name.Focus()
        PressEnter(name)
        Assert.Same(nextField, name.FindForm().ActiveControl)
    End Sub

    <Fact>
    Public Sub Doctor_SavesOpensUpdatesAndDeletesAndItsTypeReachesForm1()
        Dim f = Opened(Of doctor)()
        f.doctor_type.Text = "Surgeon Dr."
        RoundTrip(f.doctor_id, f.doctor_name, f.doctor_type, f.Button1, f.Button3, f.Button4, f.Button2, f.DataGridView1, "doctor", "name")
        Assert.Equal("", f.doctor_type.Text)
        f.doctor_name.Text = "Dr Rao"
        f.doctor_type.Text = "Anaesthetist Dr."
        f.Button1.PerformClick()

        Dim main = Opened(Of Form1)()
        Assert.Equal({"Dr Rao"}, main.c_anaesthetistdr.Items.Cast(Of String)())
        Assert.Empty(main.c_surgeondr.Items)
    End Sub

    <Fact>
    Public Sub Diagnosis_SavesOpensUpdatesAndDeletes()
        Dim f = Opened(Of diagnosis)()
        RoundTrip(f.t_diagnosisid, f.t_diagnosisname, f.Button1, f.Button1, f.Button3, f.Button4, f.Button2, f.DataGridView1, "diagnosis1", "name")
    End Sub

    <Fact>
    Public Sub Operation_SavesOpensUpdatesAndDeletes()
        Dim f = Opened(Of operation)()
        RoundTrip(f.t_operationid, f.t_operationname, f.Button1, f.Button1, f.Button3, f.Button4, f.Button2, f.DataGridView1, "operation", "name")
        Dim main = Opened(Of Form1)()
        Assert.Equal({"second renamed"}, main.c_operation.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Tablet_SavesOpensUpdatesAndDeletes()
        Dim f = Opened(Of tablet)()
        RoundTrip(f.txt_tid, f.txt_tnm, f.btn_save, f.btn_save, f.btn_delete, f.btn_clear, f.btn_all, f.DataGridView1, "tablet", "tablet_nm")
    End Sub

    <Fact>
    Public Sub Dose_SavesOpensUpdatesAndDeletesOnACellContentClick()
        Dim f = Opened(Of dose)()
        RoundTrip(f.txt_did, f.txt_dnm, f.btn_save, f.btn_save, f.btn_delete, f.btn_clear, f.btn_all, f.DataGridView1, "dose", "dose_type", content:=True)
    End Sub

End Class
