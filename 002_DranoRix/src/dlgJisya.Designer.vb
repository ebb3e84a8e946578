<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgJisya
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtJisyamei = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtJPost = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJJyusyo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJTEL = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtJFAX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtComent = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtGinkou = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSiten = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMiseNo = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cboKouza = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtKozaNo = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtKozaName = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtMstrRate = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtPaintRate = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtZeiritu = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboKurai = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cboRound = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.cboZeiRound = New System.Windows.Forms.ComboBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCan = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "会社名"
        '
        'txtJisyamei
        '
        Me.txtJisyamei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJisyamei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJisyamei.Location = New System.Drawing.Point(115, 15)
        Me.txtJisyamei.Name = "txtJisyamei"
        Me.txtJisyamei.Size = New System.Drawing.Size(390, 22)
        Me.txtJisyamei.TabIndex = 1
        Me.txtJisyamei.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "郵便番号"
        '
        'txtJPost
        '
        Me.txtJPost.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJPost.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJPost.Location = New System.Drawing.Point(115, 45)
        Me.txtJPost.MaxLength = 8
        Me.txtJPost.Name = "txtJPost"
        Me.txtJPost.Size = New System.Drawing.Size(100, 22)
        Me.txtJPost.TabIndex = 3
        Me.txtJPost.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "住所"
        '
        'txtJJyusyo
        '
        Me.txtJJyusyo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJJyusyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJJyusyo.Location = New System.Drawing.Point(115, 75)
        Me.txtJJyusyo.Name = "txtJJyusyo"
        Me.txtJJyusyo.Size = New System.Drawing.Size(390, 22)
        Me.txtJJyusyo.TabIndex = 5
        Me.txtJJyusyo.Text = ""
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 18)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "TEL"
        '
        'txtJTEL
        '
        Me.txtJTEL.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJTEL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJTEL.Location = New System.Drawing.Point(115, 105)
        Me.txtJTEL.Name = "txtJTEL"
        Me.txtJTEL.Size = New System.Drawing.Size(150, 22)
        Me.txtJTEL.TabIndex = 7
        Me.txtJTEL.Text = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(285, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "FAX"
        '
        'txtJFAX
        '
        Me.txtJFAX.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJFAX.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtJFAX.Location = New System.Drawing.Point(335, 105)
        Me.txtJFAX.Name = "txtJFAX"
        Me.txtJFAX.Size = New System.Drawing.Size(170, 22)
        Me.txtJFAX.TabIndex = 9
        Me.txtJFAX.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 18)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "コメント"
        '
        'txtComent
        '
        Me.txtComent.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtComent.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComent.Location = New System.Drawing.Point(115, 135)
        Me.txtComent.Name = "txtComent"
        Me.txtComent.Size = New System.Drawing.Size(390, 22)
        Me.txtComent.TabIndex = 11
        Me.txtComent.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtGinkou)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtSiten)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtMiseNo)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cboKouza)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtKozaNo)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtKozaName)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 170)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 115)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.Text = "振込先"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 18)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "銀行名"
        '
        'txtGinkou
        '
        Me.txtGinkou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGinkou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGinkou.Location = New System.Drawing.Point(95, 22)
        Me.txtGinkou.Name = "txtGinkou"
        Me.txtGinkou.Size = New System.Drawing.Size(150, 22)
        Me.txtGinkou.TabIndex = 14
        Me.txtGinkou.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(260, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "支店名"
        '
        'txtSiten
        '
        Me.txtSiten.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSiten.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSiten.Location = New System.Drawing.Point(345, 22)
        Me.txtSiten.Name = "txtSiten"
        Me.txtSiten.Size = New System.Drawing.Size(145, 22)
        Me.txtSiten.TabIndex = 16
        Me.txtSiten.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 18)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "店番"
        '
        'txtMiseNo
        '
        Me.txtMiseNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMiseNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMiseNo.Location = New System.Drawing.Point(95, 52)
        Me.txtMiseNo.Name = "txtMiseNo"
        Me.txtMiseNo.Size = New System.Drawing.Size(60, 22)
        Me.txtMiseNo.TabIndex = 18
        Me.txtMiseNo.Text = ""
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(260, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 18)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "口座種別"
        '
        'cboKouza
        '
        Me.cboKouza.Items.AddRange(New Object() {"普通", "当座"})
        Me.cboKouza.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKouza.Location = New System.Drawing.Point(345, 52)
        Me.cboKouza.Name = "cboKouza"
        Me.cboKouza.Size = New System.Drawing.Size(90, 22)
        Me.cboKouza.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 18)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "口座番号"
        '
        'txtKozaNo
        '
        Me.txtKozaNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaNo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKozaNo.Location = New System.Drawing.Point(95, 82)
        Me.txtKozaNo.Name = "txtKozaNo"
        Me.txtKozaNo.Size = New System.Drawing.Size(150, 22)
        Me.txtKozaNo.TabIndex = 22
        Me.txtKozaNo.Text = ""
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(260, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 18)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "口座名義"
        '
        'txtKozaName
        '
        Me.txtKozaName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKozaName.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKozaName.Location = New System.Drawing.Point(345, 82)
        Me.txtKozaName.Name = "txtKozaName"
        Me.txtKozaName.Size = New System.Drawing.Size(145, 22)
        Me.txtKozaName.TabIndex = 24
        Me.txtKozaName.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtMstrRate)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtPaintRate)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtZeiritu)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.cboKurai)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.cboRound)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.cboZeiRound)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 295)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 115)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.Text = "計算"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 18)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "工賃レート"
        '
        'txtMstrRate
        '
        Me.txtMstrRate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMstrRate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMstrRate.Location = New System.Drawing.Point(95, 22)
        Me.txtMstrRate.MaxLength = 6
        Me.txtMstrRate.Name = "txtMstrRate"
        Me.txtMstrRate.Size = New System.Drawing.Size(70, 22)
        Me.txtMstrRate.TabIndex = 27
        Me.txtMstrRate.Text = ""
        Me.txtMstrRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(175, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 18)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "塗装レート"
        '
        'txtPaintRate
        '
        Me.txtPaintRate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPaintRate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPaintRate.Location = New System.Drawing.Point(260, 22)
        Me.txtPaintRate.MaxLength = 6
        Me.txtPaintRate.Name = "txtPaintRate"
        Me.txtPaintRate.Size = New System.Drawing.Size(70, 22)
        Me.txtPaintRate.TabIndex = 29
        Me.txtPaintRate.Text = ""
        Me.txtPaintRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(340, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 18)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "消費税率(%)"
        '
        'txtZeiritu
        '
        Me.txtZeiritu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritu.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtZeiritu.Location = New System.Drawing.Point(440, 22)
        Me.txtZeiritu.MaxLength = 3
        Me.txtZeiritu.Name = "txtZeiritu"
        Me.txtZeiritu.Size = New System.Drawing.Size(50, 22)
        Me.txtZeiritu.TabIndex = 31
        Me.txtZeiritu.Text = ""
        Me.txtZeiritu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 18)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "端数の桁"
        '
        'cboKurai
        '
        Me.cboKurai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKurai.Items.AddRange(New Object() {"1の位", "10の位", "100の位"})
        Me.cboKurai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKurai.Location = New System.Drawing.Point(95, 52)
        Me.cboKurai.Name = "cboKurai"
        Me.cboKurai.Size = New System.Drawing.Size(90, 22)
        Me.cboKurai.TabIndex = 33
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(200, 55)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 18)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "端数処理"
        '
        'cboRound
        '
        Me.cboRound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRound.Items.AddRange(New Object() {"四捨五入", "切り上げ", "切り捨て"})
        Me.cboRound.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboRound.Location = New System.Drawing.Point(285, 52)
        Me.cboRound.Name = "cboRound"
        Me.cboRound.Size = New System.Drawing.Size(100, 22)
        Me.cboRound.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 18)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "消費税の端数"
        '
        'cboZeiRound
        '
        Me.cboZeiRound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiRound.Items.AddRange(New Object() {"四捨五入", "切り上げ", "切り捨て"})
        Me.cboZeiRound.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZeiRound.Location = New System.Drawing.Point(125, 82)
        Me.cboZeiRound.Name = "cboZeiRound"
        Me.cboZeiRound.Size = New System.Drawing.Size(100, 22)
        Me.cboZeiRound.TabIndex = 37
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(300, 422)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 33)
        Me.btnOK.TabIndex = 38
        Me.btnOK.Text = "登　録"
        '
        'btnCan
        '
        Me.btnCan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCan.Location = New System.Drawing.Point(410, 422)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(100, 33)
        Me.btnCan.TabIndex = 39
        Me.btnCan.Text = "キャンセル"
        '
        'dlgJisya
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCan
        Me.ClientSize = New System.Drawing.Size(522, 468)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtComent)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtJFAX)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtJTEL)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtJJyusyo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtJPost)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJisyamei)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgJisya"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自社情報"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJisyamei As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJPost As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJJyusyo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJTEL As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJFAX As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtComent As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtGinkou As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSiten As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMiseNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboKouza As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtKozaNo As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtKozaName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtMstrRate As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPaintRate As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtZeiritu As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboKurai As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboRound As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboZeiRound As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCan As System.Windows.Forms.Button
End Class
