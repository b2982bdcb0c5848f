Namespace doctorDataSet4TableAdapters

    '''<summary>
    '''Fills the operation table of doctorDataSet4 from the database table operation.
    '''</summary>
    Public Class operationTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overloads Overridable Function Fill(ByVal dataTable As doctorDataSet4.operationDataTable) As Integer
            Return FillTable(dataTable, "SELECT id, name FROM dbo.operation", Me.ClearBeforeFill)
        End Function
    End Class

End Namespace
