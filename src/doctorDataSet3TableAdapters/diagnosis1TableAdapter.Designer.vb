Namespace doctorDataSet3TableAdapters

    '''<summary>
    '''Fills the diagnosis1 table of doctorDataSet3 from the database table diagnosis1.
    '''</summary>
    Public Class diagnosis1TableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overloads Overridable Function Fill(ByVal dataTable As doctorDataSet3.diagnosis1DataTable) As Integer
            Return FillTable(dataTable, "SELECT id, name FROM dbo.diagnosis1", Me.ClearBeforeFill)
        End Function

        Public Overloads Overridable Function FillBy(ByVal dataTable As doctorDataSet3.diagnosis1DataTable) As Integer
            Return Me.Fill(dataTable)
        End Function
    End Class

End Namespace
