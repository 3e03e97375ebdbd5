Partial Public Class odbcDataSet
End Class
