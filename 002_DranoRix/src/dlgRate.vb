Public Class dlgRate

End Class
