Namespace doctorDataSet6TableAdapters

    '''<summary>
    '''Fills the tablet table of doctorDataSet6 from the database table tablet.
    '''</summary>
    Public Class tabletTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overloads Overridable Function Fill(ByVal dataTable As doctorDataSet6.tabletDataTable) As Integer
            Return FillTable(dataTable, "SELECT id, tablet_nm FROM dbo.tablet", Me.ClearBeforeFill)
        End Function

        Public Overloads Overridable Function FillBy(ByVal dataTable As doctorDataSet6.tabletDataTable) As Integer
            Return Me.Fill(dataTable)
        End Function
    End Class

End Namespace
