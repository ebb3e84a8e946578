<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class dlgBampa
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents grpFrBampa As System.Windows.Forms.GroupBox
    Friend WithEvents txtFrKoutin As System.Windows.Forms.TextBox
    Friend WithEvents txtFrSisu As System.Windows.Forms.TextBox
    Friend WithEvents rdoFrSiboNasi As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFrSiboAri As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFr2P As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFrBrack As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFr1P As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFrHyoujyun As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFrOogata As System.Windows.Forms.RadioButton
    Friend WithEvents lstFrBampa As System.Windows.Forms.ListBox
    Friend WithEvents ggrpRrBampa As System.Windows.Forms.GroupBox
    Friend WithEvents rdoRrSiboNasi As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRrSiboAri As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRr2P As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRrBrack As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRr1P As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRrHyoujyun As System.Windows.Forms.RadioButton
    Friend WithEvents rdiRrOogata As System.Windows.Forms.RadioButton
    Friend WithEvents lstRrBampa As System.Windows.Forms.ListBox
    Friend WithEvents grpBetuChyousyoku As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnCan As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents DsBampaBetu1 As DranoRix.DsBampaBetu
    Friend WithEvents DsBampaJyouken1 As DranoRix.DsBampaJyouken
    Friend WithEvents DsBampaMain1 As DranoRix.DsBampaMain
    Friend WithEvents DsBampaTantai1 As DranoRix.DsBampaTantai
    Friend WithEvents txtRrKoutin As System.Windows.Forms.TextBox
    Friend WithEvents txtRrSisu As System.Windows.Forms.TextBox
    Friend WithEvents grpA As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAKoutin As System.Windows.Forms.TextBox
    Friend WithEvents txtASisu As System.Windows.Forms.TextBox
    Friend WithEvents grpB As System.Windows.Forms.GroupBox
    Friend WithEvents txtBSisu As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBKoutin As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkFrTantai As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpFrBampa = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtFrKoutin = New System.Windows.Forms.TextBox
        Me.txtFrSisu = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rdoFrSiboNasi = New System.Windows.Forms.RadioButton
        Me.rdoFrSiboAri = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.rdoFr2P = New System.Windows.Forms.RadioButton
        Me.rdoFrBrack = New System.Windows.Forms.RadioButton
        Me.rdoFr1P = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.rdoFrHyoujyun = New System.Windows.Forms.RadioButton
        Me.rdoFrOogata = New System.Windows.Forms.RadioButton
        Me.lstFrBampa = New System.Windows.Forms.ListBox
        Me.ggrpRrBampa = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtRrKoutin = New System.Windows.Forms.TextBox
        Me.txtRrSisu = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoRrSiboNasi = New System.Windows.Forms.RadioButton
        Me.rdoRrSiboAri = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdoRr2P = New System.Windows.Forms.RadioButton
        Me.rdoRrBrack = New System.Windows.Forms.RadioButton
        Me.rdoRr1P = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdoRrHyoujyun = New System.Windows.Forms.RadioButton
        Me.rdiRrOogata = New System.Windows.Forms.RadioButton
        Me.lstRrBampa = New System.Windows.Forms.ListBox
        Me.grpBetuChyousyoku = New System.Windows.Forms.GroupBox
        Me.grpB = New System.Windows.Forms.GroupBox
        Me.txtBSisu = New System.Windows.Forms.TextBox
        Me.DsBampaBetu1 = New DranoRix.DsBampaBetu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBKoutin = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpA = New System.Windows.Forms.GroupBox
        Me.txtASisu = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAKoutin = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.btnCan = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.DsBampaJyouken1 = New DranoRix.DsBampaJyouken
        Me.DsBampaMain1 = New DranoRix.DsBampaMain
        Me.DsBampaTantai1 = New DranoRix.DsBampaTantai
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.chkFrTantai = New System.Windows.Forms.CheckBox
        Me.grpFrBampa.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.ggrpRrBampa.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grpBetuChyousyoku.SuspendLayout()
        Me.grpB.SuspendLayout()
        CType(Me.DsBampaBetu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA.SuspendLayout()
        CType(Me.DsBampaJyouken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaMain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBampaTantai1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpFrBampa
        '
        Me.grpFrBampa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpFrBampa.Controls.Add(Me.Label5)
        Me.grpFrBampa.Controls.Add(Me.Label6)
        Me.grpFrBampa.Controls.Add(Me.txtFrKoutin)
        Me.grpFrBampa.Controls.Add(Me.txtFrSisu)
        Me.grpFrBampa.Controls.Add(Me.GroupBox6)
        Me.grpFrBampa.Controls.Add(Me.GroupBox7)
        Me.grpFrBampa.Controls.Add(Me.GroupBox8)
        Me.grpFrBampa.Controls.Add(Me.lstFrBampa)
        Me.grpFrBampa.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpFrBampa.Location = New System.Drawing.Point(6, 111)
        Me.grpFrBampa.Name = "grpFrBampa"
        Me.grpFrBampa.Size = New System.Drawing.Size(561, 120)
        Me.grpFrBampa.TabIndex = 1
        Me.grpFrBampa.TabStop = False
        Me.grpFrBampa.Text = "フロントバンパー"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(402, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 21)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "工　賃"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(402, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 21)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "指　数"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFrKoutin
        '
        Me.txtFrKoutin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrKoutin.Location = New System.Drawing.Point(459, 54)
        Me.txtFrKoutin.Name = "txtFrKoutin"
        Me.txtFrKoutin.Size = New System.Drawing.Size(84, 22)
        Me.txtFrKoutin.TabIndex = 5
        Me.txtFrKoutin.Text = ""
        Me.txtFrKoutin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFrSisu
        '
        Me.txtFrSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrSisu.Location = New System.Drawing.Point(459, 24)
        Me.txtFrSisu.Name = "txtFrSisu"
        Me.txtFrSisu.Size = New System.Drawing.Size(84, 22)
        Me.txtFrSisu.TabIndex = 4
        Me.txtFrSisu.Text = ""
        Me.txtFrSisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rdoFrSiboNasi)
        Me.GroupBox6.Controls.Add(Me.rdoFrSiboAri)
        Me.GroupBox6.Location = New System.Drawing.Point(297, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(87, 87)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "絞模様"
        '
        'rdoFrSiboNasi
        '
        Me.rdoFrSiboNasi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFrSiboNasi.Location = New System.Drawing.Point(9, 42)
        Me.rdoFrSiboNasi.Name = "rdoFrSiboNasi"
        Me.rdoFrSiboNasi.Size = New System.Drawing.Size(69, 21)
        Me.rdoFrSiboNasi.TabIndex = 1
        Me.rdoFrSiboNasi.Text = "な　し"
        '
        'rdoFrSiboAri
        '
        Me.rdoFrSiboAri.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFrSiboAri.Location = New System.Drawing.Point(9, 15)
        Me.rdoFrSiboAri.Name = "rdoFrSiboAri"
        Me.rdoFrSiboAri.Size = New System.Drawing.Size(69, 21)
        Me.rdoFrSiboAri.TabIndex = 0
        Me.rdoFrSiboAri.Text = "あ　り"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rdoFr2P)
        Me.GroupBox7.Controls.Add(Me.rdoFrBrack)
        Me.GroupBox7.Controls.Add(Me.rdoFr1P)
        Me.GroupBox7.Location = New System.Drawing.Point(183, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(93, 87)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "カラー"
        '
        'rdoFr2P
        '
        Me.rdoFr2P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFr2P.Location = New System.Drawing.Point(9, 60)
        Me.rdoFr2P.Name = "rdoFr2P"
        Me.rdoFr2P.Size = New System.Drawing.Size(69, 21)
        Me.rdoFr2P.TabIndex = 2
        Me.rdoFr2P.Text = "２色"
        '
        'rdoFrBrack
        '
        Me.rdoFrBrack.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFrBrack.Location = New System.Drawing.Point(9, 36)
        Me.rdoFrBrack.Name = "rdoFrBrack"
        Me.rdoFrBrack.Size = New System.Drawing.Size(81, 21)
        Me.rdoFrBrack.TabIndex = 1
        Me.rdoFrBrack.Text = "黒ライン"
        '
        'rdoFr1P
        '
        Me.rdoFr1P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFr1P.Location = New System.Drawing.Point(9, 15)
        Me.rdoFr1P.Name = "rdoFr1P"
        Me.rdoFr1P.Size = New System.Drawing.Size(69, 21)
        Me.rdoFr1P.TabIndex = 0
        Me.rdoFr1P.Text = "１色"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rdoFrHyoujyun)
        Me.GroupBox8.Controls.Add(Me.rdoFrOogata)
        Me.GroupBox8.Location = New System.Drawing.Point(84, 24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(87, 87)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "形状"
        '
        'rdoFrHyoujyun
        '
        Me.rdoFrHyoujyun.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFrHyoujyun.Location = New System.Drawing.Point(9, 42)
        Me.rdoFrHyoujyun.Name = "rdoFrHyoujyun"
        Me.rdoFrHyoujyun.Size = New System.Drawing.Size(69, 21)
        Me.rdoFrHyoujyun.TabIndex = 1
        Me.rdoFrHyoujyun.Text = "標　準"
        '
        'rdoFrOogata
        '
        Me.rdoFrOogata.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoFrOogata.Location = New System.Drawing.Point(9, 15)
        Me.rdoFrOogata.Name = "rdoFrOogata"
        Me.rdoFrOogata.Size = New System.Drawing.Size(69, 21)
        Me.rdoFrOogata.TabIndex = 0
        Me.rdoFrOogata.Text = "大　型"
        '
        'lstFrBampa
        '
        Me.lstFrBampa.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstFrBampa.ItemHeight = 16
        Me.lstFrBampa.Items.AddRange(New Object() {"なし", "新品", "変形", "外傷"})
        Me.lstFrBampa.Location = New System.Drawing.Point(6, 24)
        Me.lstFrBampa.Name = "lstFrBampa"
        Me.lstFrBampa.Size = New System.Drawing.Size(66, 84)
        Me.lstFrBampa.TabIndex = 0
        '
        'ggrpRrBampa
        '
        Me.ggrpRrBampa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ggrpRrBampa.Controls.Add(Me.Label2)
        Me.ggrpRrBampa.Controls.Add(Me.Label3)
        Me.ggrpRrBampa.Controls.Add(Me.txtRrKoutin)
        Me.ggrpRrBampa.Controls.Add(Me.txtRrSisu)
        Me.ggrpRrBampa.Controls.Add(Me.GroupBox2)
        Me.ggrpRrBampa.Controls.Add(Me.GroupBox3)
        Me.ggrpRrBampa.Controls.Add(Me.GroupBox4)
        Me.ggrpRrBampa.Controls.Add(Me.lstRrBampa)
        Me.ggrpRrBampa.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ggrpRrBampa.Location = New System.Drawing.Point(6, 243)
        Me.ggrpRrBampa.Name = "ggrpRrBampa"
        Me.ggrpRrBampa.Size = New System.Drawing.Size(561, 120)
        Me.ggrpRrBampa.TabIndex = 2
        Me.ggrpRrBampa.TabStop = False
        Me.ggrpRrBampa.Text = "リアバンパー"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(402, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 21)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "工　賃"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(402, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 21)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "指　数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRrKoutin
        '
        Me.txtRrKoutin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRrKoutin.Location = New System.Drawing.Point(459, 54)
        Me.txtRrKoutin.Name = "txtRrKoutin"
        Me.txtRrKoutin.Size = New System.Drawing.Size(84, 22)
        Me.txtRrKoutin.TabIndex = 5
        Me.txtRrKoutin.Text = ""
        Me.txtRrKoutin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRrSisu
        '
        Me.txtRrSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRrSisu.Location = New System.Drawing.Point(459, 24)
        Me.txtRrSisu.Name = "txtRrSisu"
        Me.txtRrSisu.Size = New System.Drawing.Size(84, 22)
        Me.txtRrSisu.TabIndex = 4
        Me.txtRrSisu.Text = ""
        Me.txtRrSisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoRrSiboNasi)
        Me.GroupBox2.Controls.Add(Me.rdoRrSiboAri)
        Me.GroupBox2.Location = New System.Drawing.Point(297, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(87, 87)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "絞模様"
        '
        'rdoRrSiboNasi
        '
        Me.rdoRrSiboNasi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoRrSiboNasi.Location = New System.Drawing.Point(9, 42)
        Me.rdoRrSiboNasi.Name = "rdoRrSiboNasi"
        Me.rdoRrSiboNasi.Size = New System.Drawing.Size(69, 21)
        Me.rdoRrSiboNasi.TabIndex = 1
        Me.rdoRrSiboNasi.Text = "な　し"
        '
        'rdoRrSiboAri
        '
        Me.rdoRrSiboAri.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoRrSiboAri.Location = New System.Drawing.Point(9, 15)
        Me.rdoRrSiboAri.Name = "rdoRrSiboAri"
        Me.rdoRrSiboAri.Size = New System.Drawing.Size(69, 21)
        Me.rdoRrSiboAri.TabIndex = 0
        Me.rdoRrSiboAri.Text = "あ　り"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdoRr2P)
        Me.GroupBox3.Controls.Add(Me.rdoRrBrack)
        Me.GroupBox3.Controls.Add(Me.rdoRr1P)
        Me.GroupBox3.Location = New System.Drawing.Point(183, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(93, 87)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "カラー"
        '
        'rdoRr2P
        '
        Me.rdoRr2P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoRr2P.Location = New System.Drawing.Point(9, 59)
        Me.rdoRr2P.Name = "rdoRr2P"
        Me.rdoRr2P.Size = New System.Drawing.Size(69, 21)
        Me.rdoRr2P.TabIndex = 2
        Me.rdoRr2P.Text = "２色"
        '
        'rdoRrBrack
        '
        Me.rdoRrBrack.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoRrBrack.Location = New System.Drawing.Point(9, 37)
        Me.rdoRrBrack.Name = "rdoRrBrack"
        Me.rdoRrBrack.Size = New System.Drawing.Size(81, 21)
        Me.rdoRrBrack.TabIndex = 1
        Me.rdoRrBrack.Text = "黒ライン"
        '
        'rdoRr1P
        '
        Me.rdoRr1P.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoRr1P.Location = New System.Drawing.Point(9, 15)
        Me.rdoRr1P.Name = "rdoRr1P"
        Me.rdoRr1P.Size = New System.Drawing.Size(69, 21)
        Me.rdoRr1P.TabIndex = 0
        Me.rdoRr1P.Text = "１色"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoRrHyoujyun)
        Me.GroupBox4.Controls.Add(Me.rdiRrOogata)
        Me.GroupBox4.Location = New System.Drawing.Point(84, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(87, 87)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "形状"
        '
        'rdoRrHyoujyun
        '
        Me.rdoRrHyoujyun.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoRrHyoujyun.Location = New System.Drawing.Point(9, 42)
        Me.rdoRrHyoujyun.Name = "rdoRrHyoujyun"
        Me.rdoRrHyoujyun.Size = New System.Drawing.Size(69, 21)
        Me.rdoRrHyoujyun.TabIndex = 1
        Me.rdoRrHyoujyun.Text = "標　準"
        '
        'rdiRrOogata
        '
        Me.rdiRrOogata.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdiRrOogata.Location = New System.Drawing.Point(9, 15)
        Me.rdiRrOogata.Name = "rdiRrOogata"
        Me.rdiRrOogata.Size = New System.Drawing.Size(69, 21)
        Me.rdiRrOogata.TabIndex = 0
        Me.rdiRrOogata.Text = "大　型"
        '
        'lstRrBampa
        '
        Me.lstRrBampa.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstRrBampa.ItemHeight = 16
        Me.lstRrBampa.Items.AddRange(New Object() {"なし", "新品", "変形", "外傷"})
        Me.lstRrBampa.Location = New System.Drawing.Point(6, 24)
        Me.lstRrBampa.Name = "lstRrBampa"
        Me.lstRrBampa.Size = New System.Drawing.Size(66, 84)
        Me.lstRrBampa.TabIndex = 0
        '
        'grpBetuChyousyoku
        '
        Me.grpBetuChyousyoku.Controls.Add(Me.grpB)
        Me.grpBetuChyousyoku.Controls.Add(Me.grpA)
        Me.grpBetuChyousyoku.Controls.Add(Me.ListBox3)
        Me.grpBetuChyousyoku.Controls.Add(Me.CheckBox2)
        Me.grpBetuChyousyoku.Enabled = False
        Me.grpBetuChyousyoku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpBetuChyousyoku.Location = New System.Drawing.Point(9, 399)
        Me.grpBetuChyousyoku.Name = "grpBetuChyousyoku"
        Me.grpBetuChyousyoku.Size = New System.Drawing.Size(555, 105)
        Me.grpBetuChyousyoku.TabIndex = 3
        Me.grpBetuChyousyoku.TabStop = False
        Me.grpBetuChyousyoku.Text = "別調色"
        '
        'grpB
        '
        Me.grpB.Controls.Add(Me.txtBSisu)
        Me.grpB.Controls.Add(Me.Label1)
        Me.grpB.Controls.Add(Me.txtBKoutin)
        Me.grpB.Controls.Add(Me.Label4)
        Me.grpB.Location = New System.Drawing.Point(387, 18)
        Me.grpB.Name = "grpB"
        Me.grpB.Size = New System.Drawing.Size(159, 78)
        Me.grpB.TabIndex = 16
        Me.grpB.TabStop = False
        '
        'txtBSisu
        '
        Me.txtBSisu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsBampaBetu1.Tables("BampaBetuchyousyoku"), "sisu2"))
        Me.txtBSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBSisu.Location = New System.Drawing.Point(63, 18)
        Me.txtBSisu.Name = "txtBSisu"
        Me.txtBSisu.Size = New System.Drawing.Size(84, 22)
        Me.txtBSisu.TabIndex = 9
        Me.txtBSisu.Text = ""
        Me.txtBSisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DsBampaBetu1
        '
        Me.DsBampaBetu1.DataSetName = "DsBampaBetu"
        Me.DsBampaBetu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 21)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "工　賃"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBKoutin
        '
        Me.txtBKoutin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBKoutin.Location = New System.Drawing.Point(63, 48)
        Me.txtBKoutin.Name = "txtBKoutin"
        Me.txtBKoutin.Size = New System.Drawing.Size(84, 22)
        Me.txtBKoutin.TabIndex = 10
        Me.txtBKoutin.Text = ""
        Me.txtBKoutin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 21)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "指　数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpA
        '
        Me.grpA.Controls.Add(Me.txtASisu)
        Me.grpA.Controls.Add(Me.Label7)
        Me.grpA.Controls.Add(Me.txtAKoutin)
        Me.grpA.Controls.Add(Me.Label8)
        Me.grpA.Location = New System.Drawing.Point(387, 18)
        Me.grpA.Name = "grpA"
        Me.grpA.Size = New System.Drawing.Size(159, 78)
        Me.grpA.TabIndex = 15
        Me.grpA.TabStop = False
        '
        'txtASisu
        '
        Me.txtASisu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsBampaBetu1.Tables("BampaBetuchyousyoku"), "sisu1"))
        Me.txtASisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtASisu.Location = New System.Drawing.Point(63, 18)
        Me.txtASisu.Name = "txtASisu"
        Me.txtASisu.Size = New System.Drawing.Size(84, 22)
        Me.txtASisu.TabIndex = 9
        Me.txtASisu.Text = ""
        Me.txtASisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 21)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "工　賃"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAKoutin
        '
        Me.txtAKoutin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAKoutin.Location = New System.Drawing.Point(63, 48)
        Me.txtAKoutin.Name = "txtAKoutin"
        Me.txtAKoutin.Size = New System.Drawing.Size(84, 22)
        Me.txtAKoutin.TabIndex = 10
        Me.txtAKoutin.Text = ""
        Me.txtAKoutin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 21)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "指　数"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox3
        '
        Me.ListBox3.DataSource = Me.DsBampaBetu1.Tables("BampaBetuchyousyoku")
        Me.ListBox3.DisplayMember = "Iro"
        Me.ListBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(273, 27)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(105, 64)
        Me.ListBox3.TabIndex = 0
        Me.ListBox3.ValueMember = "Iro"
        '
        'CheckBox2
        '
        Me.CheckBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(12, 21)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(237, 27)
        Me.CheckBox2.TabIndex = 14
        Me.CheckBox2.Text = "新車発表年月が2000/09 以前の車種"
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(15, 375)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(138, 21)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "バンパー別調色"
        '
        'btnCan
        '
        Me.btnCan.Location = New System.Drawing.Point(432, 519)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(117, 27)
        Me.btnCan.TabIndex = 4
        Me.btnCan.Text = "キャンセル"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(279, 519)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(117, 27)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "O　K"
        '
        'DsBampaJyouken1
        '
        Me.DsBampaJyouken1.DataSetName = "DsBampaJyouken"
        Me.DsBampaJyouken1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsBampaMain1
        '
        Me.DsBampaMain1.DataSetName = "DsBampaMain"
        Me.DsBampaMain1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsBampaTantai1
        '
        Me.DsBampaTantai1.DataSetName = "DsBampaTantai"
        Me.DsBampaTantai1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Info
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 24)
        Me.Label9.TabIndex = 14
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Info
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(123, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 24)
        Me.Label10.TabIndex = 15
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(561, 63)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(321, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(117, 24)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "バンパ指数小計"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Info
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(321, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 24)
        Me.Label16.TabIndex = 20
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(438, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 24)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "バンパ工賃小計"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Info
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(438, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 24)
        Me.Label14.TabIndex = 18
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(123, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 24)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "色　種"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 24)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "車　種"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFrTantai
        '
        Me.chkFrTantai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkFrTantai.Location = New System.Drawing.Point(15, 75)
        Me.chkFrTantai.Name = "chkFrTantai"
        Me.chkFrTantai.Size = New System.Drawing.Size(186, 27)
        Me.chkFrTantai.TabIndex = 9
        Me.chkFrTantai.Text = "ﾊﾞﾝﾊﾟｰ単体塗装"
        '
        'dlgBampa
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(571, 558)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.grpBetuChyousyoku)
        Me.Controls.Add(Me.ggrpRrBampa)
        Me.Controls.Add(Me.grpFrBampa)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.chkFrTantai)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgBampa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バンパー塗装"
        Me.grpFrBampa.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.ggrpRrBampa.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.grpBetuChyousyoku.ResumeLayout(False)
        Me.grpB.ResumeLayout(False)
        CType(Me.DsBampaBetu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA.ResumeLayout(False)
        CType(Me.DsBampaJyouken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaMain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaTantai1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
