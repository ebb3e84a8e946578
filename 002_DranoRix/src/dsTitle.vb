Partial Public Class DsTitle
End Class
