Namespace doctorDataSet7TableAdapters

    '''<summary>
    '''Fills the dose table of doctorDataSet7 from the database table dose.
    '''</summary>
    Public Class doseTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overloads Overridable Function Fill(ByVal dataTable As doctorDataSet7.doseDataTable) As Integer
            Return FillTable(dataTable, "SELECT id, dose_type FROM dbo.dose", Me.ClearBeforeFill)
        End Function

        Public Overloads Overridable Function FillBy(ByVal dataTable As doctorDataSet7.doseDataTable) As Integer
            Return Me.Fill(dataTable)
        End Function
    End Class

End Namespace
