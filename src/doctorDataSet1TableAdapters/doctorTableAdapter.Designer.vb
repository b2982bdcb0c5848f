Namespace doctorDataSet1TableAdapters

    '''<summary>
    '''Fills the doctor table of doctorDataSet1 from the database table doctor.
    '''</summary>
    Public Class doctorTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overloads Overridable Function Fill(ByVal dataTable As doctorDataSet1.doctorDataTable) As Integer
            Return FillTable(dataTable, "SELECT id, name, type FROM dbo.doctor", Me.ClearBeforeFill)
        End Function

        Public Overloads Overridable Function FillBy(ByVal dataTable As doctorDataSet1.doctorDataTable) As Integer
            Return Me.Fill(dataTable)
        End Function
    End Class

End Namespace
