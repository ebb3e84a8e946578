Partial Public Class frmPaintMain
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPaintMain))
        Me.mnuPMain = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFuka = New System.Windows.Forms.MenuItem
        Me.mnuBampa = New System.Windows.Forms.MenuItem
        Me.mnuNaiban = New System.Windows.Forms.MenuItem
        Me.mnuPExit = New System.Windows.Forms.MenuItem
        Me.DsPParts1 = New DranoRix.DsPParts
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtPRate = New System.Windows.Forms.TextBox
        Me.lblPRate = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboToryo = New System.Windows.Forms.ComboBox
        Me.DsToryo1 = New DranoRix.DsToryo
        Me.lblIroNo = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblIroSyurui = New System.Windows.Forms.Label
        Me.lblKoukinou = New System.Windows.Forms.Label
        Me.DsSyasyu1 = New DranoRix.DsSyasyu
        Me.Pnl2 = New System.Windows.Forms.Panel
        Me.pnlB = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.DG2 = New System.Windows.Forms.DataGrid
        Me.DsPaint1 = New DranoRix.DsPaint
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.col0 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col8 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnUn2SRoof = New System.Windows.Forms.Button
        Me.btn2SRoof = New System.Windows.Forms.Button
        Me.chk2S = New System.Windows.Forms.CheckBox
        Me.GB2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lbl2T_ = New System.Windows.Forms.Label
        Me.lblFukaKingakuSum = New System.Windows.Forms.Label
        Me.lblFukasisuSum = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.pnl2S = New System.Windows.Forms.Panel
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cboSyasyu = New System.Windows.Forms.ComboBox
        Me.cboMaisu = New System.Windows.Forms.ComboBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.pnlTeiinpei = New System.Windows.Forms.Panel
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GPTeiinpei = New System.Windows.Forms.GroupBox
        Me.btnUnTRoof = New System.Windows.Forms.Button
        Me.btnTRoof = New System.Windows.Forms.Button
        Me.chkTeiinpei = New System.Windows.Forms.CheckBox
        Me.GPB1 = New System.Windows.Forms.GroupBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lblPBNo = New System.Windows.Forms.Label
        Me.grpOK = New System.Windows.Forms.GroupBox
        Me.btnCan = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtBuhinName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPZairyo = New System.Windows.Forms.TextBox
        Me.txtPKotin = New System.Windows.Forms.TextBox
        Me.txtPSisu = New System.Windows.Forms.TextBox
        Me.cboHani = New System.Windows.Forms.ComboBox
        Me.DsPPanelHani1 = New DranoRix.DsPPanelHani
        Me.cboKubun = New System.Windows.Forms.ComboBox
        Me.DsPPanelKubun1 = New DranoRix.DsPPanelKubun
        Me.cboBI = New System.Windows.Forms.ComboBox
        Me.DsBI1 = New DranoRix.DsBI
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lstSB = New System.Windows.Forms.ListBox
        Me.lstSK = New System.Windows.Forms.ListBox
        Me.DsPKubun1 = New DranoRix.DsPKubun
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpEdit = New System.Windows.Forms.GroupBox
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.DsP_PaintKihonSisu1 = New DranoRix.DsP_PaintKihonSisu
        Me.DsPZairyo1 = New DranoRix.DsPZairyo
        Me.DsTeiInpei1 = New DranoRix.DsTeiInpei
        Me.Da2Sorid1 = New DranoRix.Da2Sorid
        Me.DsBampaFile1 = New DranoRix.DsBampaFile
        Me.DsPaintKisoFile1 = New DranoRix.DsPaintKisoFile
        Me.DsZairyoWarimasi1 = New DranoRix.DsZairyoWarimasi
        CType(Me.DsPParts1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DsToryo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSyasyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl2.SuspendLayout()
        Me.pnlB.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaint1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GB2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnl2S.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.pnlTeiinpei.SuspendLayout()
        Me.GPTeiinpei.SuspendLayout()
        Me.GPB1.SuspendLayout()
        Me.grpOK.SuspendLayout()
        CType(Me.DsPPanelHani1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPPanelKubun1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPKubun1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEdit.SuspendLayout()
        CType(Me.DsP_PaintKihonSisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPZairyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTeiInpei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Da2Sorid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaFile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPaintKisoFile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZairyoWarimasi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuPMain
        '
        Me.mnuPMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFuka, Me.mnuBampa, Me.mnuNaiban, Me.mnuPExit})
        '
        'mnuFuka
        '
        Me.mnuFuka.Index = 0
        Me.mnuFuka.Text = "付加数値"
        '
        'mnuBampa
        '
        Me.mnuBampa.Index = 1
        Me.mnuBampa.Text = "バンパー"
        '
        'mnuNaiban
        '
        Me.mnuNaiban.Index = 2
        Me.mnuNaiban.Text = "内板塗装"
        '
        'mnuPExit
        '
        Me.mnuPExit.Index = 3
        Me.mnuPExit.Text = "閉じる"
        '
        'DsPParts1
        '
        Me.DsPParts1.DataSetName = "DsPParts"
        Me.DsPParts1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPParts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtPRate)
        Me.Panel1.Controls.Add(Me.lblPRate)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.cboToryo)
        Me.Panel1.Controls.Add(Me.lblIroNo)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.lblIroSyurui)
        Me.Panel1.Controls.Add(Me.lblKoukinou)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1005, 36)
        Me.Panel1.TabIndex = 0
        '
        'txtPRate
        '
        Me.txtPRate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPRate.Location = New System.Drawing.Point(924, 6)
        Me.txtPRate.Name = "txtPRate"
        Me.txtPRate.Size = New System.Drawing.Size(69, 21)
        Me.txtPRate.TabIndex = 16
        Me.txtPRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPRate.Visible = False
        '
        'lblPRate
        '
        Me.lblPRate.BackColor = System.Drawing.SystemColors.Info
        Me.lblPRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPRate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPRate.Location = New System.Drawing.Point(924, 3)
        Me.lblPRate.Name = "lblPRate"
        Me.lblPRate.Size = New System.Drawing.Size(69, 27)
        Me.lblPRate.TabIndex = 15
        Me.lblPRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(855, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 27)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "塗装ﾚｰﾄ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Info
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(798, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 27)
        Me.Label15.TabIndex = 13
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(738, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 27)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "材料費"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboToryo
        '
        Me.cboToryo.DataSource = Me.DsToryo1.Tables("M_Toryo")
        Me.cboToryo.DisplayMember = "Toryo"
        Me.cboToryo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboToryo.Location = New System.Drawing.Point(651, 6)
        Me.cboToryo.Name = "cboToryo"
        Me.cboToryo.Size = New System.Drawing.Size(81, 23)
        Me.cboToryo.TabIndex = 9
        Me.cboToryo.ValueMember = "Toryo"
        '
        'DsToryo1
        '
        Me.DsToryo1.DataSetName = "DsToryo"
        Me.DsToryo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsToryo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblIroNo
        '
        Me.lblIroNo.BackColor = System.Drawing.SystemColors.Info
        Me.lblIroNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIroNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIroNo.Location = New System.Drawing.Point(57, 3)
        Me.lblIroNo.Name = "lblIroNo"
        Me.lblIroNo.Size = New System.Drawing.Size(123, 27)
        Me.lblIroNo.TabIndex = 5
        Me.lblIroNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(183, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 27)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "色　種"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(567, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 27)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "塗料種類"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(369, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 27)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "高機能塗装"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 27)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "色番号"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Info
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Location = New System.Drawing.Point(645, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 27)
        Me.Label19.TabIndex = 11
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblIroSyurui
        '
        Me.lblIroSyurui.BackColor = System.Drawing.SystemColors.Info
        Me.lblIroSyurui.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIroSyurui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIroSyurui.Location = New System.Drawing.Point(243, 3)
        Me.lblIroSyurui.Name = "lblIroSyurui"
        Me.lblIroSyurui.Size = New System.Drawing.Size(123, 27)
        Me.lblIroSyurui.TabIndex = 6
        Me.lblIroSyurui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoukinou
        '
        Me.lblKoukinou.BackColor = System.Drawing.SystemColors.Info
        Me.lblKoukinou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKoukinou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoukinou.Location = New System.Drawing.Point(459, 3)
        Me.lblKoukinou.Name = "lblKoukinou"
        Me.lblKoukinou.Size = New System.Drawing.Size(105, 27)
        Me.lblKoukinou.TabIndex = 7
        Me.lblKoukinou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DsSyasyu1
        '
        Me.DsSyasyu1.DataSetName = "DsSyasyu"
        Me.DsSyasyu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsSyasyu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Pnl2
        '
        Me.Pnl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Pnl2.Controls.Add(Me.pnlB)
        Me.Pnl2.Controls.Add(Me.GroupBox2)
        Me.Pnl2.Controls.Add(Me.GroupBox1)
        Me.Pnl2.Controls.Add(Me.GB2)
        Me.Pnl2.Controls.Add(Me.GPTeiinpei)
        Me.Pnl2.Controls.Add(Me.GPB1)
        Me.Pnl2.Controls.Add(Me.lstSB)
        Me.Pnl2.Controls.Add(Me.lstSK)
        Me.Pnl2.Controls.Add(Me.Label3)
        Me.Pnl2.Controls.Add(Me.Label2)
        Me.Pnl2.Controls.Add(Me.grpEdit)
        Me.Pnl2.Location = New System.Drawing.Point(0, 39)
        Me.Pnl2.Name = "Pnl2"
        Me.Pnl2.Size = New System.Drawing.Size(1028, 699)
        Me.Pnl2.TabIndex = 1
        '
        'pnlB
        '
        Me.pnlB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlB.Controls.Add(Me.Panel3)
        Me.pnlB.Controls.Add(Me.DG2)
        Me.pnlB.Location = New System.Drawing.Point(192, 126)
        Me.pnlB.Name = "pnlB"
        Me.pnlB.Size = New System.Drawing.Size(693, 379)
        Me.pnlB.TabIndex = 26
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel3.Controls.Add(Me.Label105)
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label95)
        Me.Panel3.Controls.Add(Me.Label97)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.Label104)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(687, 30)
        Me.Panel3.TabIndex = 25
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.Info
        Me.Label105.Location = New System.Drawing.Point(3, 3)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(15, 24)
        Me.Label105.TabIndex = 35
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(18, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(63, 24)
        Me.Label62.TabIndex = 34
        Me.Label62.Text = "No"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label95.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(521, 3)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(75, 24)
        Me.Label95.TabIndex = 33
        Me.Label95.Text = "工賃"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label97.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(475, 3)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(45, 24)
        Me.Label97.TabIndex = 32
        Me.Label97.Text = "指数"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(597, 3)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(72, 24)
        Me.Label99.TabIndex = 30
        Me.Label99.Text = "材料費"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(436, 3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(39, 24)
        Me.Label101.TabIndex = 28
        Me.Label101.Text = "範囲"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label102.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(391, 3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(45, 24)
        Me.Label102.TabIndex = 27
        Me.Label102.Text = "部品"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(81, 3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(70, 24)
        Me.Label103.TabIndex = 26
        Me.Label103.Text = "部位"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(151, 3)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(240, 24)
        Me.Label104.TabIndex = 25
        Me.Label104.Text = "部位名"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG2
        '
        Me.DG2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG2.CaptionVisible = False
        Me.DG2.ColumnHeadersVisible = False
        Me.DG2.DataMember = "tbl_PaintSS"
        Me.DG2.DataSource = Me.DsPaint1
        Me.DG2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DG2.GridLineColor = System.Drawing.SystemColors.GrayText
        Me.DG2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG2.Location = New System.Drawing.Point(3, 36)
        Me.DG2.Name = "DG2"
        Me.DG2.PreferredColumnWidth = 20
        Me.DG2.ReadOnly = True
        Me.DG2.RowHeaderWidth = 18
        Me.DG2.Size = New System.Drawing.Size(687, 337)
        Me.DG2.TabIndex = 0
        Me.DG2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DsPaint1
        '
        Me.DsPaint1.DataSetName = "DsPaint"
        Me.DsPaint1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPaint1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.LightCyan
        Me.DataGridTableStyle1.DataGrid = Me.DG2
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.col0, Me.col1, Me.col2, Me.col3, Me.col4, Me.col5, Me.col6, Me.col7, Me.col8})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "tbl_PaintSS"
        Me.DataGridTableStyle1.RowHeaderWidth = 18
        '
        'col0
        '
        Me.col0.Format = ""
        Me.col0.FormatInfo = Nothing
        Me.col0.MappingName = "PID"
        Me.col0.NullText = ""
        Me.col0.Width = 65
        '
        'col1
        '
        Me.col1.Format = ""
        Me.col1.FormatInfo = Nothing
        Me.col1.MappingName = "Bui"
        Me.col1.NullText = ""
        Me.col1.Width = 70
        '
        'col2
        '
        Me.col2.Format = ""
        Me.col2.FormatInfo = Nothing
        Me.col2.MappingName = "BuiName"
        Me.col2.NullText = ""
        Me.col2.Width = 240
        '
        'col3
        '
        Me.col3.Format = ""
        Me.col3.FormatInfo = Nothing
        Me.col3.MappingName = "Panel"
        Me.col3.NullText = ""
        Me.col3.Width = 45
        '
        'col4
        '
        Me.col4.Format = ""
        Me.col4.FormatInfo = Nothing
        Me.col4.MappingName = "Hani"
        Me.col4.NullText = ""
        Me.col4.Width = 40
        '
        'col5
        '
        Me.col5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col5.Format = "F"
        Me.col5.FormatInfo = Nothing
        Me.col5.MappingName = "PSisu"
        Me.col5.NullText = ""
        Me.col5.Width = 45
        '
        'col6
        '
        Me.col6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col6.Format = "#,###"
        Me.col6.FormatInfo = Nothing
        Me.col6.MappingName = "PKK"
        Me.col6.NullText = ""
        Me.col6.Width = 75
        '
        'col7
        '
        Me.col7.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col7.Format = "#,###"
        Me.col7.FormatInfo = Nothing
        Me.col7.MappingName = "Zairyo"
        Me.col7.NullText = ""
        Me.col7.Width = 70
        '
        'col8
        '
        Me.col8.Format = ""
        Me.col8.FormatInfo = Nothing
        Me.col8.MappingName = "Pno"
        Me.col8.Width = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Location = New System.Drawing.Point(681, 511)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(324, 182)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Info
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(177, 140)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(138, 30)
        Me.Label28.TabIndex = 11
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Info
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(177, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(138, 30)
        Me.Label29.TabIndex = 10
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Info
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(177, 110)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(138, 30)
        Me.Label34.TabIndex = 9
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Info
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(177, 50)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(138, 30)
        Me.Label35.TabIndex = 8
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Info
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(177, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(138, 30)
        Me.Label36.TabIndex = 7
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 140)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(168, 30)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "小　　　　　計"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(9, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 30)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "バ　ン　パ　ー"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(9, 110)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(168, 30)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "材　　料　　費"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(9, 50)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(168, 30)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "基　礎　加　算　金　額"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(9, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 30)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "塗　装　工　賃　　計"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnUn2SRoof)
        Me.GroupBox1.Controls.Add(Me.btn2SRoof)
        Me.GroupBox1.Controls.Add(Me.chk2S)
        Me.GroupBox1.Location = New System.Drawing.Point(888, 228)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(117, 102)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        '
        'btnUn2SRoof
        '
        Me.btnUn2SRoof.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnUn2SRoof.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUn2SRoof.Location = New System.Drawing.Point(6, 66)
        Me.btnUn2SRoof.Name = "btnUn2SRoof"
        Me.btnUn2SRoof.Size = New System.Drawing.Size(105, 30)
        Me.btnUn2SRoof.TabIndex = 1
        Me.btnUn2SRoof.Text = "ﾙｰﾌ以外追加"
        '
        'btn2SRoof
        '
        Me.btn2SRoof.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn2SRoof.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn2SRoof.Location = New System.Drawing.Point(6, 30)
        Me.btn2SRoof.Name = "btn2SRoof"
        Me.btn2SRoof.Size = New System.Drawing.Size(105, 30)
        Me.btn2SRoof.TabIndex = 0
        Me.btn2SRoof.Text = "ﾙｰﾌ追加"
        '
        'chk2S
        '
        Me.chk2S.Location = New System.Drawing.Point(3, 9)
        Me.chk2S.Name = "chk2S"
        Me.chk2S.Size = New System.Drawing.Size(105, 18)
        Me.chk2S.TabIndex = 0
        Me.chk2S.Text = "2ｺｰﾄｿﾘｯﾄﾞ塗装"
        '
        'GB2
        '
        Me.GB2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GB2.Controls.Add(Me.Label12)
        Me.GB2.Controls.Add(Me.Panel6)
        Me.GB2.Controls.Add(Me.pnl2S)
        Me.GB2.Controls.Add(Me.Panel4)
        Me.GB2.Controls.Add(Me.pnlTeiinpei)
        Me.GB2.Controls.Add(Me.Label26)
        Me.GB2.Controls.Add(Me.Label25)
        Me.GB2.Controls.Add(Me.Label24)
        Me.GB2.Location = New System.Drawing.Point(194, 511)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(477, 182)
        Me.GB2.TabIndex = 23
        Me.GB2.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(180, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 21)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "車　種"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.lbl2T_)
        Me.Panel6.Controls.Add(Me.lblFukaKingakuSum)
        Me.Panel6.Controls.Add(Me.lblFukasisuSum)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Location = New System.Drawing.Point(6, 137)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(459, 33)
        Me.Panel6.TabIndex = 37
        '
        'lbl2T_
        '
        Me.lbl2T_.BackColor = System.Drawing.SystemColors.Info
        Me.lbl2T_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2T_.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2T_.Location = New System.Drawing.Point(202, 3)
        Me.lbl2T_.Name = "lbl2T_"
        Me.lbl2T_.Size = New System.Drawing.Size(51, 23)
        Me.lbl2T_.TabIndex = 36
        Me.lbl2T_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl2T_.Visible = False
        '
        'lblFukaKingakuSum
        '
        Me.lblFukaKingakuSum.BackColor = System.Drawing.SystemColors.Info
        Me.lblFukaKingakuSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFukaKingakuSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukaKingakuSum.Location = New System.Drawing.Point(378, 3)
        Me.lblFukaKingakuSum.Name = "lblFukaKingakuSum"
        Me.lblFukaKingakuSum.Size = New System.Drawing.Size(72, 23)
        Me.lblFukaKingakuSum.TabIndex = 35
        Me.lblFukaKingakuSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFukasisuSum
        '
        Me.lblFukasisuSum.BackColor = System.Drawing.SystemColors.Info
        Me.lblFukasisuSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFukasisuSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukasisuSum.Location = New System.Drawing.Point(324, 3)
        Me.lblFukasisuSum.Name = "lblFukasisuSum"
        Me.lblFukasisuSum.Size = New System.Drawing.Size(51, 23)
        Me.lblFukasisuSum.TabIndex = 34
        Me.lblFukasisuSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(162, 24)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "付　加　数　値"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl2S
        '
        Me.pnl2S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl2S.Controls.Add(Me.TextBox6)
        Me.pnl2S.Controls.Add(Me.TextBox7)
        Me.pnl2S.Controls.Add(Me.Label22)
        Me.pnl2S.Location = New System.Drawing.Point(6, 104)
        Me.pnl2S.Name = "pnl2S"
        Me.pnl2S.Size = New System.Drawing.Size(459, 33)
        Me.pnl2S.TabIndex = 36
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(324, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(51, 23)
        Me.TextBox6.TabIndex = 34
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(378, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(72, 23)
        Me.TextBox7.TabIndex = 33
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(162, 24)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "２コートソリッド加算数値"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.cboSyasyu)
        Me.Panel4.Controls.Add(Me.cboMaisu)
        Me.Panel4.Controls.Add(Me.TextBox3)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Location = New System.Drawing.Point(6, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(459, 33)
        Me.Panel4.TabIndex = 35
        '
        'cboSyasyu
        '
        Me.cboSyasyu.DataSource = Me.DsSyasyu1.Tables("M_Syasyu")
        Me.cboSyasyu.DisplayMember = "Syasyu"
        Me.cboSyasyu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSyasyu.Location = New System.Drawing.Point(168, 3)
        Me.cboSyasyu.Name = "cboSyasyu"
        Me.cboSyasyu.Size = New System.Drawing.Size(102, 23)
        Me.cboSyasyu.TabIndex = 38
        Me.cboSyasyu.ValueMember = "SID"
        '
        'cboMaisu
        '
        Me.cboMaisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboMaisu.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cboMaisu.Location = New System.Drawing.Point(276, 3)
        Me.cboMaisu.Name = "cboMaisu"
        Me.cboMaisu.Size = New System.Drawing.Size(42, 23)
        Me.cboMaisu.TabIndex = 37
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(378, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(72, 23)
        Me.TextBox3.TabIndex = 36
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(324, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(51, 23)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(162, 19)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "基　礎　加　算　数　値"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTeiinpei
        '
        Me.pnlTeiinpei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlTeiinpei.Controls.Add(Me.TextBox4)
        Me.pnlTeiinpei.Controls.Add(Me.TextBox5)
        Me.pnlTeiinpei.Controls.Add(Me.Label21)
        Me.pnlTeiinpei.Location = New System.Drawing.Point(6, 74)
        Me.pnlTeiinpei.Name = "pnlTeiinpei"
        Me.pnlTeiinpei.Size = New System.Drawing.Size(459, 30)
        Me.pnlTeiinpei.TabIndex = 34
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(324, 1)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(51, 23)
        Me.TextBox4.TabIndex = 32
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(378, 1)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(72, 23)
        Me.TextBox5.TabIndex = 31
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 24)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "低隠蔽性塗料加算数値"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(399, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(54, 18)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "工　賃"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(339, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 18)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "数 値"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(282, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 27)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "ﾊﾟﾈﾙ枚数"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPTeiinpei
        '
        Me.GPTeiinpei.Controls.Add(Me.btnUnTRoof)
        Me.GPTeiinpei.Controls.Add(Me.btnTRoof)
        Me.GPTeiinpei.Controls.Add(Me.chkTeiinpei)
        Me.GPTeiinpei.Location = New System.Drawing.Point(888, 126)
        Me.GPTeiinpei.Name = "GPTeiinpei"
        Me.GPTeiinpei.Size = New System.Drawing.Size(117, 105)
        Me.GPTeiinpei.TabIndex = 22
        Me.GPTeiinpei.TabStop = False
        '
        'btnUnTRoof
        '
        Me.btnUnTRoof.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnUnTRoof.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUnTRoof.Location = New System.Drawing.Point(6, 66)
        Me.btnUnTRoof.Name = "btnUnTRoof"
        Me.btnUnTRoof.Size = New System.Drawing.Size(105, 30)
        Me.btnUnTRoof.TabIndex = 1
        Me.btnUnTRoof.Text = "ﾙｰﾌ以外追加"
        '
        'btnTRoof
        '
        Me.btnTRoof.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnTRoof.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTRoof.Location = New System.Drawing.Point(6, 30)
        Me.btnTRoof.Name = "btnTRoof"
        Me.btnTRoof.Size = New System.Drawing.Size(105, 30)
        Me.btnTRoof.TabIndex = 0
        Me.btnTRoof.Text = "ﾙｰﾌ追加"
        '
        'chkTeiinpei
        '
        Me.chkTeiinpei.Location = New System.Drawing.Point(6, 9)
        Me.chkTeiinpei.Name = "chkTeiinpei"
        Me.chkTeiinpei.Size = New System.Drawing.Size(105, 18)
        Me.chkTeiinpei.TabIndex = 0
        Me.chkTeiinpei.Text = "低隠蔽性塗料"
        '
        'GPB1
        '
        Me.GPB1.Controls.Add(Me.btnAdd)
        Me.GPB1.Controls.Add(Me.lblPBNo)
        Me.GPB1.Controls.Add(Me.grpOK)
        Me.GPB1.Controls.Add(Me.txtBuhinName)
        Me.GPB1.Controls.Add(Me.Label1)
        Me.GPB1.Controls.Add(Me.txtPZairyo)
        Me.GPB1.Controls.Add(Me.txtPKotin)
        Me.GPB1.Controls.Add(Me.txtPSisu)
        Me.GPB1.Controls.Add(Me.cboHani)
        Me.GPB1.Controls.Add(Me.cboKubun)
        Me.GPB1.Controls.Add(Me.cboBI)
        Me.GPB1.Controls.Add(Me.Label4)
        Me.GPB1.Controls.Add(Me.Label5)
        Me.GPB1.Controls.Add(Me.Label6)
        Me.GPB1.Controls.Add(Me.Label9)
        Me.GPB1.Controls.Add(Me.Label8)
        Me.GPB1.Controls.Add(Me.Label7)
        Me.GPB1.Location = New System.Drawing.Point(192, 3)
        Me.GPB1.Name = "GPB1"
        Me.GPB1.Size = New System.Drawing.Size(813, 120)
        Me.GPB1.TabIndex = 20
        Me.GPB1.TabStop = False
        '
        'btnAdd
        '
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(684, 15)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(123, 99)
        Me.btnAdd.TabIndex = 34
        Me.btnAdd.Text = "追　　加"
        '
        'lblPBNo
        '
        Me.lblPBNo.BackColor = System.Drawing.SystemColors.Info
        Me.lblPBNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPBNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPBNo.Location = New System.Drawing.Point(9, 36)
        Me.lblPBNo.Name = "lblPBNo"
        Me.lblPBNo.Size = New System.Drawing.Size(84, 23)
        Me.lblPBNo.TabIndex = 36
        Me.lblPBNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpOK
        '
        Me.grpOK.Controls.Add(Me.btnCan)
        Me.grpOK.Controls.Add(Me.btnOK)
        Me.grpOK.Location = New System.Drawing.Point(690, 18)
        Me.grpOK.Name = "grpOK"
        Me.grpOK.Size = New System.Drawing.Size(117, 93)
        Me.grpOK.TabIndex = 35
        Me.grpOK.TabStop = False
        Me.grpOK.Visible = False
        '
        'btnCan
        '
        Me.btnCan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCan.Location = New System.Drawing.Point(6, 54)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(105, 30)
        Me.btnCan.TabIndex = 1
        Me.btnCan.Text = "キャンセル"
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(6, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(105, 30)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "O K"
        '
        'txtBuhinName
        '
        Me.txtBuhinName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBuhinName.Location = New System.Drawing.Point(96, 36)
        Me.txtBuhinName.Name = "txtBuhinName"
        Me.txtBuhinName.Size = New System.Drawing.Size(546, 23)
        Me.txtBuhinName.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(642, 48)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "部　品　名"
        '
        'txtPZairyo
        '
        Me.txtPZairyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPZairyo.Location = New System.Drawing.Point(546, 87)
        Me.txtPZairyo.Name = "txtPZairyo"
        Me.txtPZairyo.Size = New System.Drawing.Size(96, 23)
        Me.txtPZairyo.TabIndex = 25
        Me.txtPZairyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPKotin
        '
        Me.txtPKotin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPKotin.Location = New System.Drawing.Point(432, 87)
        Me.txtPKotin.Name = "txtPKotin"
        Me.txtPKotin.Size = New System.Drawing.Size(96, 23)
        Me.txtPKotin.TabIndex = 24
        Me.txtPKotin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPSisu
        '
        Me.txtPSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPSisu.Location = New System.Drawing.Point(318, 87)
        Me.txtPSisu.Name = "txtPSisu"
        Me.txtPSisu.Size = New System.Drawing.Size(96, 23)
        Me.txtPSisu.TabIndex = 23
        Me.txtPSisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboHani
        '
        Me.cboHani.DataSource = Me.DsPPanelHani1.Tables("PPSiz")
        Me.cboHani.DisplayMember = "PSize"
        Me.cboHani.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHani.Location = New System.Drawing.Point(207, 87)
        Me.cboHani.Name = "cboHani"
        Me.cboHani.Size = New System.Drawing.Size(87, 24)
        Me.cboHani.TabIndex = 22
        Me.cboHani.ValueMember = "PSize"
        '
        'DsPPanelHani1
        '
        Me.DsPPanelHani1.DataSetName = "DsPPanelHani"
        Me.DsPPanelHani1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPPanelHani1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboKubun
        '
        Me.cboKubun.DataSource = Me.DsPPanelKubun1.Tables("PPKubun")
        Me.cboKubun.DisplayMember = "PPanel"
        Me.cboKubun.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKubun.Location = New System.Drawing.Point(108, 87)
        Me.cboKubun.Name = "cboKubun"
        Me.cboKubun.Size = New System.Drawing.Size(87, 24)
        Me.cboKubun.TabIndex = 21
        Me.cboKubun.ValueMember = "PPanel"
        '
        'DsPPanelKubun1
        '
        Me.DsPPanelKubun1.DataSetName = "DsPPanelKubun"
        Me.DsPPanelKubun1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPPanelKubun1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboBI
        '
        Me.cboBI.DataSource = Me.DsBI1.Tables("M_BI")
        Me.cboBI.DisplayMember = "bui"
        Me.cboBI.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBI.Location = New System.Drawing.Point(12, 87)
        Me.cboBI.Name = "cboBI"
        Me.cboBI.Size = New System.Drawing.Size(87, 24)
        Me.cboBI.TabIndex = 20
        Me.cboBI.ValueMember = "bui"
        '
        'DsBI1
        '
        Me.DsBI1.DataSetName = "DsBI"
        Me.DsBI1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsBI1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 48)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "部　位"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(102, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 48)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "作業区分"
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(201, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 48)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "塗装範囲"
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(540, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 48)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "材料費"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(426, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 48)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "工　賃"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(312, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 48)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "指　数"
        '
        'lstSB
        '
        Me.lstSB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstSB.DisplayMember = "PaintDB.SagyouNaiyou"
        Me.lstSB.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSB.ItemHeight = 16
        Me.lstSB.Location = New System.Drawing.Point(9, 270)
        Me.lstSB.Name = "lstSB"
        Me.lstSB.Size = New System.Drawing.Size(177, 404)
        Me.lstSB.TabIndex = 1
        Me.lstSB.ValueMember = "PaintDB.SagyouNaiyou"
        '
        'lstSK
        '
        Me.lstSK.DataSource = Me.DsPKubun1.Tables("TKubunDB")
        Me.lstSK.DisplayMember = "Kubunmei"
        Me.lstSK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSK.ItemHeight = 16
        Me.lstSK.Location = New System.Drawing.Point(9, 27)
        Me.lstSK.Name = "lstSK"
        Me.lstSK.Size = New System.Drawing.Size(177, 212)
        Me.lstSK.TabIndex = 0
        Me.lstSK.ValueMember = "KCode"
        '
        'DsPKubun1
        '
        Me.DsPKubun1.DataSetName = "DsPKubun"
        Me.DsPKubun1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPKubun1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 249)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 444)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "部　品　名"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 240)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "部品区分"
        '
        'grpEdit
        '
        Me.grpEdit.Controls.Add(Me.btnDel)
        Me.grpEdit.Controls.Add(Me.btnEdit)
        Me.grpEdit.Location = New System.Drawing.Point(888, 333)
        Me.grpEdit.Name = "grpEdit"
        Me.grpEdit.Size = New System.Drawing.Size(117, 93)
        Me.grpEdit.TabIndex = 27
        Me.grpEdit.TabStop = False
        '
        'btnDel
        '
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDel.Location = New System.Drawing.Point(6, 54)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(105, 30)
        Me.btnDel.TabIndex = 1
        Me.btnDel.Text = "削　除"
        '
        'btnEdit
        '
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(6, 12)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(105, 30)
        Me.btnEdit.TabIndex = 0
        Me.btnEdit.Text = "編　集"
        '
        'DsP_PaintKihonSisu1
        '
        Me.DsP_PaintKihonSisu1.DataSetName = "DsP_PaintKihonSisu"
        Me.DsP_PaintKihonSisu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsP_PaintKihonSisu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPZairyo1
        '
        Me.DsPZairyo1.DataSetName = "DsPZairyo"
        Me.DsPZairyo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPZairyo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTeiInpei1
        '
        Me.DsTeiInpei1.DataSetName = "DsTeiInpei"
        Me.DsTeiInpei1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsTeiInpei1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Da2Sorid1
        '
        Me.Da2Sorid1.DataSetName = "Da2Sorid"
        Me.Da2Sorid1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.Da2Sorid1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBampaFile1
        '
        Me.DsBampaFile1.DataSetName = "DsBampaFile"
        Me.DsBampaFile1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsBampaFile1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPaintKisoFile1
        '
        Me.DsPaintKisoFile1.DataSetName = "DsPaintKisoFile"
        Me.DsPaintKisoFile1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPaintKisoFile1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZairyoWarimasi1
        '
        Me.DsZairyoWarimasi1.DataSetName = "DsZairyoWarimasi"
        Me.DsZairyoWarimasi1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsZairyoWarimasi1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmPaintMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1028, 740)
        Me.Controls.Add(Me.Pnl2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mnuPMain
        Me.Name = "frmPaintMain"
        Me.Text = "塗装作業"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DsPParts1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.DsToryo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSyasyu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl2.ResumeLayout(False)
        Me.pnlB.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaint1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GB2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.pnl2S.ResumeLayout(False)
        Me.pnl2S.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnlTeiinpei.ResumeLayout(False)
        Me.pnlTeiinpei.PerformLayout()
        Me.GPTeiinpei.ResumeLayout(False)
        Me.GPB1.ResumeLayout(False)
        Me.GPB1.PerformLayout()
        Me.grpOK.ResumeLayout(False)
        CType(Me.DsPPanelHani1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPPanelKubun1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPKubun1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEdit.ResumeLayout(False)
        CType(Me.DsP_PaintKihonSisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPZairyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTeiInpei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Da2Sorid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaFile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaintKisoFile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZairyoWarimasi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
