'''<summary>自社情報 (Jisya_Jyouhou)：002 の DsJJyohou をこの名前で使う</summary>
Public Class DsJisya
    Inherits DsJJyohou
End Class
