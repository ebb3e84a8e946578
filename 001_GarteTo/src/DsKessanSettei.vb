Partial Class DsKessanSettei
    Partial Class tbl_KimatuDataTable

    End Class

End Class
