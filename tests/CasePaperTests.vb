''' <summary>
''' The main window's jobs, driven through Form1's fields and buttons against the stand-in.
''' </summary>
Public Class CasePaperTests
    Inherits Harness

    ''' <summary>
    ''' A fixed timestamp at 09:30 rather than midnight. The save test can then check that the time
    ''' of day is stored, and the date-wise test can derive an 18:00 case on the same day and a case
    ''' on the next day.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 3, 14, 9, 30, 0)

    Private Shared Sub Click(button As Button)
        ' Walks up the parent chain to the enclosing TabPage and selects it first. PerformClick
        ' raises no click on a button that cannot be selected, and buttons on a tab that is not
        ' shown are not visible. Buttons outside any tab page leave page as Nothing and are simply
        ' clicked.
        Dim page = TryCast(button.Parent, Control)
        While page IsNot Nothing AndAlso TypeOf page IsNot TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Saves a new case paper named name, dated day, through Save.
    ''' </summary>
    Private Shared Sub SaveCase(f As Form1, name As String, day As Date)
        ' The reg. no. derives from the name, e.g. "R-Asha". Every field that is not set here
        ' keeps whatever the form already holds.
        f.t_regno.Text = "R-" & name
        f.t_name.Text = name
        f.c_date.Value = day
        f.c_typedate.Value = day
        Click(f.Button1)
    End Sub

    <Fact>
    Public Sub Save_InsertsEveryFieldOfBothTabsAndShowsTheNextId()
        Dim f = Opened(Of Form1)()
        ' Maps each column of the data table to the control that feeds it. Filling every control
        ' with "v-" plus its column name lets the loop after the save check each column against
        ' its own control.
        Dim texts As New Dictionary(Of String, Control) From {
            {"regno", f.t_regno}, {"name", f.t_name}, {"addr", f.t_addr}, {"age", f.t_age}, {"bgroup", f.c_bgroup},
            {"weight", f.t_weight}, {"underdr", f.c_underdr}, {"referredbydr", f.c_referredbydr}, {"diagnosis", f.c_diagnosis},
            {"operation", f.c_operation}, {"allergies", f.t_allergies}, {"history", f.t_history}, {"surgeondr", f.c_surgeondr},
            {"anaesthetistdr", f.c_anaesthetistdr}, {"anaesthetia", f.c_anaesthetia}, {"hb", f.t_hb}, {"esr", f.t_esr},
            {"tc", f.t_tc}, {"ecg", f.t_ecg}, {"decho", f.t_decho}, {"xray", f.t_xray}, {"screative", f.t_screative},
            {"uriner", f.t_uriner}, {"hiv", f.t_hiv}, {"f", f.t_f}, {"pp", f.t_pp}, {"fandp", f.t_fandp},
            {"treatment", f.t_treatment}, {"opdon", f.t_opdon}}
        For Each field In texts
            field.Value.Text = "v-" & field.Key
        Next
        f.sex2.Checked = True
        f.type2.Checked = True
        f.c_date.Value = Day
        f.c_doa.Value = Day.AddDays(1)
        f.c_dod.Value = Day.AddDays(5)
        f.c_typedate.Value = Day.AddDays(2)

        Click(f.Button1)

        ' Single fails if the save inserted no row or more than one.
        Dim saved = Rows("select * from data").Rows.Cast(Of DataRow)().Single()
        Assert.Equal(1, saved("id"))
        For Each field In texts
            Assert.Equal("v-" & field.Key, saved(field.Key))
        Next
        Assert.Equal(f.sex2.Text, saved("sex"))
        Assert.Equal(f.type2.Text, saved("type"))
        ' The dates are compared in full, time included, so the save must keep the 09:30 time of
        ' each picker.
        Assert.Equal(Day, saved("date"))
        Assert.Equal(Day.AddDays(1), saved("doa"))
        Assert.Equal(Day.AddDays(5), saved("dod"))
        Assert.Equal(Day.AddDays(2), saved("typedate"))
        ' After a successful insert the form is blanked and shows the next id: 2, the same value
        ' the report table now holds.
        Assert.Equal("", f.t_name.Text)
        Assert.Equal("2", f.t_id.Text)
        Assert.Equal(2, Rows("select id from report").Rows(0)(0))
        Assert.Empty(Messages)

        ' A value too long for its column is refused, and the form keeps what was typed.
        f.t_name.Text = "Ravi"
        ' The test expects 51 characters to exceed the regno column. The save must then fail with
        ' exactly one message, leave the typed name in place and add no row.
        f.t_regno.Text = New String("9"c, 51)
        Click(f.Button1)
        Assert.Single(Messages)
        Assert.Equal("Ravi", f.t_name.Text)
        Assert.Equal(1, Rows("select id from data").Rows.Count)
    End Sub

    <Fact>
    Public Sub All_ListsEveryCaseAndOpeningARowFillsBothTabs()
        Dim f = Opened(Of Form1)()
        SaveCase(f, "Asha", Day)
        ' The second case changes fields on both tabs and both radio pairs, so opening it later
        ' shows that every kind of control is filled back.
        f.t_name.Text = "Ravi"
        f.t_treatment.Text = "rest"
        f.sex2.Checked = True
        f.type2.Checked = True
        f.c_dod.Value = Day.AddDays(3)
        Click(f.Button1)

        Click(f.Button2)

        ' The listing hides the g_id control and fills the grid with the ids in column 0 and the
        ' names in column 3. It also moves t_id on to the next id, 3.
        Assert.False(f.g_id.Visible)
        Assert.Equal({"Asha", "Ravi"}, GridColumn(f.DataGridView1, 3))
        Assert.Equal({"1", "2"}, GridColumn(f.DataGridView1, 0))
        Assert.Equal("3", f.t_id.Text)
        ClickRow(f.DataGridView1, 1)
        Assert.Equal("2", f.t_id.Text)
        Assert.Equal("Ravi", f.t_name.Text)
        Assert.Equal("rest", f.t_treatment.Text)
        Assert.True(f.sex2.Checked)
        Assert.True(f.type2.Checked)
        ' Only the day of the discharge date is compared.
        Assert.Equal(Day.AddDays(3).Date, f.c_dod.Value.Date)
        ' Asha was saved without touching the radio buttons, so the first button of each pair
        ' comes back checked.
        ClickRow(f.DataGridView1, 0)
        Assert.Equal("Asha", f.t_name.Text)
        Assert.True(f.sex1.Checked)
        Assert.True(f.type1.Checked)

        ' The blank last row starts a new case.
        ClickRow(f.DataGridView1, 2)
        Assert.Equal("3", f.t_id.Text)
        Assert.Equal("", f.t_name.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Save_AfterOpeningARecordUpdatesThatRecord()
        Dim f = Opened(Of Form1)()
        SaveCase(f, "Asha", Day)
        SaveCase(f, "Ravi", Day)
        Click(f.Button2)
        ClickRow(f.DataGridView1, 0)

        ' Row 0 opened Asha, id 1. The save must rewrite that row, keep the count at two and leave
        ' Ravi untouched.
        f.t_name.Text = "Asha Rao"
        Click(f.Button1)

        Dim names = Rows("select id, name from data order by id")
        Assert.Equal(2, names.Rows.Count)
        Assert.Equal("Asha Rao", names.Rows(0)("name"))
        Assert.Equal("Ravi", names.Rows(1)("name"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheOpenedRecordOnYesOnly()
        Dim f = Opened(Of Form1)()
        SaveCase(f, "Asha", Day)
        SaveCase(f, "Ravi", Day)
        Click(f.Button2)

        ClickRow(f.DataGridView1, 0)
        ' Answer is what the delete confirmation returns. No must leave both the table and the
        ' grid unchanged.
        Answer = DialogResult.No
        Click(f.Button3)
        Assert.Equal(2, Rows("select id from data").Rows.Count)
        Assert.Equal(2, GridColumn(f.DataGridView1, 3).Count)

        ' A delete that the database refuses keeps the record and its grid row.
        RefuseDeletes("data", True)
        ClickRow(f.DataGridView1, 0)
        Answer = DialogResult.Yes
        Click(f.Button3)
        Assert.Equal(2, Rows("select id from data").Rows.Count)
        Assert.Equal({"Asha", "Ravi"}, GridColumn(f.DataGridView1, 3))
        RefuseDeletes("data", False)

        ' Answer is still Yes from the refused attempt, so this delete goes through and only Ravi
        ' remains. Across the three attempts four messages are shown in all.
        ClickRow(f.DataGridView1, 0)
        Click(f.Button3)
        Assert.Equal({"Ravi"}, Rows("select name from data").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
        Assert.Equal({"Ravi"}, GridColumn(f.DataGridView1, 3))
        Assert.Equal(4, Messages.Count)
    End Sub

    <Fact>
    Public Sub Delete_WithNothingOpenedAsksForARecord()
        Dim f = Opened(Of Form1)()
        SaveCase(f, "Asha", Day)

        ' Nothing is open because SaveCase leaves a blanked form. The only message must be the
        ' exact prompt below, with no confirmation before it.
        Click(f.Button3)

        Assert.Equal({"Please,select record to delete"}, Messages)
        Assert.Equal(1, Rows("select id from data").Rows.Count)
    End Sub

    <Fact>
    Public Sub Clear_BlanksTheFieldsAndShowsTheNextId()
        Dim f = Opened(Of Form1)()
        SaveCase(f, "Asha", Day)
        Click(f.Button2)
        ClickRow(f.DataGridView1, 0)

        Click(f.Button4)

        Assert.Equal("", f.t_name.Text)
        Assert.Equal("", f.t_regno.Text)
        Assert.Equal("2", f.t_id.Text)
        ' Save now inserts a new case rather than updating the one opened before.
        SaveCase(f, "Ravi", Day)
        Assert.Equal(2, Rows("select id from data").Rows.Count)
    End Sub

    <Fact>
    Public Sub DateWise_ListsTheCasesOfThePickedDayAtAnyTime()
        Dim f = Opened(Of Form1)()
        SaveCase(f, "Morning", Day)
        SaveCase(f, "Evening", Day.Date.AddHours(18))
        SaveCase(f, "NextDay", Day.AddDays(1))
        f.TabControl1.SelectedTab = f.TabPage2

        ' Checking the date-wise radio enables its group box and then filters by DateTimePicker1.
        f.RadioButton1.Checked = True
        Assert.True(f.GroupBox1.Enabled)
        ' A client that writes dates day first: the server still gets the picked day.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' en-GB writes dates day first. Read month first, 14/03 would not be a valid date, so the
        ' expected rows appear only if the picked day reaches the query intact. The culture is
        ' restored in Finally so later tests run under the original one.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            ' Noon on the picked day matches both the 09:30 and the 18:00 case, in the order they
            ' were saved, but not the case on the next day.
            f.DateTimePicker1.Value = Day.Date.AddHours(12)
            Assert.Equal({"Morning", "Evening"}, GridColumn(f.DataGridView1, 3))

            f.DateTimePicker1.Value = Day.AddDays(10)
            Assert.Empty(GridColumn(f.DataGridView1, 3))
            Assert.Empty(Messages)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub Monthwise_ListsTheCasesOfTheChosenMonthOfThisYear()
        ' Day 10 stays valid in every month. The other month is the previous one, except in
        ' January, where it is February, so both cases fall in this year. The LastYear case shares
        ' this month and must be left out, so the filter has to check the year as well.
        Dim thisMonth = New Date(Now.Year, Now.Month, 10)
        Dim otherMonth = thisMonth.AddMonths(If(Now.Month = 1, 1, -1))
        Dim f = Opened(Of Form1)()
        SaveCase(f, "ThisMonth", thisMonth)
        SaveCase(f, "OtherMonth", otherMonth)
        SaveCase(f, "LastYear", thisMonth.AddYears(-1))
        f.TabControl1.SelectedTab = f.TabPage2

        f.RadioButton2.Checked = True
        Assert.True(f.GroupBox2.Enabled)
        ' The month combo starts on the current month at a zero-based index: in March, Now.Month
        ' is 3 and SelectedIndex is 2.
        Assert.Equal(Now.Month - 1, f.ComboBox1.SelectedIndex)
        Assert.Equal({"ThisMonth"}, GridColumn(f.DataGridView1, 3))

        f.ComboBox1.SelectedIndex = otherMonth.Month - 1
        Assert.Equal({"OtherMonth"}, GridColumn(f.DataGridView1, 3))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub Refresh_ReloadsTheDoctorDiagnosisAndOperationLists()
        Dim f = Opened(Of Form1)()
        f.t_name.Text = "Asha"
        ' A doctor of type "Surgeon Dr." must appear in the surgeon list only. The under-doctor
        ' list stays empty. The refresh also blanks t_name.
        Exec("insert into doctor(name,type) values(@p0,@p1)", "Dr Mehta", "Surgeon Dr.")
        Exec("insert into diagnosis1(name) values(@p0)", "Fever")
        Exec("insert into operation(name) values(@p0)", "Appendectomy")

        Click(f.Button6)

        Assert.Equal({"Dr Mehta"}, f.c_surgeondr.Items.Cast(Of String)())
        Assert.Empty(f.c_underdr.Items)
        Assert.Equal({"Fever"}, f.c_diagnosis.Items.Cast(Of String)())
        Assert.Equal({"Appendectomy"}, f.c_operation.Items.Cast(Of String)())
        Assert.Equal("", f.t_name.Text)
    End Sub

    <Fact>
    Public Sub TabletRefresh_FillsTheTabletAndDoseLists()
        ' The rows are inserted before the form opens. The tablet list must therefore come from
        ' the refresh, in insertion order, with the first item selected, whose value is 1.
        Exec("insert into tablet(tablet_nm) values(@p0)", "Paracetamol")
        Exec("insert into tablet(tablet_nm) values(@p0)", "Ibuprofen")
        Exec("insert into dose(dose_type) values(@p0)", "1-0-1")
        Dim f = Opened(Of Form1)()

        Click(f.btn_refresh)

        Assert.Equal({"Paracetamol", "Ibuprofen"}, f.cmb_tablet.Items.Cast(Of DataRowView)().Select(Function(r) f.cmb_tablet.GetItemText(r)))
        Assert.Equal(1, f.cmb_tablet.SelectedValue)
        Assert.Equal({"1-0-1"}, f.cmb_dose.Items.Cast(Of DataRowView)().Select(Function(r) f.cmb_dose.GetItemText(r)))
    End Sub

    <Fact>
    Public Sub Enter_MovesAlongTheFieldsAndATabClickGoesToItsFirstField()
        Dim f = Opened(Of Form1)()
        Dim firstTab As Control() = {f.t_regno, f.c_date, f.t_name, f.t_addr, f.sex1, f.t_age, f.c_bgroup, f.t_weight,
                                     f.c_doa, f.c_dod, f.c_underdr, f.c_referredbydr, f.c_diagnosis, f.c_operation,
                                     f.t_allergies, f.t_history}
        ' Enter on each field must move focus to the next one in this list. Enter on t_history,
        ' the last field of the first tab, switches to TabPage2.
        For i = 0 To firstTab.Length - 2
            firstTab(i).Focus()
            PressEnter(firstTab(i))
            Assert.Same(firstTab(i + 1), f.ActiveControl)
        Next

        f.t_history.Focus()
        PressEnter(f.t_history)
        Assert.Same(f.TabPage2, f.TabControl1.SelectedTab)
        ' OnClick is protected, so reflection raises the tab control's Click. A click must focus
        ' the first field of the selected tab: type1 on the second tab, t_regno on the first.
        Dim raiseClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        raiseClick.Invoke(f.TabControl1, {EventArgs.Empty})
        Assert.Same(f.type1, f.ActiveControl)
        Dim secondTab As Control() = {f.type1, f.c_typedate, f.c_surgeondr, f.c_anaesthetistdr, f.c_anaesthetia, f.t_hb,
                                      f.t_esr, f.t_tc, f.t_ecg, f.t_decho, f.t_xray, f.t_f, f.t_pp, f.t_screative,
                                      f.t_uriner, f.t_hiv, f.t_fandp, f.t_treatment, f.t_opdon, f.Button1}
        ' The second tab's Enter order ends on Button1, the save button.
        For i = 0 To secondTab.Length - 2
            secondTab(i).Focus()
            PressEnter(secondTab(i))
            Assert.Same(secondTab(i + 1), f.ActiveControl)
        Next

        f.TabControl1.SelectedTab = f.TabPage1
        raiseClick.Invoke(f.TabControl1, {EventArgs.Empty})
        Assert.Same(f.t_regno, f.ActiveControl)
    End Sub

    <Fact>
    Public Sub MasterButtons_OpenTheirForms()
        Dim f = Opened(Of Form1)()
        Dim openNames = Function() Application.OpenForms.Cast(Of Form)().Select(Function(o) o.Name).ToList()
        ' Each of these four buttons opens a form named "doctor". The form is closed before the
        ' next button, so the sorted list below holds only one form per name.
        For Each button In {f.Button7, f.Button8, f.Button11, f.Button12}
            Click(button)
            Assert.Contains("doctor", openNames())
            Application.OpenForms("doctor").Close()
        Next
        Click(f.Button9)
        Click(f.Button10)
        Click(f.Button13)
        Click(f.Button14)
        ' The names are sorted, so the assertion does not depend on which of the last four buttons
        ' opens which form. Form1 stays open throughout.
        Assert.Equal({"diagnosis", "dose", "Form1", "operation", "tablet"}, openNames().OrderBy(Function(n) n))
        Assert.Empty(Messages)
    End Sub

End Class
