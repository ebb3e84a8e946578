Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mainMnu = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuF = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuFileOpen = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.mnuFileDel = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuSet = New System.Windows.Forms.MenuItem
        Me.mnuKeisyo = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuKokyakuDat = New System.Windows.Forms.MenuItem
        Me.mnuKDInp = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuJisya = New System.Windows.Forms.MenuItem
        Me.mnuSakusei = New System.Windows.Forms.MenuItem
        Me.mnuKData = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuSagyo = New System.Windows.Forms.MenuItem
        Me.mnuPaint = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuHZei = New System.Windows.Forms.MenuItem
        Me.mnuHiyouKoumoku = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.sbr1 = New System.Windows.Forms.StatusBarPanel
        Me.stbM = New System.Windows.Forms.StatusBar
        Me.sbp2 = New System.Windows.Forms.StatusBarPanel
        Me.sbp3 = New System.Windows.Forms.StatusBarPanel
        Me.sbp4 = New System.Windows.Forms.StatusBarPanel
        Me.sbp5 = New System.Windows.Forms.StatusBarPanel
        Me.sbp6 = New System.Windows.Forms.StatusBarPanel
        Me.sbp7 = New System.Windows.Forms.StatusBarPanel
        Me.olDAKeisyo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.oleMBasicCon = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.oleDaKokyaku = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.oleConKokyaku = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.oleDaMJisya = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.olDATitle = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.tim1 = New System.Windows.Forms.Timer(Me.components)
        Me.oleDaSyaryou = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand49 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand49 = New System.Data.OleDb.OleDbCommand
        Me.oleDaMaker = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.oleDaKokino = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPSyurui = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.oleDaNengo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.oleDaTouroku = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.oleDaHZei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.oleDaDP = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.oleCnMFile = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.oleDaHKZ = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.oleDaCarTyp = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.oleCn_Carset = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.oleDaCarSyurui = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBI = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.oleDaSgy = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBankin = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand19 = New System.Data.OleDb.OleDbCommand
        Me.oleDaKJ = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.oleDaNebiki = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand20 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaintParts = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand21 = New System.Data.OleDb.OleDbCommand
        Me.oConPaint = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand21 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaintKubun = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand22 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaintPanel = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand23 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaintHani = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand24 = New System.Data.OleDb.OleDbCommand
        Me.oleDaSyasyu = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand25 = New System.Data.OleDb.OleDbCommand
        Me.oleDaToryo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand26 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaintKiso = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand27 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaint = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand28 = New System.Data.OleDb.OleDbCommand
        Me.oleDaP_PKihonsisu = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand29 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand29 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPZairyo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand30 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand30 = New System.Data.OleDb.OleDbCommand
        Me.oleDaTeiInpei = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand31 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand31 = New System.Data.OleDb.OleDbCommand
        Me.oleDa2Tone = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand32 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand32 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand32 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand32 = New System.Data.OleDb.OleDbCommand
        Me.oleDa2Sorid = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand33 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand33 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand33 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand33 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBankinSisu = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand34 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand34 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand34 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand34 = New System.Data.OleDb.OleDbCommand
        Me.oleDaDst2Tone = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand35 = New System.Data.OleDb.OleDbCommand
        Me.oleDaDorSassyu = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand35 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand35 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand36 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand35 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBodyStripe = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand36 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand36 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand37 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand36 = New System.Data.OleDb.OleDbCommand
        Me.oleDaSheeling = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand37 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand37 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand38 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand37 = New System.Data.OleDb.OleDbCommand
        Me.oleDaWax = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand38 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand38 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand39 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand38 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBooth = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand39 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand39 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand40 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand39 = New System.Data.OleDb.OleDbCommand
        Me.oleDaNaibanPaint = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand40 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand40 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand41 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand40 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBampaBetu = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand41 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand41 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand42 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand41 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBampaJyouken = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand42 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand42 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand43 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand42 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand44 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand43 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand43 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand43 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBampaTantai = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand45 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand44 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand44 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand44 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBampaMain = New System.Data.OleDb.OleDbDataAdapter
        Me.oleDaBampaSelect = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand45 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand45 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand46 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand45 = New System.Data.OleDb.OleDbCommand
        Me.oleDaBampaFile = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand46 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand46 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand47 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand46 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPaintKisoFile = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand47 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand47 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand48 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand47 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPrintM = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand49 = New System.Data.OleDb.OleDbCommand
        Me.oleDaFileName = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand48 = New System.Data.OleDb.OleDbCommand
        Me.oleCnFileName = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand48 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand50 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand48 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPrintP = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand51 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPrintSetting = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand49 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand52 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.HlpPV = New System.Windows.Forms.HelpProvider
        Me.oleDaHiyou = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand50 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand50 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand53 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand50 = New System.Data.OleDb.OleDbCommand
        Me.oleDaHiyouDP = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand51 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand51 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand54 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand51 = New System.Data.OleDb.OleDbCommand
        Me.oleDaPrintM2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand55 = New System.Data.OleDb.OleDbCommand
        Me.oleDaZairyoWarimasi = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand52 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand52 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand56 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand52 = New System.Data.OleDb.OleDbCommand
        Me.oleDaZipMain = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand53 = New System.Data.OleDb.OleDbCommand
        Me.oCnZIP = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand53 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand57 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand53 = New System.Data.OleDb.OleDbCommand
        Me.oleDaZipKen = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbInsertCommand54 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand58 = New System.Data.OleDb.OleDbCommand
        Me.oleDaZipVer = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand54 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand55 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand59 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand54 = New System.Data.OleDb.OleDbCommand
        Me.DsFile_Name = New DranoRix.DsFile_Name
        Me.Ta_tblFileName = New DranoRix.DsFile_NameTableAdapters.ta_tblFileName
        Me.Dskeisyou1 = New DranoRix.Dskeisyou
        Me.DsTitle1 = New DranoRix.DsTitle
        Me.DsMaker1 = New DranoRix.DsMaker
        Me.DsNengo1 = New DranoRix.DsNengo
        Me.DsPSyurui1 = New DranoRix.DsPSyurui
        Me.DsKokino1 = New DranoRix.DsKokino
        Me.DsKokyaku1 = New DranoRix.DsKokyaku
        Me.DsTouroku1 = New DranoRix.DsTouroku
        Me.DsHZei1 = New DranoRix.DsHZei
        Me.DsDP1 = New DranoRix.DsDP
        Me.DsJJyohou1 = New DranoRix.DsJJyohou
        Me.DsHikazei1 = New DranoRix.DsHikazei
        Me.DsSyaryou1 = New DranoRix.DsSyaryou
        Me.DsCarTyp1 = New DranoRix.DsCarTyp
        Me.DsCarSyurui1 = New DranoRix.DsCarSyurui
        Me.DsBI1 = New DranoRix.DsBI
        Me.DsSgy1 = New DranoRix.DsSgy
        Me.DsBankin1 = New DranoRix.DsBankin
        Me.DsKJ1 = New DranoRix.DsKJ
        Me.DsNebiki1 = New DranoRix.DsNebiki
        Me.DsHKZ1 = New DranoRix.DsHKZ
        Me.DsPParts1 = New DranoRix.DsPParts
        Me.DsPKubun1 = New DranoRix.DsPKubun
        Me.DsPPanelKubun1 = New DranoRix.DsPPanelKubun
        Me.DsPPanelHani1 = New DranoRix.DsPPanelHani
        Me.DsSyasyu1 = New DranoRix.DsSyasyu
        Me.DsToryo1 = New DranoRix.DsToryo
        Me.DsPaintKiso1 = New DranoRix.dsPaintKiso
        Me.DsPaint1 = New DranoRix.DsPaint
        Me.DsP_PaintKihonSisu1 = New DranoRix.DsP_PaintKihonSisu
        Me.DsPZairyo1 = New DranoRix.DsPZairyo
        Me.DsTeiInpei1 = New DranoRix.DsTeiInpei
        Me.Ds2Tone1 = New DranoRix.Ds2Tone
        Me.Da2Sorid1 = New DranoRix.Da2Sorid
        Me.DsBankinsisu1 = New DranoRix.DsBankinsisu
        Me.DsDst2Tone1 = New DranoRix.DsDst2Tone
        Me.DsDoorSassyu1 = New DranoRix.DsDoorSassyu
        Me.DsBodyStripe1 = New DranoRix.DsBodyStripe
        Me.DsSheeling1 = New DranoRix.DsSheeling
        Me.DsWax1 = New DranoRix.DsWax
        Me.DsBooth1 = New DranoRix.DsBooth
        Me.DsNaibanPaint1 = New DranoRix.DsNaibanPaint
        Me.DsBampaBetu1 = New DranoRix.DsBampaBetu
        Me.DsBampaJyouken1 = New DranoRix.DsBampaJyouken
        Me.DsBampaTantai1 = New DranoRix.DsBampaTantai
        Me.DsBampaMain1 = New DranoRix.DsBampaMain
        Me.DsBampaFile1 = New DranoRix.DsBampaFile
        Me.DsPaintKisoFile1 = New DranoRix.DsPaintKisoFile
        Me.DsFileName1 = New DranoRix.DsFileName
        Me.DsPrintP1 = New DranoRix.DsPrintP
        Me.DsPrintSetting1 = New DranoRix.DsPrintSetting
        Me.DsHiyou1 = New DranoRix.DsHiyou
        Me.DsHiyouDP1 = New DranoRix.DsHiyouDP
        Me.DsZairyoWarimasi1 = New DranoRix.DsZairyoWarimasi
        Me.DsZipMain1 = New DranoRix.DsZipMain
        Me.DsZipKen1 = New DranoRix.DsZipKen
        Me.DsZipVer1 = New DranoRix.DsZipVer
        Me.DsPrintM1 = New DranoRix.DsPrintM
        CType(Me.sbr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFile_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dskeisyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMaker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNengo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPSyurui1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKokino1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKokyaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTouroku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsJJyohou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHikazei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSyaryou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarTyp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarSyurui1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSgy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBankin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNebiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHKZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPParts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPKubun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPPanelKubun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPPanelHani1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSyasyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsToryo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaintKiso1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsP_PaintKihonSisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPZairyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTeiInpei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds2Tone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Da2Sorid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBankinsisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDst2Tone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDoorSassyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBodyStripe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSheeling1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsWax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBooth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNaibanPaint1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaBetu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaJyouken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaTantai1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaMain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaFile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaintKisoFile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFileName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrintP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrintSetting1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHiyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHiyouDP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZairyoWarimasi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZipMain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZipKen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZipVer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrintM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mainMnu
        '
        Me.mainMnu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuF, Me.mnuSet, Me.mnuSakusei, Me.MenuItem1})
        '
        'mnuF
        '
        Me.mnuF.Index = 0
        Me.mnuF.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuFileOpen, Me.MenuItem8, Me.MenuItem9, Me.mnuFileDel, Me.MenuItem7, Me.mnuExit})
        Me.mnuF.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuF.Shortcut = System.Windows.Forms.Shortcut.CtrlF
        Me.mnuF.Text = "ファイル(&F)"
        '
        'mnuNew
        '
        Me.mnuNew.Index = 0
        Me.mnuNew.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuNew.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.mnuNew.Text = "新規作成(&N)"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Index = 1
        Me.mnuFileOpen.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuFileOpen.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuFileOpen.Text = "ファイルを開く(&O)"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Text = "-"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 3
        Me.MenuItem9.Text = "ファイルの複製"
        Me.MenuItem9.Visible = False
        '
        'mnuFileDel
        '
        Me.mnuFileDel.Index = 4
        Me.mnuFileDel.Text = "ファイルの整理"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 5
        Me.MenuItem7.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 6
        Me.mnuExit.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Me.mnuExit.Text = "終了(&E)"
        '
        'mnuSet
        '
        Me.mnuSet.Index = 1
        Me.mnuSet.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKeisyo, Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.mnuJisya})
        Me.mnuSet.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuSet.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.mnuSet.Text = "設定(&D)"
        '
        'mnuKeisyo
        '
        Me.mnuKeisyo.Index = 0
        Me.mnuKeisyo.Shortcut = System.Windows.Forms.Shortcut.CtrlG
        Me.mnuKeisyo.Text = "設定(&G)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 2
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKokyakuDat, Me.mnuKDInp})
        Me.MenuItem3.Text = "顧客情報"
        '
        'mnuKokyakuDat
        '
        Me.mnuKokyakuDat.Index = 0
        Me.mnuKokyakuDat.Text = "表示"
        '
        'mnuKDInp
        '
        Me.mnuKDInp.Index = 1
        Me.mnuKDInp.Text = "データ変換"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'mnuJisya
        '
        Me.mnuJisya.Index = 4
        Me.mnuJisya.Shortcut = System.Windows.Forms.Shortcut.CtrlJ
        Me.mnuJisya.Text = "自社情報(&J)"
        '
        'mnuSakusei
        '
        Me.mnuSakusei.Index = 2
        Me.mnuSakusei.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKData, Me.MenuItem6, Me.mnuSagyo, Me.mnuPaint, Me.MenuItem5, Me.mnuHZei, Me.mnuHiyouKoumoku})
        Me.mnuSakusei.Text = "作成(&A)"
        Me.mnuSakusei.Visible = False
        '
        'mnuKData
        '
        Me.mnuKData.Index = 0
        Me.mnuKData.Text = "顧客データ(&K)"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "-"
        '
        'mnuSagyo
        '
        Me.mnuSagyo.Index = 2
        Me.mnuSagyo.Text = "作業作成(&B)"
        '
        'mnuPaint
        '
        Me.mnuPaint.Index = 3
        Me.mnuPaint.Text = "塗装作成(&T)"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "-"
        '
        'mnuHZei
        '
        Me.mnuHZei.Index = 5
        Me.mnuHZei.Text = "非課税項目(&H)"
        '
        'mnuHiyouKoumoku
        '
        Me.mnuHiyouKoumoku.Index = 6
        Me.mnuHiyouKoumoku.Text = "費用項目(&S)"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelp, Me.MenuItem10, Me.MenuItem11})
        Me.MenuItem1.MergeOrder = 10
        Me.MenuItem1.Text = "ヘルプ"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 0
        Me.mnuHelp.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnuHelp.Text = "ヘルプ(&H)"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = "-"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Text = "バージョン"
        '
        'sbr1
        '
        Me.sbr1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.sbr1.Name = "sbr1"
        Me.sbr1.Width = 30
        '
        'stbM
        '
        Me.stbM.Location = New System.Drawing.Point(0, 197)
        Me.stbM.Name = "stbM"
        Me.stbM.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbr1, Me.sbp2, Me.sbp3, Me.sbp4, Me.sbp5, Me.sbp6, Me.sbp7})
        Me.stbM.Size = New System.Drawing.Size(1048, 22)
        Me.stbM.TabIndex = 2
        '
        'sbp2
        '
        Me.sbp2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.sbp2.Name = "sbp2"
        '
        'sbp3
        '
        Me.sbp3.Name = "sbp3"
        '
        'sbp4
        '
        Me.sbp4.Name = "sbp4"
        Me.sbp4.Width = 200
        '
        'sbp5
        '
        Me.sbp5.Name = "sbp5"
        Me.sbp5.Width = 200
        '
        'sbp6
        '
        Me.sbp6.Name = "sbp6"
        '
        'sbp7
        '
        Me.sbp7.Name = "sbp7"
        Me.sbp7.Width = 200
        '
        'olDAKeisyo
        '
        Me.olDAKeisyo.DeleteCommand = Me.OleDbDeleteCommand4
        Me.olDAKeisyo.InsertCommand = Me.OleDbInsertCommand4
        Me.olDAKeisyo.SelectCommand = Me.OleDbSelectCommand4
        Me.olDAKeisyo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "M_TKesyo", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Kesyo", "Kesyo"), New System.Data.Common.DataColumnMapping("KesyoNo", "KesyoNo")})})
        Me.olDAKeisyo.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM M_TKesyo WHERE (KesyoNo = ?) AND (Kesyo = ? OR ? IS NULL AND Kesyo IS" & _
            " NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.oleMBasicCon
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_KesyoNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KesyoNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Kesyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kesyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Kesyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kesyo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleMBasicCon
        '
        Me.oleMBasicCon.ConnectionString = resources.GetString("oleMBasicCon.ConnectionString")
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO M_TKesyo(Kesyo, KesyoNo) VALUES (?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.oleMBasicCon
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Kesyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Kesyo"), New System.Data.OleDb.OleDbParameter("KesyoNo", System.Data.OleDb.OleDbType.[Double], 0, "KesyoNo")})
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT Kesyo, KesyoNo FROM M_TKesyo"
        Me.OleDbSelectCommand4.Connection = Me.oleMBasicCon
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE M_TKesyo SET Kesyo = ?, KesyoNo = ? WHERE (KesyoNo = ?) AND (Kesyo = ? OR " & _
            "? IS NULL AND Kesyo IS NULL)"
        Me.OleDbUpdateCommand4.Connection = Me.oleMBasicCon
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Kesyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Kesyo"), New System.Data.OleDb.OleDbParameter("KesyoNo", System.Data.OleDb.OleDbType.[Double], 0, "KesyoNo"), New System.Data.OleDb.OleDbParameter("Original_KesyoNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KesyoNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Kesyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kesyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Kesyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Kesyo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaKokyaku
        '
        Me.oleDaKokyaku.DeleteCommand = Me.OleDbDeleteCommand2
        Me.oleDaKokyaku.InsertCommand = Me.OleDbInsertCommand2
        Me.oleDaKokyaku.SelectCommand = Me.OleDbSelectCommand2
        Me.oleDaKokyaku.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Kokyaku_Jyouhou", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Cell", "Cell"), New System.Data.Common.DataColumnMapping("FAX", "FAX"), New System.Data.Common.DataColumnMapping("Jyusyo1", "Jyusyo1"), New System.Data.Common.DataColumnMapping("Jyusyo2", "Jyusyo2"), New System.Data.Common.DataColumnMapping("KaisyaCell", "KaisyaCell"), New System.Data.Common.DataColumnMapping("KaisyaFAX", "KaisyaFAX"), New System.Data.Common.DataColumnMapping("KaisyaJ1", "KaisyaJ1"), New System.Data.Common.DataColumnMapping("KaisyaJ2", "KaisyaJ2"), New System.Data.Common.DataColumnMapping("KaisyaN", "KaisyaN"), New System.Data.Common.DataColumnMapping("KaisyaPost", "KaisyaPost"), New System.Data.Common.DataColumnMapping("KaisyaTEL", "KaisyaTEL"), New System.Data.Common.DataColumnMapping("KKubun", "KKubun"), New System.Data.Common.DataColumnMapping("KNo", "KNo"), New System.Data.Common.DataColumnMapping("Memo", "Memo"), New System.Data.Common.DataColumnMapping("Namae", "Namae"), New System.Data.Common.DataColumnMapping("Post", "Post"), New System.Data.Common.DataColumnMapping("TEL", "TEL")})})
        Me.oleDaKokyaku.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Connection = Me.oleConKokyaku
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_KNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Cell", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Cell", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Cell1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Cell", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FAX", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_FAX1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyusyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyusyo1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyusyo11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyusyo1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyusyo2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyusyo2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyusyo21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyusyo2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KKubun", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KKubun", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaCell", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaCell", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaCell1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaCell", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaFAX", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaFAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaFAX1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaFAX", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaJ1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaJ1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaJ11", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaJ1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaJ2", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaJ2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaJ21", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaJ2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaN", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaN", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaN1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaN", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaPost", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaPost", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaPost1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaPost", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaTEL", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaTEL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_KaisyaTEL1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KaisyaTEL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Memo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Memo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Memo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Memo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Namae", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Namae", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Namae1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Namae", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Post", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Post", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Post1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Post", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_TEL", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TEL", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_TEL1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TEL", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleConKokyaku
        '
        Me.oleConKokyaku.ConnectionString = resources.GetString("oleConKokyaku.ConnectionString")
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = resources.GetString("OleDbInsertCommand2.CommandText")
        Me.OleDbInsertCommand2.Connection = Me.oleConKokyaku
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Cell", System.Data.OleDb.OleDbType.VarWChar, 255, "Cell"), New System.Data.OleDb.OleDbParameter("FAX", System.Data.OleDb.OleDbType.VarWChar, 255, "FAX"), New System.Data.OleDb.OleDbParameter("Jyusyo1", System.Data.OleDb.OleDbType.VarWChar, 255, "Jyusyo1"), New System.Data.OleDb.OleDbParameter("Jyusyo2", System.Data.OleDb.OleDbType.VarWChar, 255, "Jyusyo2"), New System.Data.OleDb.OleDbParameter("KaisyaCell", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaCell"), New System.Data.OleDb.OleDbParameter("KaisyaFAX", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaFAX"), New System.Data.OleDb.OleDbParameter("KaisyaJ1", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaJ1"), New System.Data.OleDb.OleDbParameter("KaisyaJ2", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaJ2"), New System.Data.OleDb.OleDbParameter("KaisyaN", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaN"), New System.Data.OleDb.OleDbParameter("KaisyaPost", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaPost"), New System.Data.OleDb.OleDbParameter("KaisyaTEL", System.Data.OleDb.OleDbType.VarWChar, 255, "KaisyaTEL"), New System.Data.OleDb.OleDbParameter("KKubun", System.Data.OleDb.OleDbType.[Boolean], 2, "KKubun"), New System.Data.OleDb.OleDbParameter("KNo", System.Data.OleDb.OleDbType.[Double], 0, "KNo"), New System.Data.OleDb.OleDbParameter("Memo", System.Data.OleDb.OleDbType.VarWChar, 255, "Memo"), New System.Data.OleDb.OleDbParameter("Namae", System.Data.OleDb.OleDbType.VarWChar, 255, "Namae"), New System.Data.OleDb.OleDbParameter("Post", System.Data.OleDb.OleDbType.VarWChar, 255, "Post"), New System.Data.OleDb.OleDbParameter("TEL", System.Data.OleDb.OleDbType.VarWChar, 255, "TEL")})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT Cell, FAX, Jyusyo1, Jyusyo2, KaisyaCell, KaisyaFAX, KaisyaJ1, KaisyaJ2, Ka" & _
            "isyaN, KaisyaPost, KaisyaTEL, KKubun, KNo, [Memo], Namae, Post, TEL FROM Kokyaku" & _
            "_Jyouhou"
        Me.OleDbSelectCommand2.Connection = Me.oleConKokyaku
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.oleConKokyaku
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
    End Sub

End Class
