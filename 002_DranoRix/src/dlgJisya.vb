Public Class dlgJisya

End Class
