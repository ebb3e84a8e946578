Partial Class frmSakusei
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuSMain As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnKi As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnCan As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents col0 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents col13 As System.Windows.Forms.DataGridTextBoxColumn

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使って変更してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mnuSMain = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuBankinsisu = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuS_Exit = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lstBunrui = New System.Windows.Forms.ListBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lstKubn = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lstBuhin = New System.Windows.Forms.ListBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.lblBNo = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.btnKokkaku = New System.Windows.Forms.Button
        Me.pnlKokkaku = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnKi = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnCan = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnIns = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblAN = New System.Windows.Forms.Label
        Me.lblBN = New System.Windows.Forms.Label
        Me.pnlB = New System.Windows.Forms.Panel
        Me.DG2 = New System.Windows.Forms.DataGrid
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
        Me.col9 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col10 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col11 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col12 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.col13 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label105 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.DsBankin1 = New DranoRix.DsBankin
        Me.DsBI1 = New DranoRix.DsBI
        Me.DsSgy1 = New DranoRix.DsSgy
        Me.pnlKokkaku.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlB.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBankin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSgy1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuSMain
        '
        Me.mnuSMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBankinsisu, Me.MenuItem1, Me.mnuS_Exit})
        '
        'mnuBankinsisu
        '
        Me.mnuBankinsisu.Index = 0
        Me.mnuBankinsisu.Text = "板金指数"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "CSV取込"
        '
        'mnuS_Exit
        '
        Me.mnuS_Exit.Index = 2
        Me.mnuS_Exit.Text = "閉じる"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 24)
        Me.Label1.TabIndex = 41
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(348, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 24)
        Me.Label2.TabIndex = 42
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(522, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(216, 24)
        Me.Label3.TabIndex = 43
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(744, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(276, 24)
        Me.Label4.TabIndex = 44
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 21)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "分　類"
        '
        'lstBunrui
        '
        Me.lstBunrui.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstBunrui.Location = New System.Drawing.Point(6, 57)
        Me.lstBunrui.Name = "lstBunrui"
        Me.lstBunrui.Size = New System.Drawing.Size(180, 148)
        Me.lstBunrui.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 21)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "区　分"
        '
        'lstKubn
        '
        Me.lstKubn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstKubn.Location = New System.Drawing.Point(6, 231)
        Me.lstKubn.Name = "lstKubn"
        Me.lstKubn.Size = New System.Drawing.Size(180, 148)
        Me.lstKubn.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 384)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(180, 21)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "部　品　名"
        '
        'lstBuhin
        '
        Me.lstBuhin.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstBuhin.Location = New System.Drawing.Point(6, 405)
        Me.lstBuhin.Name = "lstBuhin"
        Me.lstBuhin.Size = New System.Drawing.Size(180, 324)
        Me.lstBuhin.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(195, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 21)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "部品番号"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(195, 57)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.MaxLength = 6
        Me.TextBox7.Size = New System.Drawing.Size(84, 23)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox7.Visible = False
        '
        'lblBNo
        '
        Me.lblBNo.BackColor = System.Drawing.SystemColors.Info
        Me.lblBNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBNo.Location = New System.Drawing.Point(195, 57)
        Me.lblBNo.Name = "lblBNo"
        Me.lblBNo.Size = New System.Drawing.Size(84, 23)
        Me.lblBNo.TabIndex = 34
        Me.lblBNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(285, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(330, 21)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "部　品　名"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(285, 57)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(330, 23)
        Me.TextBox1.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(621, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 21)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "部品・技術料"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(621, 57)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(240, 23)
        Me.TextBox2.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(195, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "部　位"
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.DsBI1.M_BI
        Me.ListBox1.DisplayMember = "bui"
        Me.ListBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.Location = New System.Drawing.Point(195, 105)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 68)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.ValueMember = "bui"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(321, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 21)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "作　業"
        '
        'ListBox2
        '
        Me.ListBox2.DataSource = Me.DsSgy1.M_Sagyo
        Me.ListBox2.DisplayMember = "Sagyo"
        Me.ListBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2.Location = New System.Drawing.Point(321, 105)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 68)
        Me.ListBox2.TabIndex = 7
        Me.ListBox2.ValueMember = "Sagyo"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(447, 84)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 21)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "単　価"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(447, 105)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(84, 23)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(537, 84)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 21)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "個　数"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(537, 105)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(54, 23)
        Me.TextBox4.TabIndex = 9
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(597, 84)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 21)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "部品代"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Info
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(597, 105)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 23)
        Me.Label14.TabIndex = 47
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(693, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 21)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "指　数"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(693, 105)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(66, 23)
        Me.TextBox5.TabIndex = 10
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(765, 84)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 21)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "工　賃"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(765, 105)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(96, 23)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnKokkaku
        '
        Me.btnKokkaku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnKokkaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKokkaku.Location = New System.Drawing.Point(447, 141)
        Me.btnKokkaku.Name = "btnKokkaku"
        Me.btnKokkaku.Size = New System.Drawing.Size(108, 30)
        Me.btnKokkaku.TabIndex = 15
        Me.btnKokkaku.Text = "骨格修正"
        Me.btnKokkaku.Visible = False
        '
        'pnlKokkaku
        '
        Me.pnlKokkaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKokkaku.Controls.Add(Me.Button2)
        Me.pnlKokkaku.Controls.Add(Me.Button1)
        Me.pnlKokkaku.Controls.Add(Me.Button3)
        Me.pnlKokkaku.Controls.Add(Me.btnKi)
        Me.pnlKokkaku.Location = New System.Drawing.Point(561, 138)
        Me.pnlKokkaku.Name = "pnlKokkaku"
        Me.pnlKokkaku.Size = New System.Drawing.Size(300, 36)
        Me.pnlKokkaku.TabIndex = 16
        Me.pnlKokkaku.Visible = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(219, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 28)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Cﾗﾝｸ"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(147, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 28)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Bﾗﾝｸ"
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(75, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 28)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Aﾗﾝｸ"
        '
        'btnKi
        '
        Me.btnKi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnKi.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKi.Location = New System.Drawing.Point(3, 3)
        Me.btnKi.Name = "btnKi"
        Me.btnKi.Size = New System.Drawing.Size(72, 28)
        Me.btnKi.TabIndex = 0
        Me.btnKi.Text = "基本指数"
        '
        'btnAdd
        '
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(870, 39)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(150, 123)
        Me.btnAdd.TabIndex = 12
        Me.btnAdd.Text = "追　　加"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnCan)
        Me.GroupBox2.Controls.Add(Me.btnOK)
        Me.GroupBox2.Location = New System.Drawing.Point(870, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(150, 129)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'btnCan
        '
        Me.btnCan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCan.Location = New System.Drawing.Point(9, 72)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(132, 45)
        Me.btnCan.TabIndex = 1
        Me.btnCan.Text = "キャンセル"
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(9, 18)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(132, 45)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "O K"
        '
        'btnIns
        '
        Me.btnIns.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnIns.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnIns.Location = New System.Drawing.Point(870, 168)
        Me.btnIns.Name = "btnIns"
        Me.btnIns.Size = New System.Drawing.Size(150, 30)
        Me.btnIns.TabIndex = 14
        Me.btnIns.Text = "挿入取消"
        Me.btnIns.Visible = False
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(195, 180)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 18)
        Me.Label22.TabIndex = 50
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(261, 180)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 18)
        Me.Label23.TabIndex = 51
        Me.Label23.Visible = False
        '
        'lblAN
        '
        Me.lblAN.Location = New System.Drawing.Point(327, 180)
        Me.lblAN.Name = "lblAN"
        Me.lblAN.Size = New System.Drawing.Size(60, 18)
        Me.lblAN.TabIndex = 52
        Me.lblAN.Visible = False
        '
        'lblBN
        '
        Me.lblBN.Location = New System.Drawing.Point(393, 180)
        Me.lblBN.Name = "lblBN"
        Me.lblBN.Size = New System.Drawing.Size(60, 18)
        Me.lblBN.TabIndex = 53
        Me.lblBN.Visible = False
        '
        'pnlB
        '
        Me.pnlB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlB.Controls.Add(Me.DG2)
        Me.pnlB.Controls.Add(Me.Label105)
        Me.pnlB.Location = New System.Drawing.Point(195, 204)
        Me.pnlB.Name = "pnlB"
        Me.pnlB.Size = New System.Drawing.Size(714, 519)
        Me.pnlB.TabIndex = 17
        '
        'DG2
        '
        Me.DG2.AllowSorting = False
        Me.DG2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG2.CaptionVisible = False
        Me.DG2.DataMember = "Tbl_BKN_SS"
        Me.DG2.DataSource = Me.DsBankin1
        Me.DG2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DG2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DG2.Location = New System.Drawing.Point(3, 27)
        Me.DG2.Name = "DG2"
        Me.DG2.ReadOnly = True
        Me.DG2.RowHeaderWidth = 18
        Me.DG2.Size = New System.Drawing.Size(706, 487)
        Me.DG2.TabIndex = 0
        Me.DG2.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.LightCyan
        Me.DataGridTableStyle1.DataGrid = Me.DG2
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.col0, Me.col1, Me.col2, Me.col3, Me.col4, Me.col5, Me.col6, Me.col7, Me.col8, Me.col9, Me.col10, Me.col11, Me.col12, Me.col13})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "Tbl_BKN_SS"
        Me.DataGridTableStyle1.RowHeaderWidth = 18
        '
        'col0
        '
        Me.col0.Format = ""
        Me.col0.FormatInfo = Nothing
        Me.col0.HeaderText = "伝票番号"
        Me.col0.MappingName = "BDPNo"
        Me.col0.NullText = ""
        Me.col0.Width = 0
        '
        'col1
        '
        Me.col1.Format = ""
        Me.col1.FormatInfo = Nothing
        Me.col1.HeaderText = "No"
        Me.col1.MappingName = "BBNo"
        Me.col1.NullText = ""
        Me.col1.Width = 55
        '
        'col2
        '
        Me.col2.Format = ""
        Me.col2.FormatInfo = Nothing
        Me.col2.HeaderText = "部位"
        Me.col2.MappingName = "Bbui"
        Me.col2.NullText = ""
        Me.col2.Width = 65
        '
        'col3
        '
        Me.col3.Format = ""
        Me.col3.FormatInfo = Nothing
        Me.col3.HeaderText = "部品名"
        Me.col3.MappingName = "BSBui"
        Me.col3.NullText = ""
        Me.col3.Width = 160
        '
        'col4
        '
        Me.col4.Format = ""
        Me.col4.FormatInfo = Nothing
        Me.col4.HeaderText = "部品・技術料"
        Me.col4.MappingName = "BuhinBG"
        Me.col4.NullText = ""
        Me.col4.Width = 80
        '
        'col5
        '
        Me.col5.Format = ""
        Me.col5.FormatInfo = Nothing
        Me.col5.HeaderText = "作業"
        Me.col5.MappingName = "BSG"
        Me.col5.NullText = ""
        Me.col5.Width = 55
        '
        'col6
        '
        Me.col6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col6.Format = "#,###"
        Me.col6.FormatInfo = Nothing
        Me.col6.HeaderText = "単価"
        Me.col6.MappingName = "Btnka"
        Me.col6.NullText = ""
        Me.col6.Width = 60
        '
        'col7
        '
        Me.col7.Format = ""
        Me.col7.FormatInfo = Nothing
        Me.col7.HeaderText = "個数"
        Me.col7.MappingName = "Bkosu"
        Me.col7.NullText = ""
        Me.col7.Width = 40
        '
        'col8
        '
        Me.col8.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col8.Format = "#,###"
        Me.col8.FormatInfo = Nothing
        Me.col8.HeaderText = "部品代"
        Me.col8.MappingName = "Buhin"
        Me.col8.NullText = ""
        Me.col8.Width = 65
        '
        'col9
        '
        Me.col9.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col9.Format = "F"
        Me.col9.FormatInfo = Nothing
        Me.col9.HeaderText = "指数"
        Me.col9.MappingName = "BSisu"
        Me.col9.NullText = ""
        Me.col9.Width = 45
        '
        'col10
        '
        Me.col10.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.col10.Format = "#,###"
        Me.col10.FormatInfo = Nothing
        Me.col10.HeaderText = "工賃"
        Me.col10.MappingName = "Bktin"
        Me.col10.NullText = ""
        Me.col10.Width = 65
        '
        'col11
        '
        Me.col11.Format = ""
        Me.col11.FormatInfo = Nothing
        Me.col11.HeaderText = "Bno"
        Me.col11.MappingName = "Bno"
        Me.col11.NullText = ""
        Me.col11.Width = 0
        '
        'col12
        '
        Me.col12.Format = ""
        Me.col12.FormatInfo = Nothing
        Me.col12.HeaderText = "BBNo_A"
        Me.col12.MappingName = "BBNo_A"
        Me.col12.NullText = ""
        Me.col12.Width = 0
        '
        'col13
        '
        Me.col13.Format = ""
        Me.col13.FormatInfo = Nothing
        Me.col13.HeaderText = "BBNo_B"
        Me.col13.MappingName = "BBNo_B"
        Me.col13.NullText = ""
        Me.col13.Width = 0
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(3, 3)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 21)
        Me.Label105.TabIndex = 1
        Me.Label105.Text = "昇"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnDel)
        Me.GroupBox3.Controls.Add(Me.btnEdit)
        Me.GroupBox3.Location = New System.Drawing.Point(915, 201)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(108, 93)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        '
        'btnDel
        '
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDel.Location = New System.Drawing.Point(6, 54)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(96, 30)
        Me.btnDel.TabIndex = 1
        Me.btnDel.Text = "削　除"
        '
        'btnEdit
        '
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(6, 15)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(96, 30)
        Me.btnEdit.TabIndex = 0
        Me.btnEdit.Text = "編　集"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(915, 303)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(108, 21)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "部 品 代 計"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Info
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(915, 324)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 30)
        Me.Label15.TabIndex = 55
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(915, 363)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 21)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "工　賃　計"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Info
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(915, 384)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(108, 30)
        Me.Label17.TabIndex = 57
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(915, 423)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(108, 21)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "合　　計"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Info
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(915, 444)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 30)
        Me.Label19.TabIndex = 59
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DsBankin1
        '
        Me.DsBankin1.DataSetName = "DsBankin"
        Me.DsBankin1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsBI1
        '
        Me.DsBI1.DataSetName = "DsBI"
        Me.DsBI1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsSgy1
        '
        Me.DsSgy1.DataSetName = "DsSgy"
        Me.DsSgy1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'frmSakusei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1028, 728)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pnlB)
        Me.Controls.Add(Me.lblBN)
        Me.Controls.Add(Me.lblAN)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.btnIns)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlKokkaku)
        Me.Controls.Add(Me.btnKokkaku)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblBNo)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lstBuhin)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lstKubn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lstBunrui)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mnuSMain
        Me.Name = "frmSakusei"
        Me.Text = "作業作成"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlKokkaku.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlB.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBankin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSgy1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
