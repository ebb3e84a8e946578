Option Strict Off
Option Explicit On

Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents DsZairyoWarimasi1 As DranoRix.DsZairyoWarimasi
    Friend WithEvents oleDaZipMain As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents oCnZIP As System.Data.OleDb.OleDbConnection
    Friend WithEvents DsZipMain1 As DranoRix.DsZipMain
    Friend WithEvents oleDaZipKen As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand58 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand54 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsZipKen1 As DranoRix.DsZipKen
    Friend WithEvents OleDbSelectCommand57 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand53 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand53 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand53 As System.Data.OleDb.OleDbCommand
    Friend WithEvents oleDaZipVer As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsZipVer1 As DranoRix.DsZipVer
    Friend WithEvents OleDbSelectCommand59 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand55 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand54 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand54 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHiyouKoumoku As System.Windows.Forms.MenuItem
    Friend WithEvents DsFile_Name As DranoRix.DsFile_Name
    Friend WithEvents Ta_tblFileName As DranoRix.DsFile_NameTableAdapters.ta_tblFileName
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem

End Class
