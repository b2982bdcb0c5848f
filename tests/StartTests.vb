Public Class StartTests
    Inherits Harness

    <Fact>
    Public Sub Start_ShowsNextIdAndFillsEachListFromItsOwnTable()
        ' Each doctor's name carries its type, so a doctor placed in the wrong combo box shows up
        ' in the assertions below.
        For Each type In {"Under Dr.", "Referred By Dr.", "Surgeon Dr.", "Anaesthetist Dr."}
            Exec("insert into doctor(name,type) values(@p0,@p1)", "Dr " & type, type)
        Next
        Exec("insert into diagnosis1(name) values(@p0)", "Fever")
        Exec("insert into diagnosis1(name) values(@p0)", "Fracture")
        Exec("insert into operation(name) values(@p0)", "Appendectomy")
        Exec("insert into operation(name) values(@p0)", "Hernia repair")

        Dim f = Opened(Of Form1)()

        Assert.Equal("Case Paper Register Managing Software", f.Text)
        ' No case paper row exists yet, so the next id shown is 1.
        Assert.Equal("1", f.t_id.Text)
        Assert.True(f.sex1.Checked)
        Assert.True(f.type1.Checked)
        Assert.Equal({"Dr Under Dr."}, f.c_underdr.Items.Cast(Of String)())
        Assert.Equal({"Dr Referred By Dr."}, f.c_referredbydr.Items.Cast(Of String)())
        Assert.Equal({"Dr Surgeon Dr."}, f.c_surgeondr.Items.Cast(Of String)())
        Assert.Equal({"Dr Anaesthetist Dr."}, f.c_anaesthetistdr.Items.Cast(Of String)())
        Assert.Equal({"Fever", "Fracture"}, f.c_diagnosis.Items.Cast(Of String)())
        Assert.Equal({"Appendectomy", "Hernia repair"}, f.c_operation.Items.Cast(Of String)())
        Assert.Empty(Messages)
    End Sub

End Class
