Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents lblPBNo As System.Windows.Forms.Label
    Friend WithEvents lblFukasisuSum As System.Windows.Forms.Label
    Friend WithEvents lblFukaKingakuSum As System.Windows.Forms.Label
    Friend WithEvents DsBampaFile1 As DsBampaFile
    Friend WithEvents DsPaintKisoFile1 As DsPaintKisoFile
    Friend WithEvents lblPRate As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPRate As System.Windows.Forms.TextBox
    Friend WithEvents DsZairyoWarimasi1 As Global.DranoRix.DsZairyoWarimasi
    Friend WithEvents col8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents lbl2T_ As System.Windows.Forms.Label

#End Region

End Class
