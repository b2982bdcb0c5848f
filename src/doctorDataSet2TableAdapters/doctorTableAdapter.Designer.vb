Namespace doctorDataSet2TableAdapters

    '''<summary>
    '''Fills the doctor table of doctorDataSet2 from the database table doctor.
    '''</summary>
    Public Class doctorTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overloads Overridable Function Fill(ByVal dataTable As doctorDataSet2.doctorDataTable) As Integer
            Return FillTable(dataTable, "SELECT id, name, type FROM dbo.doctor", Me.ClearBeforeFill)
        End Function
    End Class

End Namespace
