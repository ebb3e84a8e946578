<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgFukasisu
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents cbo2tone As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DsDst2Tone1 As DranoRix.DsDst2Tone
    Friend WithEvents chkBooth As System.Windows.Forms.CheckBox
    Friend WithEvents lblBoothKingaku As System.Windows.Forms.Label
    Friend WithEvents lblBoothSisu As System.Windows.Forms.Label
    Friend WithEvents txtWaxMaisu As System.Windows.Forms.TextBox
    Friend WithEvents lblWaxKingaku As System.Windows.Forms.Label
    Friend WithEvents lblWaxSisu As System.Windows.Forms.Label
    Friend WithEvents txtBSheelmaisu As System.Windows.Forms.TextBox
    Friend WithEvents lblBSeelKingaku As System.Windows.Forms.Label
    Friend WithEvents lblBSeelSisu As System.Windows.Forms.Label
    Friend WithEvents lblBStrypeKingaku As System.Windows.Forms.Label
    Friend WithEvents lblBStripeSisu As System.Windows.Forms.Label
    Friend WithEvents cboBStripeMaisu As System.Windows.Forms.ComboBox
    Friend WithEvents lblDSkingaku As System.Windows.Forms.Label
    Friend WithEvents lblDSsisu As System.Windows.Forms.Label
    Friend WithEvents cboDoorSMaisu As System.Windows.Forms.ComboBox
    Friend WithEvents lbl2TKingaku As System.Windows.Forms.Label
    Friend WithEvents lbl2TSisu As System.Windows.Forms.Label
    Friend WithEvents cbo2TMaisu As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Ds2Tone1 As DranoRix.Ds2Tone
    Friend WithEvents DsDoorSassyu1 As DranoRix.DsDoorSassyu
    Friend WithEvents DsBodyStripe1 As DranoRix.DsBodyStripe
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSyoukeiKingaku As System.Windows.Forms.Label
    Friend WithEvents lblSisuSyoukei As System.Windows.Forms.Label
    Friend WithEvents DsSheeling1 As DranoRix.DsSheeling
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DsWax1 As DranoRix.DsWax
    Friend WithEvents DsBooth1 As DranoRix.DsBooth

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblSyoukeiKingaku = New System.Windows.Forms.Label
        Me.lblSisuSyoukei = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.chkBooth = New System.Windows.Forms.CheckBox
        Me.lblBoothKingaku = New System.Windows.Forms.Label
        Me.lblBoothSisu = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtWaxMaisu = New System.Windows.Forms.TextBox
        Me.lblWaxKingaku = New System.Windows.Forms.Label
        Me.lblWaxSisu = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtBSheelmaisu = New System.Windows.Forms.TextBox
        Me.lblBSeelKingaku = New System.Windows.Forms.Label
        Me.lblBSeelSisu = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblBStrypeKingaku = New System.Windows.Forms.Label
        Me.lblBStripeSisu = New System.Windows.Forms.Label
        Me.cboBStripeMaisu = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblDSkingaku = New System.Windows.Forms.Label
        Me.lblDSsisu = New System.Windows.Forms.Label
        Me.cboDoorSMaisu = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl2TKingaku = New System.Windows.Forms.Label
        Me.lbl2TSisu = New System.Windows.Forms.Label
        Me.cbo2TMaisu = New System.Windows.Forms.ComboBox
        Me.cbo2tone = New System.Windows.Forms.ComboBox
        Me.DsDst2Tone1 = New DranoRix.DsDst2Tone
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Ds2Tone1 = New DranoRix.Ds2Tone
        Me.DsDoorSassyu1 = New DranoRix.DsDoorSassyu
        Me.DsBodyStripe1 = New DranoRix.DsBodyStripe
        Me.DsSheeling1 = New DranoRix.DsSheeling
        Me.DsWax1 = New DranoRix.DsWax
        Me.DsBooth1 = New DranoRix.DsBooth
        Me.GroupBox2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DsDst2Tone1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Ds2Tone1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDoorSassyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBodyStripe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSheeling1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsWax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBooth1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 261)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(105, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 18)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "上/下"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.lblSyoukeiKingaku)
        Me.Panel7.Controls.Add(Me.lblSisuSyoukei)
        Me.Panel7.Location = New System.Drawing.Point(6, 222)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(372, 27)
        Me.Panel7.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 18)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "付 加 数 値 小 計"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSyoukeiKingaku
        '
        Me.lblSyoukeiKingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSyoukeiKingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyoukeiKingaku.Location = New System.Drawing.Point(303, 3)
        Me.lblSyoukeiKingaku.Name = "lblSyoukeiKingaku"
        Me.lblSyoukeiKingaku.Size = New System.Drawing.Size(63, 20)
        Me.lblSyoukeiKingaku.TabIndex = 6
        Me.lblSyoukeiKingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSisuSyoukei
        '
        Me.lblSisuSyoukei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSisuSyoukei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSisuSyoukei.Location = New System.Drawing.Point(246, 3)
        Me.lblSisuSyoukei.Name = "lblSisuSyoukei"
        Me.lblSisuSyoukei.Size = New System.Drawing.Size(51, 20)
        Me.lblSisuSyoukei.TabIndex = 5
        Me.lblSisuSyoukei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(318, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 18)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "金額"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(255, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "指数"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(186, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ﾊﾟﾈﾙ数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.chkBooth)
        Me.Panel6.Controls.Add(Me.lblBoothKingaku)
        Me.Panel6.Controls.Add(Me.lblBoothSisu)
        Me.Panel6.Location = New System.Drawing.Point(6, 192)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(372, 27)
        Me.Panel6.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 18)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "ブース加算"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBooth
        '
        Me.chkBooth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkBooth.Location = New System.Drawing.Point(198, 6)
        Me.chkBooth.Name = "chkBooth"
        Me.chkBooth.Size = New System.Drawing.Size(18, 18)
        Me.chkBooth.TabIndex = 7
        '
        'lblBoothKingaku
        '
        Me.lblBoothKingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBoothKingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBoothKingaku.Location = New System.Drawing.Point(303, 3)
        Me.lblBoothKingaku.Name = "lblBoothKingaku"
        Me.lblBoothKingaku.Size = New System.Drawing.Size(63, 20)
        Me.lblBoothKingaku.TabIndex = 6
        Me.lblBoothKingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBoothSisu
        '
        Me.lblBoothSisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBoothSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBoothSisu.Location = New System.Drawing.Point(246, 3)
        Me.lblBoothSisu.Name = "lblBoothSisu"
        Me.lblBoothSisu.Size = New System.Drawing.Size(51, 20)
        Me.lblBoothSisu.TabIndex = 5
        Me.lblBoothSisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.txtWaxMaisu)
        Me.Panel5.Controls.Add(Me.lblWaxKingaku)
        Me.Panel5.Controls.Add(Me.lblWaxSisu)
        Me.Panel5.Location = New System.Drawing.Point(6, 162)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(372, 27)
        Me.Panel5.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(219, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 18)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "枚"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 18)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "防錆ワックス"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWaxMaisu
        '
        Me.txtWaxMaisu.AutoSize = False
        Me.txtWaxMaisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWaxMaisu.Location = New System.Drawing.Point(177, 3)
        Me.txtWaxMaisu.MaxLength = 2
        Me.txtWaxMaisu.Name = "txtWaxMaisu"
        Me.txtWaxMaisu.Size = New System.Drawing.Size(42, 20)
        Me.txtWaxMaisu.TabIndex = 8
        Me.txtWaxMaisu.Text = ""
        Me.txtWaxMaisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWaxKingaku
        '
        Me.lblWaxKingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWaxKingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaxKingaku.Location = New System.Drawing.Point(303, 3)
        Me.lblWaxKingaku.Name = "lblWaxKingaku"
        Me.lblWaxKingaku.Size = New System.Drawing.Size(63, 20)
        Me.lblWaxKingaku.TabIndex = 6
        Me.lblWaxKingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWaxSisu
        '
        Me.lblWaxSisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWaxSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaxSisu.Location = New System.Drawing.Point(246, 3)
        Me.lblWaxSisu.Name = "lblWaxSisu"
        Me.lblWaxSisu.Size = New System.Drawing.Size(51, 20)
        Me.lblWaxSisu.TabIndex = 5
        Me.lblWaxSisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.txtBSheelmaisu)
        Me.Panel4.Controls.Add(Me.lblBSeelKingaku)
        Me.Panel4.Controls.Add(Me.lblBSeelSisu)
        Me.Panel4.Location = New System.Drawing.Point(6, 129)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(372, 27)
        Me.Panel4.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(219, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 18)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "枚"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(132, 18)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "ボディーシーリング"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBSheelmaisu
        '
        Me.txtBSheelmaisu.AutoSize = False
        Me.txtBSheelmaisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBSheelmaisu.Location = New System.Drawing.Point(177, 3)
        Me.txtBSheelmaisu.MaxLength = 2
        Me.txtBSheelmaisu.Name = "txtBSheelmaisu"
        Me.txtBSheelmaisu.Size = New System.Drawing.Size(42, 20)
        Me.txtBSheelmaisu.TabIndex = 7
        Me.txtBSheelmaisu.Text = ""
        Me.txtBSheelmaisu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBSeelKingaku
        '
        Me.lblBSeelKingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBSeelKingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBSeelKingaku.Location = New System.Drawing.Point(303, 3)
        Me.lblBSeelKingaku.Name = "lblBSeelKingaku"
        Me.lblBSeelKingaku.Size = New System.Drawing.Size(63, 20)
        Me.lblBSeelKingaku.TabIndex = 6
        Me.lblBSeelKingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBSeelSisu
        '
        Me.lblBSeelSisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBSeelSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBSeelSisu.Location = New System.Drawing.Point(246, 3)
        Me.lblBSeelSisu.Name = "lblBSeelSisu"
        Me.lblBSeelSisu.Size = New System.Drawing.Size(51, 20)
        Me.lblBSeelSisu.TabIndex = 5
        Me.lblBSeelSisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.lblBStrypeKingaku)
        Me.Panel3.Controls.Add(Me.lblBStripeSisu)
        Me.Panel3.Controls.Add(Me.cboBStripeMaisu)
        Me.Panel3.Location = New System.Drawing.Point(6, 96)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(372, 27)
        Me.Panel3.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(219, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "枚"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 18)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "ボディーストライプ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBStrypeKingaku
        '
        Me.lblBStrypeKingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBStrypeKingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBStrypeKingaku.Location = New System.Drawing.Point(303, 3)
        Me.lblBStrypeKingaku.Name = "lblBStrypeKingaku"
        Me.lblBStrypeKingaku.Size = New System.Drawing.Size(63, 20)
        Me.lblBStrypeKingaku.TabIndex = 6
        Me.lblBStrypeKingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBStripeSisu
        '
        Me.lblBStripeSisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBStripeSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBStripeSisu.Location = New System.Drawing.Point(246, 3)
        Me.lblBStripeSisu.Name = "lblBStripeSisu"
        Me.lblBStripeSisu.Size = New System.Drawing.Size(51, 20)
        Me.lblBStripeSisu.TabIndex = 5
        Me.lblBStripeSisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboBStripeMaisu
        '
        Me.cboBStripeMaisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBStripeMaisu.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.cboBStripeMaisu.Location = New System.Drawing.Point(177, 3)
        Me.cboBStripeMaisu.Name = "cboBStripeMaisu"
        Me.cboBStripeMaisu.Size = New System.Drawing.Size(42, 23)
        Me.cboBStripeMaisu.TabIndex = 4
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.lblDSkingaku)
        Me.Panel2.Controls.Add(Me.lblDSsisu)
        Me.Panel2.Controls.Add(Me.cboDoorSMaisu)
        Me.Panel2.Location = New System.Drawing.Point(6, 66)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(372, 27)
        Me.Panel2.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(219, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 18)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "枚"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(87, 18)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "ドアサッシュ"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDSkingaku
        '
        Me.lblDSkingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDSkingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDSkingaku.Location = New System.Drawing.Point(303, 3)
        Me.lblDSkingaku.Name = "lblDSkingaku"
        Me.lblDSkingaku.Size = New System.Drawing.Size(63, 20)
        Me.lblDSkingaku.TabIndex = 6
        Me.lblDSkingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDSsisu
        '
        Me.lblDSsisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDSsisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDSsisu.Location = New System.Drawing.Point(246, 3)
        Me.lblDSsisu.Name = "lblDSsisu"
        Me.lblDSsisu.Size = New System.Drawing.Size(51, 20)
        Me.lblDSsisu.TabIndex = 5
        Me.lblDSsisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboDoorSMaisu
        '
        Me.cboDoorSMaisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboDoorSMaisu.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.cboDoorSMaisu.Location = New System.Drawing.Point(177, 3)
        Me.cboDoorSMaisu.Name = "cboDoorSMaisu"
        Me.cboDoorSMaisu.Size = New System.Drawing.Size(42, 23)
        Me.cboDoorSMaisu.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.lbl2TKingaku)
        Me.Panel1.Controls.Add(Me.lbl2TSisu)
        Me.Panel1.Controls.Add(Me.cbo2TMaisu)
        Me.Panel1.Controls.Add(Me.cbo2tone)
        Me.Panel1.Location = New System.Drawing.Point(6, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(372, 27)
        Me.Panel1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(219, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "枚"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 18)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "2トーン色"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2TKingaku
        '
        Me.lbl2TKingaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2TKingaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2TKingaku.Location = New System.Drawing.Point(303, 3)
        Me.lbl2TKingaku.Name = "lbl2TKingaku"
        Me.lbl2TKingaku.Size = New System.Drawing.Size(63, 20)
        Me.lbl2TKingaku.TabIndex = 3
        Me.lbl2TKingaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2TSisu
        '
        Me.lbl2TSisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl2TSisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2TSisu.Location = New System.Drawing.Point(246, 3)
        Me.lbl2TSisu.Name = "lbl2TSisu"
        Me.lbl2TSisu.Size = New System.Drawing.Size(51, 20)
        Me.lbl2TSisu.TabIndex = 2
        Me.lbl2TSisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbo2TMaisu
        '
        Me.cbo2TMaisu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo2TMaisu.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cbo2TMaisu.Location = New System.Drawing.Point(177, 3)
        Me.cbo2TMaisu.Name = "cbo2TMaisu"
        Me.cbo2TMaisu.Size = New System.Drawing.Size(42, 23)
        Me.cbo2TMaisu.TabIndex = 1
        '
        'cbo2tone
        '
        Me.cbo2tone.DataSource = Me.DsDst2Tone1.Tables("M_2Tone")
        Me.cbo2tone.DisplayMember = "Tone"
        Me.cbo2tone.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo2tone.Location = New System.Drawing.Point(87, 3)
        Me.cbo2tone.Name = "cbo2tone"
        Me.cbo2tone.Size = New System.Drawing.Size(84, 23)
        Me.cbo2tone.TabIndex = 0
        Me.cbo2tone.ValueMember = "Tone"
        '
        'DsDst2Tone1
        '
        Me.DsDst2Tone1.DataSetName = "DsDst2Tone"
        Me.DsDst2Tone1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Location = New System.Drawing.Point(195, 270)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(204, 48)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(108, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "キャンセル"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(6, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "O K"
        '
        'Ds2Tone1
        '
        Me.Ds2Tone1.DataSetName = "Ds2Tone"
        Me.Ds2Tone1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsDoorSassyu1
        '
        Me.DsDoorSassyu1.DataSetName = "DsDoorSassyu"
        Me.DsDoorSassyu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsBodyStripe1
        '
        Me.DsBodyStripe1.DataSetName = "DsBodyStripe"
        Me.DsBodyStripe1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsSheeling1
        '
        Me.DsSheeling1.DataSetName = "DsSheeling"
        Me.DsSheeling1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsWax1
        '
        Me.DsWax1.DataSetName = "DsWax"
        Me.DsWax1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsBooth1
        '
        Me.DsBooth1.DataSetName = "DsBooth"
        Me.DsBooth1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dlgFukasisu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(408, 330)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgFukasisu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "塗装付加数値"
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DsDst2Tone1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Ds2Tone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDoorSassyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBodyStripe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSheeling1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsWax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBooth1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
