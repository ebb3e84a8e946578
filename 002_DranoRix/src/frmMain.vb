' Declares the fields of the application's main window. The fields cover classic menu items,
' status-bar panels, OLE DB connections, data adapters with their select/insert/update/delete
' commands, and typed data sets filled through those adapters. The class also holds a timer, a
' Boolean flag, and two user32 imports with the constants needed to remove the Close command from
' the window's system menu. Because the class is Partial, the members declared here are shared
' with the other parts of frmMain, which can wire them up and handle their events.
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Container for components created in the designer; it stays Nothing until something assigns
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Classic MainMenu rather than MenuStrip, so every entry below is a MenuItem and can be
    ''' handled through its Click event because it is declared WithEvents.
    ''' </summary>
    Friend WithEvents mainMnu As System.Windows.Forms.MainMenu
    Friend WithEvents mnuF As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSet As System.Windows.Forms.MenuItem
    Friend WithEvents mnuJisya As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKeisyo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSakusei As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKData As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSagyo As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPaint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHZei As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Panel of the stbM status bar declared just below; each panel shows text only once it is
    ''' added to that bar's Panels collection.
    ''' </summary>
    Friend WithEvents sbr1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stbM As System.Windows.Forms.StatusBar
    Friend WithEvents sbp2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbp3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbp4 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbp5 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbp6 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' Each OleDbDataAdapter moves rows between the database and one typed data set through its
    ''' Select, Insert, Update and Delete commands; the numbered command groups further down follow
    ''' that same pattern.
    ''' </summary>
    Friend WithEvents olDAKeisyo As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents oleDaKokyaku As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Connection the command objects can share; it does not open itself, so an adapter's Fill
    ''' opens and closes it when it is found closed.
    ''' </summary>
    Friend WithEvents oleConKokyaku As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents oleDaMJisya As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents olDATitle As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Windows Forms timer; its Tick event runs on the UI thread, so handlers can touch these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents tim1 As System.Windows.Forms.Timer
    Friend WithEvents oleDaSyaryou As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Typed DataSet instances that serve as the in-memory copies the adapters fill and update.
    ''' </summary>
    Friend WithEvents Dskeisyou1 As DranoRix.Dskeisyou
    Friend WithEvents DsTitle1 As DranoRix.DsTitle
    Friend WithEvents oleDaMaker As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents oleDaKokino As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents oleDaPSyurui As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents oleDaNengo As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsMaker1 As DranoRix.DsMaker
    Friend WithEvents DsNengo1 As DranoRix.DsNengo
    Friend WithEvents DsPSyurui1 As DranoRix.DsPSyurui
    Friend WithEvents DsKokino1 As DranoRix.DsKokino
    Friend WithEvents DsKokyaku1 As DranoRix.DsKokyaku
    Friend WithEvents oleDaTouroku As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsTouroku1 As DranoRix.DsTouroku
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKokyakuDat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKDInp As System.Windows.Forms.MenuItem
    Friend WithEvents oleDaHZei As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsHZei1 As DranoRix.DsHZei
    Friend WithEvents oleDaDP As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsDP1 As DranoRix.DsDP
    Friend WithEvents DsJJyohou1 As DranoRix.DsJJyohou
    Friend WithEvents oleDaHKZ As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsHikazei1 As DranoRix.DsHikazei
    Friend WithEvents DsSyaryou1 As DranoRix.DsSyaryou
    Friend WithEvents oleDaCarTyp As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Second OLE DB connection, separate from oleConKokyaku, so the adapters here are not all
    ''' bound to one database.
    ''' </summary>
    Friend WithEvents oleCn_Carset As System.Data.OleDb.OleDbConnection
    Friend WithEvents DsCarTyp1 As DranoRix.DsCarTyp
    Friend WithEvents oleDaCarSyurui As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand16 As System.Data.OleDb.OleDbCommand
#End Region

    ''' <summary>
    ''' System-command identifier of the Close item in a window's system menu, matched against menu
    ''' command IDs when MF_BYCOMMAND is passed.
    ''' </summary>
    Private Const SC_CLOSE As Integer = 61536
    ''' <summary>
    ''' Zero selects by-command mode, so RemoveMenu's nPosition is read as a command identifier
    ''' rather than a zero-based item position.
    ''' </summary>
    Private Const MF_BYCOMMAND As Integer = 0
    ''' <summary>
    ''' Boolean field, so it starts as False until code sets it.
    ''' </summary>
    Private infEndflg As Boolean

    ''' <summary>
    ''' With bRevert zero this returns a handle to a modifiable copy of the window's system menu; a
    ''' nonzero value resets the menu to its default instead.
    ''' </summary>
    Private Declare Function GetSystemMenu Lib "user32.dll" (ByVal hwnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    ''' <summary>
    ''' Removes the item from the menu without destroying any submenu it opens; the return value is
    ''' nonzero on success and zero on failure.
    ''' </summary>
    Private Declare Function RemoveMenu Lib "user32.dll" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer

End Class
