Partial Public Class GISData

End Class
