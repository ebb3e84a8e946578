Public Class dlgHZei

End Class
