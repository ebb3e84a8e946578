Public Class frmMitsumori

End Class
