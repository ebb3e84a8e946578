<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMitsumori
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
    Friend WithEvents mnuMitsumori As System.Windows.Forms.MainMenu
    Friend WithEvents mnuMF As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMNameSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMPrintM As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMPrintP As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMClose As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDNo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpSDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboHDai As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblKName As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTouroku As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSyamei As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblKatasiki As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblSyonendo As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtKotinRitu As System.Windows.Forms.TextBox
    Friend WithEvents txtKotinGaku As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtBuhinRitu As System.Windows.Forms.TextBox
    Friend WithEvents txtBuhinGaku As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPaintRitu As System.Windows.Forms.TextBox
    Friend WithEvents txtPaintGaku As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAzukari As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblKSSum As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblBSSum As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblPaintGSum As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblHiyouSum As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblSSum As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblKNebiki As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblNebikiGSum As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblSZeiGaku As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblZKomiSum As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblHZSum As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblAzukari As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblGSum As System.Windows.Forms.Label
    Friend WithEvents lblSZei As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mnuMitsumori = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuMF = New System.Windows.Forms.MenuItem
        Me.mnuMSave = New System.Windows.Forms.MenuItem
        Me.mnuMNameSave = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuMPrint = New System.Windows.Forms.MenuItem
        Me.mnuMPrintM = New System.Windows.Forms.MenuItem
        Me.mnuMPrintP = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuMClose = New System.Windows.Forms.MenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDNo = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpSDay = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboHDai = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDMemo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblKName = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblTouroku = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblSyamei = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblKatasiki = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblSyonendo = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtKotinRitu = New System.Windows.Forms.TextBox
        Me.txtKotinGaku = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtBuhinRitu = New System.Windows.Forms.TextBox
        Me.txtBuhinGaku = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtPaintRitu = New System.Windows.Forms.TextBox
        Me.txtPaintGaku = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAzukari = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblKSSum = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblBSSum = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblPaintGSum = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblHiyouSum = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblSSum = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblKNebiki = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblNebikiGSum = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblSZeiGaku = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblZKomiSum = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblHZSum = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblAzukari = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblGSum = New System.Windows.Forms.Label
        Me.lblSZei = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMitsumori
        '
        Me.mnuMitsumori.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMF})
        '
        'mnuMF
        '
        Me.mnuMF.Index = 0
        Me.mnuMF.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMSave, Me.mnuMNameSave, Me.MenuItem1, Me.mnuMPrint, Me.MenuItem2, Me.mnuMClose})
        Me.mnuMF.Text = "ファイル(&F)"
        '
        'mnuMSave
        '
        Me.mnuMSave.Index = 0
        Me.mnuMSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuMSave.Text = "保存(&S)"
        '
        'mnuMNameSave
        '
        Me.mnuMNameSave.Index = 1
        Me.mnuMNameSave.Text = "名前を付けて保存(&A)"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Text = "-"
        '
        'mnuMPrint
        '
        Me.mnuMPrint.Index = 3
        Me.mnuMPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMPrintM, Me.mnuMPrintP})
        Me.mnuMPrint.Text = "印刷(&P)"
        '
        'mnuMPrintM
        '
        Me.mnuMPrintM.Index = 0
        Me.mnuMPrintM.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.mnuMPrintM.Text = "見積書(&M)"
        '
        'mnuMPrintP
        '
        Me.mnuMPrintP.Index = 1
        Me.mnuMPrintP.Text = "塗装明細書(&T)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "-"
        '
        'mnuMClose
        '
        Me.mnuMClose.Index = 5
        Me.mnuMClose.Text = "閉じる(&C)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDMemo)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cboHDai)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dtpSDay)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblDNo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 178)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "見積"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "見積番号"
        '
        'lblDNo
        '
        Me.lblDNo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDNo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDNo.Location = New System.Drawing.Point(126, 24)
        Me.lblDNo.Name = "lblDNo"
        Me.lblDNo.Size = New System.Drawing.Size(226, 22)
        Me.lblDNo.TabIndex = 1
        Me.lblDNo.Text = ""
        Me.lblDNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "作成日"
        '
        'dtpSDay
        '
        Me.dtpSDay.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpSDay.Location = New System.Drawing.Point(126, 52)
        Me.dtpSDay.Name = "dtpSDay"
        Me.dtpSDay.Size = New System.Drawing.Size(226, 22)
        Me.dtpSDay.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "表題"
        '
        'cboHDai
        '
        Me.cboHDai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHDai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHDai.Location = New System.Drawing.Point(126, 82)
        Me.cboHDai.Name = "cboHDai"
        Me.cboHDai.Size = New System.Drawing.Size(226, 23)
        Me.cboHDai.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "メモ"
        '
        'txtDMemo
        '
        Me.txtDMemo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDMemo.Location = New System.Drawing.Point(126, 112)
        Me.txtDMemo.Multiline = True
        Me.txtDMemo.Name = "txtDMemo"
        Me.txtDMemo.Size = New System.Drawing.Size(226, 54)
        Me.txtDMemo.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblSyonendo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lblKatasiki)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lblSyamei)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblTouroku)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblKName)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(392, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 178)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "お客様・車両"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "お客様"
        '
        'lblKName
        '
        Me.lblKName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKName.Location = New System.Drawing.Point(126, 24)
        Me.lblKName.Name = "lblKName"
        Me.lblKName.Size = New System.Drawing.Size(226, 22)
        Me.lblKName.TabIndex = 9
        Me.lblKName.Text = ""
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "登録番号"
        '
        'lblTouroku
        '
        Me.lblTouroku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTouroku.Location = New System.Drawing.Point(126, 53)
        Me.lblTouroku.Name = "lblTouroku"
        Me.lblTouroku.Size = New System.Drawing.Size(226, 22)
        Me.lblTouroku.TabIndex = 11
        Me.lblTouroku.Text = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "車名"
        '
        'lblSyamei
        '
        Me.lblSyamei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyamei.Location = New System.Drawing.Point(126, 82)
        Me.lblSyamei.Name = "lblSyamei"
        Me.lblSyamei.Size = New System.Drawing.Size(226, 22)
        Me.lblSyamei.TabIndex = 13
        Me.lblSyamei.Text = ""
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "型式"
        '
        'lblKatasiki
        '
        Me.lblKatasiki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKatasiki.Location = New System.Drawing.Point(126, 111)
        Me.lblKatasiki.Name = "lblKatasiki"
        Me.lblKatasiki.Size = New System.Drawing.Size(226, 22)
        Me.lblKatasiki.TabIndex = 15
        Me.lblKatasiki.Text = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "初年度登録"
        '
        'lblSyonendo
        '
        Me.lblSyonendo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyonendo.Location = New System.Drawing.Point(126, 140)
        Me.lblSyonendo.Name = "lblSyonendo"
        Me.lblSyonendo.Size = New System.Drawing.Size(226, 22)
        Me.lblSyonendo.TabIndex = 17
        Me.lblSyonendo.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtAzukari)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.txtPaintGaku)
        Me.GroupBox3.Controls.Add(Me.txtPaintRitu)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.txtBuhinGaku)
        Me.GroupBox3.Controls.Add(Me.txtBuhinRitu)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtKotinGaku)
        Me.GroupBox3.Controls.Add(Me.txtKotinRitu)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 194)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 178)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "値引き・預り金"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(126, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "率（％）"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(242, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 20)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "金額"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 20)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "工賃"
        '
        'txtKotinRitu
        '
        Me.txtKotinRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKotinRitu.Location = New System.Drawing.Point(126, 44)
        Me.txtKotinRitu.Name = "txtKotinRitu"
        Me.txtKotinRitu.Size = New System.Drawing.Size(110, 22)
        Me.txtKotinRitu.TabIndex = 21
        Me.txtKotinRitu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKotinGaku
        '
        Me.txtKotinGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKotinGaku.Location = New System.Drawing.Point(242, 44)
        Me.txtKotinGaku.Name = "txtKotinGaku"
        Me.txtKotinGaku.Size = New System.Drawing.Size(110, 22)
        Me.txtKotinGaku.TabIndex = 22
        Me.txtKotinGaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 20)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "部品"
        '
        'txtBuhinRitu
        '
        Me.txtBuhinRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBuhinRitu.Location = New System.Drawing.Point(126, 74)
        Me.txtBuhinRitu.Name = "txtBuhinRitu"
        Me.txtBuhinRitu.Size = New System.Drawing.Size(110, 22)
        Me.txtBuhinRitu.TabIndex = 24
        Me.txtBuhinRitu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBuhinGaku
        '
        Me.txtBuhinGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBuhinGaku.Location = New System.Drawing.Point(242, 74)
        Me.txtBuhinGaku.Name = "txtBuhinGaku"
        Me.txtBuhinGaku.Size = New System.Drawing.Size(110, 22)
        Me.txtBuhinGaku.TabIndex = 25
        Me.txtBuhinGaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 20)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "塗装"
        '
        'txtPaintRitu
        '
        Me.txtPaintRitu.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPaintRitu.Location = New System.Drawing.Point(126, 104)
        Me.txtPaintRitu.Name = "txtPaintRitu"
        Me.txtPaintRitu.Size = New System.Drawing.Size(110, 22)
        Me.txtPaintRitu.TabIndex = 27
        Me.txtPaintRitu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPaintGaku
        '
        Me.txtPaintGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPaintGaku.Location = New System.Drawing.Point(242, 104)
        Me.txtPaintGaku.Name = "txtPaintGaku"
        Me.txtPaintGaku.Size = New System.Drawing.Size(110, 22)
        Me.txtPaintGaku.TabIndex = 28
        Me.txtPaintGaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 142)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 20)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "預り金"
        '
        'txtAzukari
        '
        Me.txtAzukari.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAzukari.Location = New System.Drawing.Point(242, 140)
        Me.txtAzukari.Name = "txtAzukari"
        Me.txtAzukari.Size = New System.Drawing.Size(110, 22)
        Me.txtAzukari.TabIndex = 30
        Me.txtAzukari.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblSZei)
        Me.GroupBox4.Controls.Add(Me.lblGSum)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.lblAzukari)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.lblHZSum)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.lblZKomiSum)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.lblSZeiGaku)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.lblNebikiGSum)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.lblKNebiki)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.lblSSum)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.lblHiyouSum)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.lblPaintGSum)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.lblBSSum)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.lblKSSum)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(392, 194)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 340)
        Me.GroupBox4.TabIndex = 59
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "合計"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 20)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "工賃"
        '
        'lblKSSum
        '
        Me.lblKSSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKSSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKSSum.Location = New System.Drawing.Point(196, 22)
        Me.lblKSSum.Name = "lblKSSum"
        Me.lblKSSum.Size = New System.Drawing.Size(156, 22)
        Me.lblKSSum.TabIndex = 32
        Me.lblKSSum.Text = ""
        Me.lblKSSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(12, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 20)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "部品"
        '
        'lblBSSum
        '
        Me.lblBSSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBSSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBSSum.Location = New System.Drawing.Point(196, 48)
        Me.lblBSSum.Name = "lblBSSum"
        Me.lblBSSum.Size = New System.Drawing.Size(156, 22)
        Me.lblBSSum.TabIndex = 34
        Me.lblBSSum.Text = ""
        Me.lblBSSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 74)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 20)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "塗装"
        '
        'lblPaintGSum
        '
        Me.lblPaintGSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPaintGSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPaintGSum.Location = New System.Drawing.Point(196, 74)
        Me.lblPaintGSum.Name = "lblPaintGSum"
        Me.lblPaintGSum.Size = New System.Drawing.Size(156, 22)
        Me.lblPaintGSum.TabIndex = 36
        Me.lblPaintGSum.Text = ""
        Me.lblPaintGSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 20)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "費用"
        '
        'lblHiyouSum
        '
        Me.lblHiyouSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHiyouSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiyouSum.Location = New System.Drawing.Point(196, 100)
        Me.lblHiyouSum.Name = "lblHiyouSum"
        Me.lblHiyouSum.Size = New System.Drawing.Size(156, 22)
        Me.lblHiyouSum.TabIndex = 38
        Me.lblHiyouSum.Text = ""
        Me.lblHiyouSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(12, 126)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 20)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "小計"
        '
        'lblSSum
        '
        Me.lblSSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSSum.Location = New System.Drawing.Point(196, 126)
        Me.lblSSum.Name = "lblSSum"
        Me.lblSSum.Size = New System.Drawing.Size(156, 22)
        Me.lblSSum.TabIndex = 40
        Me.lblSSum.Text = ""
        Me.lblSSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 20)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "値引き"
        '
        'lblKNebiki
        '
        Me.lblKNebiki.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKNebiki.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKNebiki.Location = New System.Drawing.Point(196, 152)
        Me.lblKNebiki.Name = "lblKNebiki"
        Me.lblKNebiki.Size = New System.Drawing.Size(156, 22)
        Me.lblKNebiki.TabIndex = 42
        Me.lblKNebiki.Text = ""
        Me.lblKNebiki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(12, 178)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 20)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "値引き後小計"
        '
        'lblNebikiGSum
        '
        Me.lblNebikiGSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNebikiGSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNebikiGSum.Location = New System.Drawing.Point(196, 178)
        Me.lblNebikiGSum.Name = "lblNebikiGSum"
        Me.lblNebikiGSum.Size = New System.Drawing.Size(156, 22)
        Me.lblNebikiGSum.TabIndex = 44
        Me.lblNebikiGSum.Text = ""
        Me.lblNebikiGSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 204)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 20)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "消費税"
        '
        'lblSZeiGaku
        '
        Me.lblSZeiGaku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSZeiGaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSZeiGaku.Location = New System.Drawing.Point(196, 204)
        Me.lblSZeiGaku.Name = "lblSZeiGaku"
        Me.lblSZeiGaku.Size = New System.Drawing.Size(156, 22)
        Me.lblSZeiGaku.TabIndex = 46
        Me.lblSZeiGaku.Text = ""
        Me.lblSZeiGaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 230)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 20)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "税込み合計"
        '
        'lblZKomiSum
        '
        Me.lblZKomiSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblZKomiSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZKomiSum.Location = New System.Drawing.Point(196, 230)
        Me.lblZKomiSum.Name = "lblZKomiSum"
        Me.lblZKomiSum.Size = New System.Drawing.Size(156, 22)
        Me.lblZKomiSum.TabIndex = 48
        Me.lblZKomiSum.Text = ""
        Me.lblZKomiSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(12, 256)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 20)
        Me.Label25.TabIndex = 49
        Me.Label25.Text = "非課税"
        '
        'lblHZSum
        '
        Me.lblHZSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHZSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHZSum.Location = New System.Drawing.Point(196, 256)
        Me.lblHZSum.Name = "lblHZSum"
        Me.lblHZSum.Size = New System.Drawing.Size(156, 22)
        Me.lblHZSum.TabIndex = 50
        Me.lblHZSum.Text = ""
        Me.lblHZSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(12, 282)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 20)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "預り金"
        '
        'lblAzukari
        '
        Me.lblAzukari.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAzukari.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAzukari.Location = New System.Drawing.Point(196, 282)
        Me.lblAzukari.Name = "lblAzukari"
        Me.lblAzukari.Size = New System.Drawing.Size(156, 22)
        Me.lblAzukari.TabIndex = 52
        Me.lblAzukari.Text = ""
        Me.lblAzukari.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 308)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(110, 20)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "総合計"
        '
        'lblGSum
        '
        Me.lblGSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGSum.Location = New System.Drawing.Point(196, 308)
        Me.lblGSum.Name = "lblGSum"
        Me.lblGSum.Size = New System.Drawing.Size(156, 22)
        Me.lblGSum.TabIndex = 54
        Me.lblGSum.Text = ""
        Me.lblGSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSZei
        '
        Me.lblSZei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSZei.Location = New System.Drawing.Point(126, 204)
        Me.lblSZei.Name = "lblSZei"
        Me.lblSZei.Size = New System.Drawing.Size(64, 22)
        Me.lblSZei.TabIndex = 55
        Me.lblSZei.Text = ""
        '
        'frmMitsumori
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(772, 546)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Menu = Me.mnuMitsumori
        Me.Name = "frmMitsumori"
        Me.Text = "見積"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        
    End Sub
End Class
