Partial Class frmFile
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.pnlFileOpen = New System.Windows.Forms.Panel
        Me.TB1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.DsFileName1 = New DranoRix.DsFileName
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblOutD = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblInD = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.rdoOD = New System.Windows.Forms.RadioButton
        Me.rdoID = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblTd = New System.Windows.Forms.Label
        Me.nmdYea = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.nmdMon = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblFileGoukei = New System.Windows.Forms.Label
        Me.lblFileTosou = New System.Windows.Forms.Label
        Me.lblFileKoutin = New System.Windows.Forms.Label
        Me.lblFileBuhin = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.lblSyukoDay = New System.Windows.Forms.Label
        Me.lblNyukoDay = New System.Windows.Forms.Label
        Me.lblTourokuNo = New System.Windows.Forms.Label
        Me.lblSyamei = New System.Windows.Forms.Label
        Me.lblKokyakumei = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.dgv1 = New System.Windows.Forms.DataGridView
        Me.pnlFileSave = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.dtpOutD = New System.Windows.Forms.DateTimePicker
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpInD = New System.Windows.Forms.DateTimePicker
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.DsKJ1 = New DranoRix.DsKJ
        Me.DsDP1 = New DranoRix.DsDP
        Me.DsNebiki1 = New DranoRix.DsNebiki
        Me.DsHKZ1 = New DranoRix.DsHKZ
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnSel = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.TLpnl1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button9 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.DsFile_Name1 = New DranoRix.DsFile_Name
        Me.pnlFileOpen.SuspendLayout()
        Me.TB1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DsFileName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nmdYea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmdMon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFileSave.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DsKJ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNebiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHKZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TLpnl1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DsFile_Name1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlFileOpen
        '
        Me.pnlFileOpen.Controls.Add(Me.TB1)
        Me.pnlFileOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFileOpen.Location = New System.Drawing.Point(0, 0)
        Me.pnlFileOpen.Name = "pnlFileOpen"
        Me.pnlFileOpen.Size = New System.Drawing.Size(947, 900)
        Me.pnlFileOpen.TabIndex = 0
        '
        'TB1
        '
        Me.TB1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TB1.Controls.Add(Me.TabPage1)
        Me.TB1.Controls.Add(Me.TabPage3)
        Me.TB1.Location = New System.Drawing.Point(3, 3)
        Me.TB1.Name = "TB1"
        Me.TB1.SelectedIndex = 0
        Me.TB1.Size = New System.Drawing.Size(941, 894)
        Me.TB1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(933, 868)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ファイル"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(9, 446)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(123, 39)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "ファイルの削除"
        Me.Button5.Visible = False
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(6, 36)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 21)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "ファイル名"
        '
        'Label33
        '
        Me.Label33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileAdress", True))
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(909, 30)
        Me.Label33.TabIndex = 4
        '
        'DsFileName1
        '
        Me.DsFileName1.DataSetName = "DsFileName"
        Me.DsFileName1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsFileName1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.DsFileName1.Tables("tbl_File")
        Me.ListBox1.DisplayMember = "FileName"
        Me.ListBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(6, 57)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(402, 364)
        Me.ListBox1.TabIndex = 2
        Me.ListBox1.ValueMember = "FileAdress"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(711, 428)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(195, 57)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "キャンセル"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblOutD)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.lblInD)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(441, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(471, 305)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lblOutD
        '
        Me.lblOutD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileOutDay", True))
        Me.lblOutD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutD.Location = New System.Drawing.Point(108, 267)
        Me.lblOutD.Name = "lblOutD"
        Me.lblOutD.Size = New System.Drawing.Size(336, 21)
        Me.lblOutD.TabIndex = 19
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(15, 267)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(84, 21)
        Me.Label61.TabIndex = 18
        Me.Label61.Text = "出　庫　日"
        '
        'lblInD
        '
        Me.lblInD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileInDay", True))
        Me.lblInD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInD.Location = New System.Drawing.Point(108, 236)
        Me.lblInD.Name = "lblInD"
        Me.lblInD.Size = New System.Drawing.Size(336, 21)
        Me.lblInD.TabIndex = 17
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(15, 236)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(84, 21)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "入　庫　日"
        '
        'Label16
        '
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileGoukei", True))
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(108, 207)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(336, 21)
        Me.Label16.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileTosou", True))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(108, 177)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(336, 21)
        Me.Label15.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileBuhin", True))
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(108, 147)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(336, 21)
        Me.Label14.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileKoutin", True))
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(108, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(336, 21)
        Me.Label13.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileCarName", True))
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(108, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(336, 21)
        Me.Label12.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsFileName1.Tables("tbl_File"), "FileTourokuNo", True))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(108, 57)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(336, 21)
        Me.Label11.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(108, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(333, 21)
        Me.Label9.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 207)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 21)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "合　計　額"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 21)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "塗装費用"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 21)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "部　品　代　"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "工　　賃"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 21)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "車　　名"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "登録番号"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "作　成　日"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(455, 428)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(195, 57)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "ファイルを開く"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.dgv1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(933, 868)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "スケジュール"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(926, 196)
        Me.Panel1.TabIndex = 5
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(135, 149)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 42)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "表　示"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdoOD)
        Me.GroupBox5.Controls.Add(Me.rdoID)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 102)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(206, 41)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "並び替え"
        '
        'rdoOD
        '
        Me.rdoOD.AutoSize = True
        Me.rdoOD.Location = New System.Drawing.Point(129, 17)
        Me.rdoOD.Name = "rdoOD"
        Me.rdoOD.Size = New System.Drawing.Size(71, 16)
        Me.rdoOD.TabIndex = 1
        Me.rdoOD.TabStop = True
        Me.rdoOD.Text = "出庫日順"
        Me.rdoOD.UseVisualStyleBackColor = True
        '
        'rdoID
        '
        Me.rdoID.AutoSize = True
        Me.rdoID.Location = New System.Drawing.Point(11, 17)
        Me.rdoID.Name = "rdoID"
        Me.rdoID.Size = New System.Drawing.Size(71, 16)
        Me.rdoID.TabIndex = 0
        Me.rdoID.TabStop = True
        Me.rdoID.Text = "入庫日順"
        Me.rdoID.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblTd)
        Me.GroupBox6.Controls.Add(Me.nmdYea)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.nmdMon)
        Me.GroupBox6.Controls.Add(Me.Label55)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(206, 85)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        '
        'lblTd
        '
        Me.lblTd.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTd.Location = New System.Drawing.Point(51, 17)
        Me.lblTd.Name = "lblTd"
        Me.lblTd.Size = New System.Drawing.Size(120, 25)
        Me.lblTd.TabIndex = 12
        Me.lblTd.Text = "Label5"
        Me.lblTd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'nmdYea
        '
        Me.nmdYea.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nmdYea.Location = New System.Drawing.Point(4, 52)
        Me.nmdYea.Maximum = New Decimal(New Integer() {2050, 0, 0, 0})
        Me.nmdYea.Minimum = New Decimal(New Integer() {2007, 0, 0, 0})
        Me.nmdYea.Name = "nmdYea"
        Me.nmdYea.Size = New System.Drawing.Size(76, 26)
        Me.nmdYea.TabIndex = 5
        Me.nmdYea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmdYea.Value = New Decimal(New Integer() {2007, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(174, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 12)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "です。"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(182, 62)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 16)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "月"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(13, 28)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(39, 12)
        Me.Label54.TabIndex = 10
        Me.Label54.Text = "今日は"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'nmdMon
        '
        Me.nmdMon.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nmdMon.Location = New System.Drawing.Point(125, 52)
        Me.nmdMon.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nmdMon.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmdMon.Name = "nmdMon"
        Me.nmdMon.Size = New System.Drawing.Size(51, 26)
        Me.nmdMon.TabIndex = 6
        Me.nmdMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmdMon.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(86, 62)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 16)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = "年"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Ivory
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Location = New System.Drawing.Point(235, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(690, 190)
        Me.Panel2.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblFileGoukei, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFileTosou, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFileKoutin, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFileBuhin, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label60, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSyukoDay, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNyukoDay, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTourokuNo, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSyamei, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblKokyakumei, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label66, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label67, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label68, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label69, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label70, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label72, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label73, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label74, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label75, 2, 0)
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(686, 137)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'lblFileGoukei
        '
        Me.lblFileGoukei.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFileGoukei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFileGoukei.Location = New System.Drawing.Point(446, 109)
        Me.lblFileGoukei.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFileGoukei.Name = "lblFileGoukei"
        Me.lblFileGoukei.Size = New System.Drawing.Size(235, 23)
        Me.lblFileGoukei.TabIndex = 3
        Me.lblFileGoukei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFileTosou
        '
        Me.lblFileTosou.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFileTosou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFileTosou.Location = New System.Drawing.Point(446, 83)
        Me.lblFileTosou.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFileTosou.Name = "lblFileTosou"
        Me.lblFileTosou.Size = New System.Drawing.Size(235, 21)
        Me.lblFileTosou.TabIndex = 3
        Me.lblFileTosou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFileKoutin
        '
        Me.lblFileKoutin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFileKoutin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFileKoutin.Location = New System.Drawing.Point(446, 57)
        Me.lblFileKoutin.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFileKoutin.Name = "lblFileKoutin"
        Me.lblFileKoutin.Size = New System.Drawing.Size(235, 21)
        Me.lblFileKoutin.TabIndex = 3
        Me.lblFileKoutin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFileBuhin
        '
        Me.lblFileBuhin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFileBuhin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFileBuhin.Location = New System.Drawing.Point(446, 31)
        Me.lblFileBuhin.Margin = New System.Windows.Forms.Padding(2)
        Me.lblFileBuhin.Name = "lblFileBuhin"
        Me.lblFileBuhin.Size = New System.Drawing.Size(235, 21)
        Me.lblFileBuhin.TabIndex = 3
        Me.lblFileBuhin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(446, 5)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(235, 21)
        Me.Label60.TabIndex = 3
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSyukoDay
        '
        Me.lblSyukoDay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSyukoDay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyukoDay.Location = New System.Drawing.Point(107, 109)
        Me.lblSyukoDay.Margin = New System.Windows.Forms.Padding(2)
        Me.lblSyukoDay.Name = "lblSyukoDay"
        Me.lblSyukoDay.Size = New System.Drawing.Size(232, 23)
        Me.lblSyukoDay.TabIndex = 3
        Me.lblSyukoDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNyukoDay
        '
        Me.lblNyukoDay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNyukoDay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyukoDay.Location = New System.Drawing.Point(107, 83)
        Me.lblNyukoDay.Margin = New System.Windows.Forms.Padding(2)
        Me.lblNyukoDay.Name = "lblNyukoDay"
        Me.lblNyukoDay.Size = New System.Drawing.Size(232, 21)
        Me.lblNyukoDay.TabIndex = 3
        Me.lblNyukoDay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTourokuNo
        '
        Me.lblTourokuNo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTourokuNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTourokuNo.Location = New System.Drawing.Point(107, 57)
        Me.lblTourokuNo.Margin = New System.Windows.Forms.Padding(2)
        Me.lblTourokuNo.Name = "lblTourokuNo"
        Me.lblTourokuNo.Size = New System.Drawing.Size(232, 21)
        Me.lblTourokuNo.TabIndex = 3
        Me.lblTourokuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSyamei
        '
        Me.lblSyamei.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSyamei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyamei.Location = New System.Drawing.Point(107, 31)
        Me.lblSyamei.Margin = New System.Windows.Forms.Padding(2)
        Me.lblSyamei.Name = "lblSyamei"
        Me.lblSyamei.Size = New System.Drawing.Size(232, 21)
        Me.lblSyamei.TabIndex = 3
        Me.lblSyamei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKokyakumei
        '
        Me.lblKokyakumei.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKokyakumei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokyakumei.Location = New System.Drawing.Point(107, 5)
        Me.lblKokyakumei.Margin = New System.Windows.Forms.Padding(2)
        Me.lblKokyakumei.Name = "lblKokyakumei"
        Me.lblKokyakumei.Size = New System.Drawing.Size(232, 21)
        Me.lblKokyakumei.TabIndex = 2
        Me.lblKokyakumei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(344, 57)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(97, 21)
        Me.Label66.TabIndex = 4
        Me.Label66.Text = "工　  賃"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 5)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(97, 21)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "顧 客 名"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(344, 109)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(97, 23)
        Me.Label68.TabIndex = 19
        Me.Label68.Text = "修理金額"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(5, 31)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(97, 21)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "車    名"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(344, 83)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(97, 21)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "塗装金額"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(5, 57)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(97, 21)
        Me.Label71.TabIndex = 5
        Me.Label71.Text = "登録番号"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(344, 31)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(97, 21)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "部品金額"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(5, 83)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(97, 21)
        Me.Label73.TabIndex = 2
        Me.Label73.Text = "入 庫 日"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(5, 109)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(97, 23)
        Me.Label74.TabIndex = 3
        Me.Label74.Text = "出 庫 日"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(344, 5)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(97, 21)
        Me.Label75.TabIndex = 14
        Me.Label75.Text = "ファイル名"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(501, 147)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(182, 31)
        Me.Button11.TabIndex = 4
        Me.Button11.Text = "キャンセル"
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.Enabled = False
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button8.Location = New System.Drawing.Point(165, 147)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(182, 31)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "ファイルを開く"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'dgv1
        '
        Me.dgv1.AllowUserToAddRows = False
        Me.dgv1.AllowUserToDeleteRows = False
        Me.dgv1.AllowUserToResizeColumns = False
        Me.dgv1.AllowUserToResizeRows = False
        Me.dgv1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv1.Location = New System.Drawing.Point(2, 205)
        Me.dgv1.MultiSelect = False
        Me.dgv1.Name = "dgv1"
        Me.dgv1.ReadOnly = True
        Me.dgv1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgv1.RowTemplate.Height = 21
        Me.dgv1.ShowCellErrors = False
        Me.dgv1.ShowCellToolTips = False
        Me.dgv1.ShowEditingIcon = False
        Me.dgv1.ShowRowErrors = False
        Me.dgv1.Size = New System.Drawing.Size(927, 657)
        Me.dgv1.TabIndex = 0
        '
        'pnlFileSave
        '
        Me.pnlFileSave.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFileSave.Controls.Add(Me.Button4)
        Me.pnlFileSave.Controls.Add(Me.Label37)
        Me.pnlFileSave.Controls.Add(Me.Label36)
        Me.pnlFileSave.Controls.Add(Me.Label35)
        Me.pnlFileSave.Controls.Add(Me.TextBox1)
        Me.pnlFileSave.Controls.Add(Me.Button3)
        Me.pnlFileSave.Controls.Add(Me.ListBox2)
        Me.pnlFileSave.Controls.Add(Me.GroupBox2)
        Me.pnlFileSave.Location = New System.Drawing.Point(24, 6)
        Me.pnlFileSave.Name = "pnlFileSave"
        Me.pnlFileSave.Size = New System.Drawing.Size(910, 881)
        Me.pnlFileSave.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(456, 515)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(195, 57)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "ファイルを保存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(21, 84)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(144, 21)
        Me.Label37.TabIndex = 10
        Me.Label37.Text = "保存ファイルリスト"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(123, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(792, 27)
        Me.Label36.TabIndex = 9
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(33, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 21)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "ファイル名"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(193, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(591, 23)
        Me.TextBox1.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(700, 513)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(195, 57)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "キャンセル"
        '
        'ListBox2
        '
        Me.ListBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBox2.DataSource = Me.DsFileName1.Tables("tbl_File")
        Me.ListBox2.DisplayMember = "FileName"
        Me.ListBox2.Enabled = False
        Me.ListBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(15, 105)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(402, 724)
        Me.ListBox2.TabIndex = 2
        Me.ListBox2.ValueMember = "FileNo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.dtpOutD)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.dtpInD)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Location = New System.Drawing.Point(438, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(471, 384)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(15, 336)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(62, 15)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "出 庫 日"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(108, 244)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(336, 21)
        Me.Label17.TabIndex = 15
        '
        'dtpOutD
        '
        Me.dtpOutD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpOutD.Location = New System.Drawing.Point(111, 330)
        Me.dtpOutD.Name = "dtpOutD"
        Me.dtpOutD.Size = New System.Drawing.Size(333, 23)
        Me.dtpOutD.TabIndex = 13
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(15, 297)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(62, 15)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "入 庫 日"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(108, 213)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(336, 21)
        Me.Label18.TabIndex = 14
        '
        'dtpInD
        '
        Me.dtpInD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpInD.Location = New System.Drawing.Point(111, 291)
        Me.dtpInD.Name = "dtpInD"
        Me.dtpInD.Size = New System.Drawing.Size(333, 23)
        Me.dtpInD.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(108, 182)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(336, 21)
        Me.Label19.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(108, 151)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(336, 21)
        Me.Label20.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(108, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(336, 21)
        Me.Label21.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(108, 89)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(336, 21)
        Me.Label22.TabIndex = 10
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(108, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(336, 21)
        Me.Label23.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(108, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(336, 21)
        Me.Label24.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 244)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 21)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "合計額"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 213)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 21)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "塗装費用"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 182)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 21)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "部品代"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(15, 151)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 21)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "工　　賃"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(15, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 21)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "車　　名"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(15, 89)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 21)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "登録番号"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(15, 58)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(84, 21)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "顧客名"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(15, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 21)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "作成日"
        '
        'DsKJ1
        '
        Me.DsKJ1.DataSetName = "DsKJ"
        Me.DsKJ1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsKJ1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsDP1
        '
        Me.DsDP1.DataSetName = "DsDP"
        Me.DsDP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsDP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsNebiki1
        '
        Me.DsNebiki1.DataSetName = "DsNebiki"
        Me.DsNebiki1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsNebiki1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHKZ1
        '
        Me.DsHKZ1.DataSetName = "DsHKZ"
        Me.DsHKZ1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHKZ1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Location = New System.Drawing.Point(0, 209)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(844, 275)
        Me.Panel5.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.btnSel)
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Location = New System.Drawing.Point(4, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(840, 199)
        Me.Panel4.TabIndex = 0
        '
        'btnSel
        '
        Me.btnSel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSel.Location = New System.Drawing.Point(135, 149)
        Me.btnSel.Name = "btnSel"
        Me.btnSel.Size = New System.Drawing.Size(81, 42)
        Me.btnSel.TabIndex = 10
        Me.btnSel.Text = "表　示"
        Me.btnSel.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(10, 102)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(206, 41)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "並び替え"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(206, 85)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(174, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "です。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(182, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "月"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(13, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(39, 12)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "今日は"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(86, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "年"
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Ivory
        Me.Panel6.Controls.Add(Me.TLpnl1)
        Me.Panel6.Controls.Add(Me.Button6)
        Me.Panel6.Location = New System.Drawing.Point(235, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(600, 190)
        Me.Panel6.TabIndex = 4
        '
        'TLpnl1
        '
        Me.TLpnl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLpnl1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TLpnl1.ColumnCount = 4
        Me.TLpnl1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLpnl1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TLpnl1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TLpnl1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TLpnl1.Controls.Add(Me.Label40, 3, 0)
        Me.TLpnl1.Controls.Add(Me.Label41, 2, 2)
        Me.TLpnl1.Controls.Add(Me.Label42, 0, 0)
        Me.TLpnl1.Controls.Add(Me.Label43, 2, 4)
        Me.TLpnl1.Controls.Add(Me.Label44, 0, 1)
        Me.TLpnl1.Controls.Add(Me.Label45, 2, 3)
        Me.TLpnl1.Controls.Add(Me.Label46, 0, 2)
        Me.TLpnl1.Controls.Add(Me.Label47, 2, 1)
        Me.TLpnl1.Controls.Add(Me.Label48, 0, 3)
        Me.TLpnl1.Controls.Add(Me.Label49, 0, 4)
        Me.TLpnl1.Controls.Add(Me.Label50, 2, 0)
        Me.TLpnl1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TLpnl1.Location = New System.Drawing.Point(2, 2)
        Me.TLpnl1.Name = "TLpnl1"
        Me.TLpnl1.Padding = New System.Windows.Forms.Padding(2)
        Me.TLpnl1.RowCount = 5
        Me.TLpnl1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLpnl1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLpnl1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLpnl1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLpnl1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLpnl1.Size = New System.Drawing.Size(596, 137)
        Me.TLpnl1.TabIndex = 5
        '
        'Label40
        '
        Me.Label40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(389, 5)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(202, 21)
        Me.Label40.TabIndex = 3
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(300, 57)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(84, 21)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "工　  賃"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 5)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(84, 21)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "顧 客 名"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(300, 109)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 23)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "修理金額"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(5, 31)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(84, 21)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "車    名"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(300, 83)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(84, 21)
        Me.Label45.TabIndex = 12
        Me.Label45.Text = "塗装金額"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 57)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(84, 21)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "登録番号"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(300, 31)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(84, 21)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "部品金額"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(5, 83)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(84, 21)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "入 庫 日"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(5, 109)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(84, 23)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "出 庫 日"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(300, 5)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 21)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "ファイル名"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(415, 145)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(182, 31)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "ファイルを開く"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.Button9)
        Me.Panel3.Controls.Add(Me.GroupBox7)
        Me.Panel3.Controls.Add(Me.GroupBox8)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(135, 149)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(81, 42)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "表　示"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 102)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(206, 41)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "並び替え"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.Label79)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 11)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(206, 85)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(56, 15)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(120, 25)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "Label5"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(174, 28)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(33, 12)
        Me.Label77.TabIndex = 11
        Me.Label77.Text = "です。"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(182, 62)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(24, 16)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "月"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(13, 28)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(39, 12)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "今日は"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(86, 62)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(24, 16)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "年"
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Ivory
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(200, 100)
        Me.Panel7.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label81, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label82, 3, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label81
        '
        Me.Label81.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(132, 87)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(65, 16)
        Me.Label81.TabIndex = 3
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(132, 66)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(65, 16)
        Me.Label82.TabIndex = 3
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(389, 57)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(202, 21)
        Me.Label83.TabIndex = 3
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DsFile_Name1
        '
        Me.DsFile_Name1.DataSetName = "DsFile_Name"
        Me.DsFile_Name1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmFile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(947, 900)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlFileOpen)
        Me.Controls.Add(Me.pnlFileSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 470)
        Me.Name = "frmFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmFile"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlFileOpen.ResumeLayout(False)
        Me.TB1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DsFileName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nmdYea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmdMon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFileSave.ResumeLayout(False)
        Me.pnlFileSave.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DsKJ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNebiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHKZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.TLpnl1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DsFile_Name1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
