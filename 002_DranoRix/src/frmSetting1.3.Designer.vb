Partial Public Class frmSetting1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。  
    'Windows フォーム デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Dskeisyou1 = New DranoRix.Dskeisyou
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.chkTDFKen = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button27 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.lstKen = New System.Windows.Forms.ListBox
        Me.DsZipKen1 = New DranoRix.DsZipKen
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.DsTitle1 = New DranoRix.DsTitle
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.DsMaker1 = New DranoRix.DsMaker
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.DsSgy1 = New DranoRix.DsSgy
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.DsTouroku1 = New DranoRix.DsTouroku
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.DsBI1 = New DranoRix.DsBI
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.DsPrintSetting1 = New DranoRix.DsPrintSetting
        Me.Button22 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chk2Gyou = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkSisu = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdoGosikku = New System.Windows.Forms.RadioButton
        Me.rdoMinchyo = New System.Windows.Forms.RadioButton
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.rdoSonota = New System.Windows.Forms.RadioButton
        Me.rdoSeibi = New System.Windows.Forms.RadioButton
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button26 = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lbl3S = New System.Windows.Forms.Label
        Me.lbl2S = New System.Windows.Forms.Label
        Me.lbl3PS = New System.Windows.Forms.Label
        Me.lbl2PS = New System.Windows.Forms.Label
        Me.lblMS = New System.Windows.Forms.Label
        Me.lblSS = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lblA6 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lblA5 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txt3P = New System.Windows.Forms.TextBox
        Me.txt2P = New System.Windows.Forms.TextBox
        Me.txtM = New System.Windows.Forms.TextBox
        Me.txtS = New System.Windows.Forms.TextBox
        Me.lbl3P = New System.Windows.Forms.Label
        Me.lblA4 = New System.Windows.Forms.Label
        Me.lbl2P = New System.Windows.Forms.Label
        Me.lblM = New System.Windows.Forms.Label
        Me.lblA1 = New System.Windows.Forms.Label
        Me.lblS = New System.Windows.Forms.Label
        Me.lblA3 = New System.Windows.Forms.Label
        Me.lblA2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.DsHZei1 = New DranoRix.DsHZei
        Me.DsHiyou1 = New DranoRix.DsHiyou
        Me.DsPZairyo1 = New DranoRix.DsPZairyo
        Me.DsZairyoWarimasi1 = New DranoRix.DsZairyoWarimasi
        Me.DsZipVer1 = New DranoRix.DsZipVer
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Dskeisyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        CType(Me.DsZipKen1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DsTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DsMaker1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.DsSgy1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DsTouroku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DsPrintSetting1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DsHZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHiyou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPZairyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZairyoWarimasi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsZipVer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(636, 358)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 48)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(628, 306)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "敬 　 称"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(228, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 24)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "敬称入力"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(447, 117)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(81, 39)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "削 除"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Location = New System.Drawing.Point(321, 117)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(81, 39)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "追 加"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(210, 117)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 39)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "編 集"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox1.Location = New System.Drawing.Point(318, 24)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(195, 26)
        Me.TextBox1.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.Dskeisyou1.Tables("M_TKesyo")
        Me.ListBox1.DisplayMember = "Kesyo"
        Me.ListBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.ItemHeight = 19
        Me.ListBox1.Location = New System.Drawing.Point(63, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 270)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "Kesyo"
        '
        'Dskeisyou1
        '
        Me.Dskeisyou1.DataSetName = "Dskeisyou"
        Me.Dskeisyou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.Dskeisyou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.chkTDFKen)
        Me.TabPage11.Controls.Add(Me.Label16)
        Me.TabPage11.Controls.Add(Me.Label15)
        Me.TabPage11.Controls.Add(Me.Label14)
        Me.TabPage11.Controls.Add(Me.Button27)
        Me.TabPage11.Controls.Add(Me.Label13)
        Me.TabPage11.Controls.Add(Me.lstKen)
        Me.TabPage11.Location = New System.Drawing.Point(4, 48)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPage11.Size = New System.Drawing.Size(628, 306)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "郵便番号"
        '
        'chkTDFKen
        '
        Me.chkTDFKen.Location = New System.Drawing.Point(423, 57)
        Me.chkTDFKen.Name = "chkTDFKen"
        Me.chkTDFKen.Size = New System.Drawing.Size(168, 36)
        Me.chkTDFKen.TabIndex = 42
        Me.chkTDFKen.Text = "都道府県名をつける"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(405, 285)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(213, 24)
        Me.Label16.TabIndex = 41
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(405, 258)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(204, 24)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "ﾃﾞｰﾀﾊﾞｰｼﾞｮﾝ/日付"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(75, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 36)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "初期県名"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button27
        '
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.Location = New System.Drawing.Point(462, 204)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(108, 45)
        Me.Button27.TabIndex = 38
        Me.Button27.Text = "設　定"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(204, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(204, 36)
        Me.Label13.TabIndex = 1
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstKen
        '
        Me.lstKen.DataSource = Me.DsZipKen1.Tables("県TBL")
        Me.lstKen.DisplayMember = "県名"
        Me.lstKen.ItemHeight = 16
        Me.lstKen.Location = New System.Drawing.Point(75, 45)
        Me.lstKen.Name = "lstKen"
        Me.lstKen.Size = New System.Drawing.Size(309, 260)
        Me.lstKen.TabIndex = 0
        Me.lstKen.ValueMember = "県名"
        '
        'DsZipKen1
        '
        Me.DsZipKen1.DataSetName = "DsZipKen"
        Me.DsZipKen1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsZipKen1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.ListBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 48)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(628, 306)
        Me.TabPage2.TabIndex = 6
        Me.TabPage2.Text = "表  題"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 21)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "コ　メ　ン　ト"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "帳　票　表　題"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(519, 66)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 39)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "削 除"
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Location = New System.Drawing.Point(408, 66)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(81, 39)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "追 加"
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button7.Location = New System.Drawing.Point(306, 66)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 39)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "編 集"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox3.Location = New System.Drawing.Point(150, 36)
        Me.TextBox3.MaxLength = 100
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(282, 23)
        Me.TextBox3.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox2.Location = New System.Drawing.Point(150, 6)
        Me.TextBox2.MaxLength = 12
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(294, 23)
        Me.TextBox2.TabIndex = 1
        '
        'ListBox2
        '
        Me.ListBox2.DataSource = Me.DsTitle1.Tables("M_TTitle")
        Me.ListBox2.DisplayMember = "表題"
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(3, 66)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(294, 244)
        Me.ListBox2.TabIndex = 0
        Me.ListBox2.ValueMember = "TitleNo"
        '
        'DsTitle1
        '
        Me.DsTitle1.DataSetName = "DsTitle"
        Me.DsTitle1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsTitle1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.TextBox4)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.ListBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 48)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(628, 306)
        Me.TabPage3.TabIndex = 5
        Me.TabPage3.Text = "非課税項目"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(390, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(132, 18)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Label3"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(291, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "非課税金額"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 21)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "非課税項目"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(384, 45)
        Me.TextBox5.MaxLength = 8
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(138, 23)
        Me.TextBox5.TabIndex = 13
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox4.Location = New System.Drawing.Point(99, 9)
        Me.TextBox4.MaxLength = 50
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(423, 23)
        Me.TextBox4.TabIndex = 12
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(513, 108)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(81, 39)
        Me.Button9.TabIndex = 11
        Me.Button9.Text = "削 除"
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button10.Location = New System.Drawing.Point(405, 108)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(81, 39)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "追 加"
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Location = New System.Drawing.Point(297, 108)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(81, 39)
        Me.Button11.TabIndex = 9
        Me.Button11.Text = "編 集"
        '
        'ListBox3
        '
        Me.ListBox3.ItemHeight = 16
        Me.ListBox3.Location = New System.Drawing.Point(3, 39)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(282, 276)
        Me.ListBox3.TabIndex = 2
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.TextBox6)
        Me.TabPage4.Controls.Add(Me.ListBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 48)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(628, 306)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "メーカー名"
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button12.Location = New System.Drawing.Point(291, 57)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(93, 33)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = "編　集"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button8.Location = New System.Drawing.Point(474, 57)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(93, 33)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "追　加"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(144, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 18)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "メーカー名"
        '
        'TextBox6
        '
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox6.Location = New System.Drawing.Point(243, 12)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(333, 23)
        Me.TextBox6.TabIndex = 1
        '
        'ListBox4
        '
        Me.ListBox4.DataSource = Me.DsMaker1.Tables("M_TMaker")
        Me.ListBox4.DisplayMember = "メーカー"
        Me.ListBox4.ItemHeight = 16
        Me.ListBox4.Location = New System.Drawing.Point(6, 42)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(234, 260)
        Me.ListBox4.TabIndex = 0
        Me.ListBox4.ValueMember = "メーカー"
        '
        'DsMaker1
        '
        Me.DsMaker1.DataSetName = "DsMaker"
        Me.DsMaker1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsMaker1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button13)
        Me.TabPage5.Controls.Add(Me.Button14)
        Me.TabPage5.Controls.Add(Me.Button15)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.TextBox7)
        Me.TabPage5.Controls.Add(Me.ListBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 48)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(628, 306)
        Me.TabPage5.TabIndex = 3
        Me.TabPage5.Text = "作  業"
        '
        'Button13
        '
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(522, 63)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(81, 39)
        Me.Button13.TabIndex = 14
        Me.Button13.Text = "削 除"
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button14.Location = New System.Drawing.Point(402, 63)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(81, 39)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "追 加"
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button15.Location = New System.Drawing.Point(279, 63)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(81, 39)
        Me.Button15.TabIndex = 12
        Me.Button15.Text = "編 集"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(285, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 21)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "作業"
        '
        'TextBox7
        '
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox7.Location = New System.Drawing.Point(345, 11)
        Me.TextBox7.MaxLength = 4
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(165, 23)
        Me.TextBox7.TabIndex = 1
        '
        'ListBox5
        '
        Me.ListBox5.DataSource = Me.DsSgy1.Tables("M_Sagyo")
        Me.ListBox5.DisplayMember = "Sagyo"
        Me.ListBox5.ItemHeight = 16
        Me.ListBox5.Location = New System.Drawing.Point(6, 12)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(252, 276)
        Me.ListBox5.TabIndex = 0
        Me.ListBox5.ValueMember = "Sagyo"
        '
        'DsSgy1
        '
        Me.DsSgy1.DataSetName = "DsSgy"
        Me.DsSgy1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsSgy1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.Controls.Add(Me.Button18)
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.TextBox8)
        Me.TabPage6.Controls.Add(Me.ListBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 48)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(628, 306)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "登録地名"
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(528, 66)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(81, 39)
        Me.Button16.TabIndex = 19
        Me.Button16.Text = "削 除"
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button17.Location = New System.Drawing.Point(381, 66)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(81, 39)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "追 加"
        '
        'Button18
        '
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button18.Location = New System.Drawing.Point(258, 66)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(81, 39)
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "編 集"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(261, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 21)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "登録地"
        '
        'TextBox8
        '
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox8.Location = New System.Drawing.Point(336, 15)
        Me.TextBox8.MaxLength = 8
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(165, 23)
        Me.TextBox8.TabIndex = 15
        '
        'ListBox6
        '
        Me.ListBox6.DataSource = Me.DsTouroku1.Tables("M_TRegistPlace ")
        Me.ListBox6.DisplayMember = "Touroku"
        Me.ListBox6.ItemHeight = 16
        Me.ListBox6.Location = New System.Drawing.Point(6, 12)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(225, 292)
        Me.ListBox6.TabIndex = 0
        Me.ListBox6.ValueMember = "Touroku"
        '
        'DsTouroku1
        '
        Me.DsTouroku1.DataSetName = "DsTouroku"
        Me.DsTouroku1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsTouroku1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button19)
        Me.TabPage7.Controls.Add(Me.Button20)
        Me.TabPage7.Controls.Add(Me.Button21)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.TextBox9)
        Me.TabPage7.Controls.Add(Me.ListBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 48)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(628, 306)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "部　　位"
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(522, 66)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(81, 39)
        Me.Button19.TabIndex = 25
        Me.Button19.Text = "削 除"
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button20.Location = New System.Drawing.Point(381, 66)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(81, 39)
        Me.Button20.TabIndex = 24
        Me.Button20.Text = "追 加"
        '
        'Button21
        '
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button21.Location = New System.Drawing.Point(252, 66)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(81, 39)
        Me.Button21.TabIndex = 23
        Me.Button21.Text = "編 集"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(255, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 21)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "部　位"
        '
        'TextBox9
        '
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.TextBox9.Location = New System.Drawing.Point(330, 15)
        Me.TextBox9.MaxLength = 10
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(165, 23)
        Me.TextBox9.TabIndex = 21
        '
        'ListBox7
        '
        Me.ListBox7.DataSource = Me.DsBI1.Tables("M_BI")
        Me.ListBox7.DisplayMember = "bui"
        Me.ListBox7.ItemHeight = 16
        Me.ListBox7.Location = New System.Drawing.Point(9, 12)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(225, 292)
        Me.ListBox7.TabIndex = 20
        Me.ListBox7.ValueMember = "bui"
        '
        'DsBI1
        '
        Me.DsBI1.DataSetName = "DsBI"
        Me.DsBI1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsBI1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox5)
        Me.TabPage8.Controls.Add(Me.Button22)
        Me.TabPage8.Controls.Add(Me.GroupBox1)
        Me.TabPage8.Controls.Add(Me.GroupBox2)
        Me.TabPage8.Controls.Add(Me.GroupBox4)
        Me.TabPage8.Controls.Add(Me.GroupBox3)
        Me.TabPage8.Location = New System.Drawing.Point(4, 48)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(628, 306)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "印　　刷"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(270, 84)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(234, 57)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "振り込み先の表示"
        '
        'CheckBox1
        '
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DsPrintSetting1, "tblPrintSetting.SelectBank", True))
        Me.CheckBox1.Location = New System.Drawing.Point(56, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "非表示"
        '
        'DsPrintSetting1
        '
        Me.DsPrintSetting1.DataSetName = "DsPrintSetting"
        Me.DsPrintSetting1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPrintSetting1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button22
        '
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button22.Location = New System.Drawing.Point(531, 240)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(81, 39)
        Me.Button22.TabIndex = 26
        Me.Button22.Text = "設　定"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk2Gyou)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 99)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "見積帳票"
        '
        'chk2Gyou
        '
        Me.chk2Gyou.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DsPrintSetting1, "tblPrintSetting.SelectMGyou", True))
        Me.chk2Gyou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk2Gyou.Location = New System.Drawing.Point(21, 57)
        Me.chk2Gyou.Name = "chk2Gyou"
        Me.chk2Gyou.Size = New System.Drawing.Size(135, 24)
        Me.chk2Gyou.TabIndex = 5
        Me.chk2Gyou.Text = "行間を広く印刷"
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DsPrintSetting1, "tblPrintSetting.SelectMHikae", True))
        Me.CheckBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(21, 24)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(147, 24)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "会社控え印刷"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(270, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 99)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "塗装明細書"
        '
        'CheckBox4
        '
        Me.CheckBox4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DsPrintSetting1, "tblPrintSetting.SelectPaintHikae", True))
        Me.CheckBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(24, 66)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(168, 24)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "塗装明細書控え印刷"
        '
        'CheckBox5
        '
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DsPrintSetting1, "tblPrintSetting.SelectPaintPrint", True))
        Me.CheckBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(24, 27)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(147, 24)
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.Text = "塗装作業明細書"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkSisu)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(270, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(234, 57)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "指数の表示"
        '
        'chkSisu
        '
        Me.chkSisu.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.DsPrintSetting1, "tblPrintSetting.SelectSisu", True))
        Me.chkSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSisu.Location = New System.Drawing.Point(60, 27)
        Me.chkSisu.Name = "chkSisu"
        Me.chkSisu.Size = New System.Drawing.Size(104, 24)
        Me.chkSisu.TabIndex = 0
        Me.chkSisu.Text = "非表示"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdoGosikku)
        Me.GroupBox3.Controls.Add(Me.rdoMinchyo)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(234, 129)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "帳票のフォント"
        '
        'rdoGosikku
        '
        Me.rdoGosikku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoGosikku.Location = New System.Drawing.Point(66, 27)
        Me.rdoGosikku.Name = "rdoGosikku"
        Me.rdoGosikku.Size = New System.Drawing.Size(84, 21)
        Me.rdoGosikku.TabIndex = 1
        Me.rdoGosikku.Text = "ゴシック体"
        '
        'rdoMinchyo
        '
        Me.rdoMinchyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoMinchyo.Location = New System.Drawing.Point(66, 60)
        Me.rdoMinchyo.Name = "rdoMinchyo"
        Me.rdoMinchyo.Size = New System.Drawing.Size(84, 21)
        Me.rdoMinchyo.TabIndex = 0
        Me.rdoMinchyo.Text = "明朝体"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label12)
        Me.TabPage9.Controls.Add(Me.Label11)
        Me.TabPage9.Controls.Add(Me.Button23)
        Me.TabPage9.Controls.Add(Me.Button24)
        Me.TabPage9.Controls.Add(Me.Button25)
        Me.TabPage9.Controls.Add(Me.GroupBox7)
        Me.TabPage9.Controls.Add(Me.TextBox10)
        Me.TabPage9.Controls.Add(Me.ListBox8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 48)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(628, 306)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "費用"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(459, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 18)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Label12"
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(456, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 21)
        Me.Label11.TabIndex = 35
        Me.Label11.Visible = False
        '
        'Button23
        '
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.Location = New System.Drawing.Point(498, 132)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(81, 39)
        Me.Button23.TabIndex = 34
        Me.Button23.Text = "削 除"
        '
        'Button24
        '
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button24.Location = New System.Drawing.Point(357, 132)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(81, 39)
        Me.Button24.TabIndex = 33
        Me.Button24.Text = "追 加"
        '
        'Button25
        '
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button25.Location = New System.Drawing.Point(228, 132)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(81, 39)
        Me.Button25.TabIndex = 32
        Me.Button25.Text = "編 集"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rdoSonota)
        Me.GroupBox7.Controls.Add(Me.rdoSeibi)
        Me.GroupBox7.Location = New System.Drawing.Point(219, 18)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(232, 51)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "費用データ　分類"
        '
        'rdoSonota
        '
        Me.rdoSonota.Location = New System.Drawing.Point(132, 20)
        Me.rdoSonota.Name = "rdoSonota"
        Me.rdoSonota.Size = New System.Drawing.Size(88, 24)
        Me.rdoSonota.TabIndex = 1
        Me.rdoSonota.Text = "その他"
        '
        'rdoSeibi
        '
        Me.rdoSeibi.Location = New System.Drawing.Point(24, 20)
        Me.rdoSeibi.Name = "rdoSeibi"
        Me.rdoSeibi.Size = New System.Drawing.Size(88, 24)
        Me.rdoSeibi.TabIndex = 0
        Me.rdoSeibi.Text = "整備"
        '
        'TextBox10
        '
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.TextBox10.Location = New System.Drawing.Point(222, 78)
        Me.TextBox10.MaxLength = 20
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(357, 23)
        Me.TextBox10.TabIndex = 1
        '
        'ListBox8
        '
        Me.ListBox8.ItemHeight = 16
        Me.ListBox8.Location = New System.Drawing.Point(6, 12)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(201, 292)
        Me.ListBox8.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox6)
        Me.TabPage10.Location = New System.Drawing.Point(4, 48)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(628, 306)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "材料費加算"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button26)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.lbl3S)
        Me.GroupBox6.Controls.Add(Me.lbl2S)
        Me.GroupBox6.Controls.Add(Me.lbl3PS)
        Me.GroupBox6.Controls.Add(Me.lbl2PS)
        Me.GroupBox6.Controls.Add(Me.lblMS)
        Me.GroupBox6.Controls.Add(Me.lblSS)
        Me.GroupBox6.Controls.Add(Me.txt3)
        Me.GroupBox6.Controls.Add(Me.txt2)
        Me.GroupBox6.Controls.Add(Me.lbl3)
        Me.GroupBox6.Controls.Add(Me.lblA6)
        Me.GroupBox6.Controls.Add(Me.lbl2)
        Me.GroupBox6.Controls.Add(Me.lblA5)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.txt3P)
        Me.GroupBox6.Controls.Add(Me.txt2P)
        Me.GroupBox6.Controls.Add(Me.txtM)
        Me.GroupBox6.Controls.Add(Me.txtS)
        Me.GroupBox6.Controls.Add(Me.lbl3P)
        Me.GroupBox6.Controls.Add(Me.lblA4)
        Me.GroupBox6.Controls.Add(Me.lbl2P)
        Me.GroupBox6.Controls.Add(Me.lblM)
        Me.GroupBox6.Controls.Add(Me.lblA1)
        Me.GroupBox6.Controls.Add(Me.lblS)
        Me.GroupBox6.Controls.Add(Me.lblA3)
        Me.GroupBox6.Controls.Add(Me.lblA2)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(606, 270)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        '
        'Button26
        '
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.Location = New System.Drawing.Point(477, 207)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(108, 33)
        Me.Button26.TabIndex = 37
        Me.Button26.Text = "保存"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(321, 222)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 18)
        Me.Label42.TabIndex = 36
        Me.Label42.Text = "="
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(321, 192)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(20, 18)
        Me.Label41.TabIndex = 35
        Me.Label41.Text = "="
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(321, 150)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 18)
        Me.Label40.TabIndex = 34
        Me.Label40.Text = "="
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(321, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 18)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "="
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(321, 90)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 18)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "="
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(321, 60)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(20, 18)
        Me.Label37.TabIndex = 31
        Me.Label37.Text = "="
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(213, 222)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 18)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "+"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(213, 192)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 18)
        Me.Label35.TabIndex = 29
        Me.Label35.Text = "+"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(213, 150)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 18)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "+"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(213, 120)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 18)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "+"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(213, 90)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 18)
        Me.Label32.TabIndex = 26
        Me.Label32.Text = "+"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(213, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 18)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "+"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3S
        '
        Me.lbl3S.BackColor = System.Drawing.SystemColors.Info
        Me.lbl3S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3S.Location = New System.Drawing.Point(354, 219)
        Me.lbl3S.Name = "lbl3S"
        Me.lbl3S.Size = New System.Drawing.Size(87, 23)
        Me.lbl3S.TabIndex = 24
        Me.lbl3S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2S
        '
        Me.lbl2S.BackColor = System.Drawing.SystemColors.Info
        Me.lbl2S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2S.Location = New System.Drawing.Point(354, 189)
        Me.lbl2S.Name = "lbl2S"
        Me.lbl2S.Size = New System.Drawing.Size(87, 23)
        Me.lbl2S.TabIndex = 23
        Me.lbl2S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3PS
        '
        Me.lbl3PS.BackColor = System.Drawing.SystemColors.Info
        Me.lbl3PS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3PS.Location = New System.Drawing.Point(354, 147)
        Me.lbl3PS.Name = "lbl3PS"
        Me.lbl3PS.Size = New System.Drawing.Size(87, 23)
        Me.lbl3PS.TabIndex = 22
        Me.lbl3PS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2PS
        '
        Me.lbl2PS.BackColor = System.Drawing.SystemColors.Info
        Me.lbl2PS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2PS.Location = New System.Drawing.Point(354, 117)
        Me.lbl2PS.Name = "lbl2PS"
        Me.lbl2PS.Size = New System.Drawing.Size(87, 23)
        Me.lbl2PS.TabIndex = 21
        Me.lbl2PS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMS
        '
        Me.lblMS.BackColor = System.Drawing.SystemColors.Info
        Me.lblMS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMS.Location = New System.Drawing.Point(354, 87)
        Me.lblMS.Name = "lblMS"
        Me.lblMS.Size = New System.Drawing.Size(87, 23)
        Me.lblMS.TabIndex = 20
        Me.lblMS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSS
        '
        Me.lblSS.BackColor = System.Drawing.SystemColors.Info
        Me.lblSS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSS.Location = New System.Drawing.Point(354, 57)
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Size = New System.Drawing.Size(87, 23)
        Me.lblSS.TabIndex = 19
        Me.lblSS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(246, 219)
        Me.txt3.MaxLength = 4
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(60, 23)
        Me.txt3.TabIndex = 18
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(246, 189)
        Me.txt2.MaxLength = 4
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(60, 23)
        Me.txt2.TabIndex = 17
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.SystemColors.Info
        Me.lbl3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3.Location = New System.Drawing.Point(117, 219)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(87, 23)
        Me.lbl3.TabIndex = 16
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblA6
        '
        Me.lblA6.Location = New System.Drawing.Point(15, 219)
        Me.lblA6.Name = "lblA6"
        Me.lblA6.Size = New System.Drawing.Size(100, 23)
        Me.lblA6.TabIndex = 15
        Me.lblA6.Text = "３色塗装"
        Me.lblA6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.SystemColors.Info
        Me.lbl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2.Location = New System.Drawing.Point(117, 189)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(87, 23)
        Me.lbl2.TabIndex = 14
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblA5
        '
        Me.lblA5.Location = New System.Drawing.Point(15, 189)
        Me.lblA5.Name = "lblA5"
        Me.lblA5.Size = New System.Drawing.Size(100, 23)
        Me.lblA5.TabIndex = 13
        Me.lblA5.Text = "２色塗装"
        Me.lblA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(222, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 18)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "材料費加算"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt3P
        '
        Me.txt3P.Location = New System.Drawing.Point(246, 147)
        Me.txt3P.MaxLength = 4
        Me.txt3P.Name = "txt3P"
        Me.txt3P.Size = New System.Drawing.Size(60, 23)
        Me.txt3P.TabIndex = 11
        Me.txt3P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2P
        '
        Me.txt2P.Location = New System.Drawing.Point(246, 117)
        Me.txt2P.MaxLength = 4
        Me.txt2P.Name = "txt2P"
        Me.txt2P.Size = New System.Drawing.Size(60, 23)
        Me.txt2P.TabIndex = 10
        Me.txt2P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtM
        '
        Me.txtM.Location = New System.Drawing.Point(246, 87)
        Me.txtM.MaxLength = 4
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(60, 23)
        Me.txtM.TabIndex = 9
        Me.txtM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS
        '
        Me.txtS.Location = New System.Drawing.Point(246, 57)
        Me.txtS.MaxLength = 4
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(60, 23)
        Me.txtS.TabIndex = 8
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl3P
        '
        Me.lbl3P.BackColor = System.Drawing.SystemColors.Info
        Me.lbl3P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl3P.Location = New System.Drawing.Point(117, 147)
        Me.lbl3P.Name = "lbl3P"
        Me.lbl3P.Size = New System.Drawing.Size(87, 23)
        Me.lbl3P.TabIndex = 7
        Me.lbl3P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblA4
        '
        Me.lblA4.Location = New System.Drawing.Point(15, 147)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.Size = New System.Drawing.Size(100, 23)
        Me.lblA4.TabIndex = 6
        Me.lblA4.Text = "3ｺｰﾄﾊﾟｰﾙ"
        Me.lblA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2P
        '
        Me.lbl2P.BackColor = System.Drawing.SystemColors.Info
        Me.lbl2P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2P.Location = New System.Drawing.Point(117, 117)
        Me.lbl2P.Name = "lbl2P"
        Me.lbl2P.Size = New System.Drawing.Size(87, 23)
        Me.lbl2P.TabIndex = 5
        Me.lbl2P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblM
        '
        Me.lblM.BackColor = System.Drawing.SystemColors.Info
        Me.lblM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblM.Location = New System.Drawing.Point(117, 87)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(87, 23)
        Me.lblM.TabIndex = 4
        Me.lblM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblA1
        '
        Me.lblA1.Location = New System.Drawing.Point(15, 57)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.Size = New System.Drawing.Size(100, 23)
        Me.lblA1.TabIndex = 1
        Me.lblA1.Text = "ソリッド"
        Me.lblA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblS
        '
        Me.lblS.BackColor = System.Drawing.SystemColors.Info
        Me.lblS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblS.Location = New System.Drawing.Point(117, 57)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(87, 23)
        Me.lblS.TabIndex = 0
        Me.lblS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblA3
        '
        Me.lblA3.Location = New System.Drawing.Point(15, 117)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.Size = New System.Drawing.Size(100, 23)
        Me.lblA3.TabIndex = 3
        Me.lblA3.Text = "2ｺｰﾄﾊﾟｰﾙ"
        Me.lblA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA2
        '
        Me.lblA2.Location = New System.Drawing.Point(15, 87)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.Size = New System.Drawing.Size(100, 23)
        Me.lblA2.TabIndex = 2
        Me.lblA2.Text = "メタリック"
        Me.lblA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(474, 387)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 33)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "閉じる"
        '
        'DsHZei1
        '
        Me.DsHZei1.DataSetName = "DsHZei"
        Me.DsHZei1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHZei1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHiyou1
        '
        Me.DsHiyou1.DataSetName = "DsHiyou"
        Me.DsHiyou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHiyou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPZairyo1
        '
        Me.DsPZairyo1.DataSetName = "DsPZairyo"
        Me.DsPZairyo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPZairyo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZairyoWarimasi1
        '
        Me.DsZairyoWarimasi1.DataSetName = "DsZairyoWarimasi"
        Me.DsZairyoWarimasi1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsZairyoWarimasi1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZipVer1
        '
        Me.DsZipVer1.DataSetName = "DsZipVer"
        Me.DsZipVer1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsZipVer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmSetting1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(660, 420)
        Me.ControlBox = True
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetting1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設定"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Dskeisyou1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        CType(Me.DsZipKen1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DsTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.DsMaker1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.DsSgy1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.DsTouroku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.DsPrintSetting1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DsHZei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHiyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPZairyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZairyoWarimasi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZipVer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
