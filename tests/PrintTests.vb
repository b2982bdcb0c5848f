''' <summary>
''' Saves two case papers, for Asha and Ravi, through Form1's Button1 with TabPage2 selected, then
''' clicks Button2. Clicking grid row 1 and pressing Button5 must leave id 2 in the report table's
''' first row. The viewer on the open "report" form, read by Shown, must then show Ravi's regno,
''' name, diagnosis, operation and treatment and nothing of Asha's. After that form is closed, row 0
''' shows Asha and not Ravi, and no dialog appears at any point.
''' </summary>
Public Class PrintTests
    Inherits Harness

    Private Shared Function Shown() As String
        Dim report = Application.OpenForms("report")
        Return report.Controls("CrystalReportViewer1").Text
    End Function

    <Fact>
    Public Sub Print_ShowsTheOpenedCasePaperOnly()
        Dim f = Opened(Of Form1)()
        For Each name In {"Asha", "Ravi"}
            f.t_regno.Text = "REG-" & name
            f.t_name.Text = name
            f.c_diagnosis.Text = "Diagnosis of " & name
            f.c_operation.Text = "Operation of " & name
            f.t_treatment.Text = "Treatment of " & name
            f.TabControl1.SelectedTab = f.TabPage2
            f.Button1.PerformClick()
        Next
        f.Button2.PerformClick()

        ClickRow(f.DataGridView1, 1)
        f.Button5.PerformClick()
        Assert.Equal(2, Rows("select id from report").Rows(0)(0))
        Dim paper = Shown()
        For Each expected In {"regno: REG-Ravi", "name: Ravi", "diagnosis: Diagnosis of Ravi", "operation: Operation of Ravi", "treatment: Treatment of Ravi"}
            Assert.Contains(expected, paper)
        Next
        Assert.DoesNotContain("Asha", paper)

        Application.OpenForms("report").Close()
        ClickRow(f.DataGridView1, 0)
        f.Button5.PerformClick()
        Assert.Contains("name: Asha", Shown())
        Assert.DoesNotContain("Ravi", Shown())
        Assert.Empty(Messages)
    End Sub

End Class
