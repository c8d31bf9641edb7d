Partial Public Class pzl_DataSet
End Class
