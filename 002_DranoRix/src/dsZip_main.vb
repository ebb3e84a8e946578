Partial Class DsZip_main
End Class
