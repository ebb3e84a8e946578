Partial Class DsPaintKisoFile
End Class
