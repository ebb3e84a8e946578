' Declares the controls, menus, data grid and typed dataset components of a partial Windows Forms
' class, along with its constructor, its disposal and its private per-instance state. The
' constructor builds the controls through InitializeComponent and then gives the form its own
' BindingContext, so data-bound lists and combos keep their positions inside this form. Each
' control is a Friend WithEvents field, so Handles clauses in the class can attach to its events.
' The private fields start as Nothing, zero or False. Option Strict rejects implicit narrowing
' conversions, which is why the active-form lookup needs an explicit CType.
Option Strict On
Option Explicit On 

Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' In Visual Basic, field initializers run right after MyBase.New and before
    ''' InitializeComponent. That covers frmM and the private variables below, so none of their
    ''' initial values can depend on a control.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        '一覧・コンボは MDI 親ではなくフォーム自身の BindingContext につなぐ
        Me.BindingContext = New BindingContext
    End Sub

    ''' <summary>
    ''' Form.ActiveForm is shared and returns whichever form of the application is active when this
    ''' object is built, not this instance. If no form is active, the field stays Nothing. If the
    ''' active form is not a frmMain, CType throws InvalidCastException during construction.
    ''' </summary>
    Private frmM As DranoRix.frmMain = CType(Me.ActiveForm, DranoRix.frmMain)
    '専用オブジェクト宣言
    Friend WithEvents mnuPMain As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a different object to one of them
    ''' moves any Handles-based event handlers onto the new object.
    ''' </summary>
    Friend WithEvents mnuPExit As System.Windows.Forms.MenuItem
    Friend WithEvents DsPParts1 As DranoRix.DsPParts
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DsPKubun1 As DranoRix.DsPKubun
    Friend WithEvents lstSB As System.Windows.Forms.ListBox
    Friend WithEvents lstSK As System.Windows.Forms.ListBox
    Friend WithEvents DsBI1 As DranoRix.DsBI
    Friend WithEvents DsPPanelKubun1 As DranoRix.DsPPanelKubun
    Friend WithEvents DsPPanelHani1 As DranoRix.DsPPanelHani
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DsSyasyu1 As DranoRix.DsSyasyu
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DsToryo1 As DranoRix.DsToryo
    Friend WithEvents cboToryo As System.Windows.Forms.ComboBox
    Friend WithEvents GPB1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPZairyo As System.Windows.Forms.TextBox
    Friend WithEvents txtPKotin As System.Windows.Forms.TextBox
    Friend WithEvents txtPSisu As System.Windows.Forms.TextBox
    Friend WithEvents cboHani As System.Windows.Forms.ComboBox
    Friend WithEvents cboKubun As System.Windows.Forms.ComboBox
    Friend WithEvents cboBI As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Pnl2 As System.Windows.Forms.Panel
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents GPTeiinpei As System.Windows.Forms.GroupBox
    Friend WithEvents chkTeiinpei As System.Windows.Forms.CheckBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnTRoof As System.Windows.Forms.Button
    Friend WithEvents btnUnTRoof As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUn2SRoof As System.Windows.Forms.Button
    Friend WithEvents btn2SRoof As System.Windows.Forms.Button
    Friend WithEvents chk2S As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents mnuFuka As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBampa As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNaiban As System.Windows.Forms.MenuItem
    Friend WithEvents pnlB As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents DG2 As System.Windows.Forms.DataGrid
    Friend WithEvents DsPaint1 As DranoRix.DsPaint
    ''' <summary>
    ''' The table style and the eight DataGridTextBoxColumn fields, col0 to col7, describe the
    ''' grid's column layout. Each column can be reached by these fields rather than by looking it
    ''' up in the style's column collection.
    ''' </summary>
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents col0 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents txtBuhinName As System.Windows.Forms.TextBox
    Friend WithEvents lblIroNo As System.Windows.Forms.Label
    Friend WithEvents DsP_PaintKihonSisu1 As DranoRix.DsP_PaintKihonSisu
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cboMaisu As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents pnlTeiinpei As System.Windows.Forms.Panel
    Friend WithEvents pnl2S As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DsPZairyo1 As DranoRix.DsPZairyo
    Friend WithEvents DsTeiInpei1 As DranoRix.DsTeiInpei
    Friend WithEvents Da2Sorid1 As DranoRix.Da2Sorid
    Friend WithEvents cboSyasyu As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblIroSyurui As System.Windows.Forms.Label
    Friend WithEvents lblKoukinou As System.Windows.Forms.Label
    Friend WithEvents grpEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents grpOK As System.Windows.Forms.GroupBox
    Friend WithEvents btnCan As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button


    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' When disposing is True, as with an explicit Dispose or Close, the components container is
    ''' released, and that disposes every component registered in it. On the finalizer path, where
    ''' disposing is False, managed objects are left alone. MyBase.Dispose runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


#End Region

#Region " Private変数宣言 "

    ''' <summary>
    ''' These four strings hold null references until code assigns them, so any reader must allow
    ''' for Nothing.
    ''' </summary>
    Private mKokino As String = Nothing
    Private mIroID As String = Nothing
    Private mSyasyuID As String = Nothing
    Private mIroSyurui As String = Nothing
    ''' <summary>
    ''' Assigning Nothing to an Int32 gives the type's default, so mPanelMaisu starts at 0.
    ''' </summary>
    Private mPanelMaisu As Int32 = Nothing
    ''' <summary>
    ''' The number in aParts(0) is an upper bound, not a length, so the array has exactly one
    ''' element, at index 0.
    ''' </summary>
    Private aParts(0) As Int32
    Private m_index As Int32 = 0
    ''' <summary>
    ''' The upper bound of 3 gives four Int64 slots, indices 0 to 3, each starting at 0. Using Int64
    ''' leaves room for totals beyond the Int32 range.
    ''' </summary>
    Private arPaintGoukei(3) As Int64
    ''' <summary>
    ''' The three dialog fields are only declared here, so each stays Nothing until it is assigned.
    ''' Any member that uses one must first make sure it exists.
    ''' </summary>
    Private dlgF As dlgFukasisu
    Private dlgNaiB As dlgNaiban
    Private dlgBmp As dlgBampa
    ''' <summary>
    ''' Starts False, so nothing is marked for deletion when the form opens.
    ''' </summary>
    Private flgDel As Boolean = False
    ''' <summary>
    ''' Int64 like the array above, starting at 0.
    ''' </summary>
    Private m_pKei As Int64 = 0


#End Region

End Class
