Partial Class DsUriage

    Partial Class tbl_UriageDataTable

    End Class

End Class
