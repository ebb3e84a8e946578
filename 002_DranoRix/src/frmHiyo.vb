Public Class frmHiyo

End Class
