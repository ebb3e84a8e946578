' Declares part of a Windows Forms form class: its state fields, its constructor, its Dispose
' override, and the control and OleDb command fields that InitializeComponent fills in.
' Constructing the form first runs the field initializers, which also capture the application's
' active form, and then InitializeComponent, so the controls exist only after that call. The m_
' fields hold numbers, Int16 and Boolean flags, and two indexes that start at -1; they are shared
' by every member of the class. Dispose releases the components container before the base form is
' disposed.
Imports System

Partial Public Class frmKokyaku
    Inherits System.Windows.Forms.Form
    Dim m_fn As String = "顧客情報"
    ''' <summary>
    ''' Integer fields with no initializer start at 0 until they are assigned.
    ''' </summary>
    Private m_KNo As Integer
    Private m_SNo As Integer
    ''' <summary>
    ''' These flags are Int16 rather than Boolean, so they can hold more than two values; both start
    ''' at 0.
    ''' </summary>
    Dim m_SFlg As Int16 = 0
    Dim m_KFlg As Int16 = 0
    ''' <summary>
    ''' With no initializer this starts False, the same value m_Cflg is given explicitly.
    ''' </summary>
    Dim m_KubunFlg As Boolean

    ''' <summary>
    ''' Field initializers run inside New before InitializeComponent, so this captures whichever
    ''' form was active when this one was created, not this form. It is Nothing if no form of the
    ''' application is active. If the active form is not a frmMain, the implicit conversion throws
    ''' InvalidCastException while the form is being constructed.
    ''' </summary>
    Dim frmM As frmMain = System.Windows.Forms.Form.ActiveForm
    ''' <summary>
    ''' Both start at -1, the value ListBox.SelectedIndex reports for no selection, rather than 0,
    ''' which would be a valid first index.
    ''' </summary>
    Dim m_SIdx As Integer = -1
    Dim m_KIdx As Integer = -1
    Dim m_Cflg As Boolean = False
    ''' <summary>
    ''' Declared without New, so both stay Nothing until they are assigned.
    ''' </summary>
    Dim frmZ As frmZip
    Dim frmKJP As frmKPrv

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Every control field below is Nothing until InitializeComponent runs, so any setup that
    ''' touches controls must come after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not from the finalizer, so only then
        ' are managed components released. components can be Nothing when the designer added no
        ' component to it, hence the check. MyBase.Dispose runs in every case.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The commands are declared WithEvents so that Handles clauses can attach to their events;
    ''' their numbers are not consecutive.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grpKubun As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKaisya As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKokyaku As System.Windows.Forms.RadioButton
    Friend WithEvents lblKubun As System.Windows.Forms.Label
    Friend WithEvents lblKNo As System.Windows.Forms.Label
    Friend WithEvents grp11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblKName As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents grp22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblKCell As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' grp2 holds the K-prefixed counterparts of grp1's text boxes: name, two Jyusyo lines, TEL,
    ''' FAX, Post and Cell, each with its own label.
    ''' </summary>
    Friend WithEvents grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKCell As System.Windows.Forms.TextBox
    Friend WithEvents lblKCell2 As System.Windows.Forms.Label
    Friend WithEvents txtKPost As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtKFAX As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtKTEL As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKJyusyo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtKJyusyo1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCell As System.Windows.Forms.TextBox
    Friend WithEvents lblCell As System.Windows.Forms.Label
    Friend WithEvents txtPost As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFAX As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTEL As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJyusyo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJyusyo1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMemo As System.Windows.Forms.Label
    Friend WithEvents txtKMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Panel2 groups the lstSaryoNo list with btnCarDel and Label15.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCarDel As System.Windows.Forms.Button
    Friend WithEvents lstSaryoNo As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label

#End Region

End Class
