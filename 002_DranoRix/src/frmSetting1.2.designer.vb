Partial Class frmSetting1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblSS As System.Windows.Forms.Label
    Friend WithEvents lblMS As System.Windows.Forms.Label
    Friend WithEvents lbl2PS As System.Windows.Forms.Label
    Friend WithEvents lbl3PS As System.Windows.Forms.Label
    Friend WithEvents lbl2S As System.Windows.Forms.Label
    Friend WithEvents lbl3S As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents lblA4 As System.Windows.Forms.Label
    Friend WithEvents lblA6 As System.Windows.Forms.Label
    Friend WithEvents lblA5 As System.Windows.Forms.Label
    Friend WithEvents DsZairyoWarimasi1 As DranoRix.DsZairyoWarimasi
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents lstKen As System.Windows.Forms.ListBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DsZipKen1 As DranoRix.DsZipKen
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DsZipVer1 As DranoRix.DsZipVer
    Friend WithEvents chkTDFKen As System.Windows.Forms.CheckBox

End Class
