Partial Class doctorDataSet3

    Partial Public Class diagnosis1DataTable

    End Class

End Class
