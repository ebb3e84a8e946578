Partial Class frmZip
   Inherits System.Windows.Forms.Form

   'FormOverride は、コンポーネント コンテナの一覧をクリーンアップするために Windows フォーム デザイナで必要です。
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

   ' メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
   ' Windows フォーム デザイナを使用して変更できます。  
   ' コード エディタを使って変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
      Me.TabControl1 = New System.Windows.Forms.TabControl
      Me.TabPage1 = New System.Windows.Forms.TabPage
      Me.GroupBox1 = New System.Windows.Forms.GroupBox
      Me.lblP = New System.Windows.Forms.Label
      Me.btnKensaku1 = New System.Windows.Forms.Button
      Me.txtP2 = New System.Windows.Forms.TextBox
      Me.Label1 = New System.Windows.Forms.Label
      Me.txtP1 = New System.Windows.Forms.TextBox
      Me.GroupBox2 = New System.Windows.Forms.GroupBox
      Me.txtKana = New System.Windows.Forms.TextBox
      Me.lblKana = New System.Windows.Forms.Label
      Me.lstKekka2 = New System.Windows.Forms.ListBox
      Me.txtJyusyo = New System.Windows.Forms.TextBox
      Me.lstKekka1 = New System.Windows.Forms.ListBox
      Me.Label2 = New System.Windows.Forms.Label
      Me.TabPage2 = New System.Windows.Forms.TabPage
      Me.lblAdrs = New System.Windows.Forms.Label
      Me.lstIkimei = New System.Windows.Forms.ListBox
      Me.lstChoson = New System.Windows.Forms.ListBox
      Me.lstKenmei = New System.Windows.Forms.ListBox
      Me.GroupBox3 = New System.Windows.Forms.GroupBox
      Me.txtZipNo = New System.Windows.Forms.TextBox
      Me.Label3 = New System.Windows.Forms.Label
      Me.TrB = New System.Windows.Forms.TrackBar
      Me.Button1 = New System.Windows.Forms.Button
      Me.DsZipKen1 = New DsZipKen
      Me.DsZipMain1 = New DsZipMain
      Me.Button2 = New System.Windows.Forms.Button
      Me.chkTDFKen = New System.Windows.Forms.CheckBox
      Me.TabControl1.SuspendLayout()
      Me.TabPage1.SuspendLayout()
      Me.GroupBox1.SuspendLayout()
      Me.GroupBox2.SuspendLayout()
      Me.TabPage2.SuspendLayout()
      Me.GroupBox3.SuspendLayout()
      CType(Me.TrB, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.DsZipKen1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.DsZipMain1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'TabControl1
      '
      Me.TabControl1.Controls.Add(Me.TabPage1)
      Me.TabControl1.Controls.Add(Me.TabPage2)
      Me.TabControl1.Location = New System.Drawing.Point(10, 14)
      Me.TabControl1.Name = "TabControl1"
      Me.TabControl1.SelectedIndex = 0
      Me.TabControl1.Size = New System.Drawing.Size(666, 450)
      Me.TabControl1.TabIndex = 0
      '
      'TabPage1
      '
      Me.TabPage1.Controls.Add(Me.GroupBox1)
      Me.TabPage1.Controls.Add(Me.GroupBox2)
      Me.TabPage1.Location = New System.Drawing.Point(4, 21)
      Me.TabPage1.Name = "TabPage1"
      Me.TabPage1.Size = New System.Drawing.Size(658, 425)
      Me.TabPage1.TabIndex = 0
      Me.TabPage1.Text = "郵便番号→住所"
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.lblP)
      Me.GroupBox1.Controls.Add(Me.btnKensaku1)
      Me.GroupBox1.Controls.Add(Me.txtP2)
      Me.GroupBox1.Controls.Add(Me.Label1)
      Me.GroupBox1.Controls.Add(Me.txtP1)
      Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(360, 48)
      Me.GroupBox1.TabIndex = 5
      Me.GroupBox1.TabStop = False
      Me.GroupBox1.Text = "検索"
      '
      'lblP
      '
      Me.lblP.Location = New System.Drawing.Point(248, 20)
      Me.lblP.Name = "lblP"
      Me.lblP.Size = New System.Drawing.Size(96, 20)
      Me.lblP.TabIndex = 4
      Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'btnKensaku1
      '
      Me.btnKensaku1.Location = New System.Drawing.Point(180, 16)
      Me.btnKensaku1.Name = "btnKensaku1"
      Me.btnKensaku1.Size = New System.Drawing.Size(56, 24)
      Me.btnKensaku1.TabIndex = 3
      Me.btnKensaku1.Text = "検索"
      '
      'txtP2
      '
      Me.txtP2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.txtP2.Location = New System.Drawing.Point(100, 16)
      Me.txtP2.MaxLength = 4
      Me.txtP2.Name = "txtP2"
      Me.txtP2.Size = New System.Drawing.Size(60, 23)
      Me.txtP2.TabIndex = 2
      Me.txtP2.Text = ""
      '
      'Label1
      '
      Me.Label1.Location = New System.Drawing.Point(80, 20)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(16, 16)
      Me.Label1.TabIndex = 1
      Me.Label1.Text = "-"
      Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'txtP1
      '
      Me.txtP1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.txtP1.Location = New System.Drawing.Point(16, 16)
      Me.txtP1.MaxLength = 3
      Me.txtP1.Name = "txtP1"
      Me.txtP1.Size = New System.Drawing.Size(60, 23)
      Me.txtP1.TabIndex = 0
      Me.txtP1.Text = ""
      '
      'GroupBox2
      '
      Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.GroupBox2.Controls.Add(Me.txtKana)
      Me.GroupBox2.Controls.Add(Me.lblKana)
      Me.GroupBox2.Controls.Add(Me.lstKekka2)
      Me.GroupBox2.Controls.Add(Me.txtJyusyo)
      Me.GroupBox2.Controls.Add(Me.lstKekka1)
      Me.GroupBox2.Controls.Add(Me.Label2)
      Me.GroupBox2.Location = New System.Drawing.Point(8, 64)
      Me.GroupBox2.Name = "GroupBox2"
      Me.GroupBox2.Size = New System.Drawing.Size(640, 356)
      Me.GroupBox2.TabIndex = 4
      Me.GroupBox2.TabStop = False
      '
      'txtKana
      '
      Me.txtKana.Location = New System.Drawing.Point(64, 196)
      Me.txtKana.Name = "txtKana"
      Me.txtKana.Size = New System.Drawing.Size(40, 19)
      Me.txtKana.TabIndex = 5
      Me.txtKana.Text = ""
      Me.txtKana.Visible = False
      '
      'lblKana
      '
      Me.lblKana.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.lblKana.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.lblKana.Location = New System.Drawing.Point(88, 16)
      Me.lblKana.Name = "lblKana"
      Me.lblKana.Size = New System.Drawing.Size(536, 20)
      Me.lblKana.TabIndex = 4
      Me.lblKana.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lstKekka2
      '
      Me.lstKekka2.ItemHeight = 12
      Me.lstKekka2.Location = New System.Drawing.Point(248, 196)
      Me.lstKekka2.Name = "lstKekka2"
      Me.lstKekka2.Size = New System.Drawing.Size(76, 52)
      Me.lstKekka2.TabIndex = 3
      Me.lstKekka2.Visible = False
      '
      'txtJyusyo
      '
      Me.txtJyusyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.txtJyusyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.txtJyusyo.Location = New System.Drawing.Point(12, 40)
      Me.txtJyusyo.Name = "txtJyusyo"
      Me.txtJyusyo.Size = New System.Drawing.Size(616, 22)
      Me.txtJyusyo.TabIndex = 2
      Me.txtJyusyo.Text = ""
      '
      'lstKekka1
      '
      Me.lstKekka1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.lstKekka1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.lstKekka1.ItemHeight = 15
      Me.lstKekka1.Location = New System.Drawing.Point(12, 72)
      Me.lstKekka1.Name = "lstKekka1"
      Me.lstKekka1.Size = New System.Drawing.Size(616, 259)
      Me.lstKekka1.TabIndex = 1
      '
      'Label2
      '
      Me.Label2.Location = New System.Drawing.Point(12, 20)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(80, 16)
      Me.Label2.TabIndex = 0
      Me.Label2.Text = "住所　結果"
      '
      'TabPage2
      '
      Me.TabPage2.Controls.Add(Me.lblAdrs)
      Me.TabPage2.Controls.Add(Me.lstIkimei)
      Me.TabPage2.Controls.Add(Me.lstChoson)
      Me.TabPage2.Controls.Add(Me.lstKenmei)
      Me.TabPage2.Controls.Add(Me.GroupBox3)
      Me.TabPage2.Location = New System.Drawing.Point(4, 21)
      Me.TabPage2.Name = "TabPage2"
      Me.TabPage2.Size = New System.Drawing.Size(658, 425)
      Me.TabPage2.TabIndex = 1
      Me.TabPage2.Text = "住所→郵便番号"
      '
      'lblAdrs
      '
      Me.lblAdrs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.lblAdrs.BackColor = System.Drawing.SystemColors.Info
      Me.lblAdrs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.lblAdrs.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.lblAdrs.Location = New System.Drawing.Point(14, 392)
      Me.lblAdrs.Name = "lblAdrs"
      Me.lblAdrs.Size = New System.Drawing.Size(608, 24)
      Me.lblAdrs.TabIndex = 10
      Me.lblAdrs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lstIkimei
      '
      Me.lstIkimei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.lstIkimei.ColumnWidth = 150
      Me.lstIkimei.DisplayMember = "ZIPDATA.町域名漢字"
      Me.lstIkimei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.lstIkimei.HorizontalScrollbar = True
      Me.lstIkimei.ItemHeight = 15
      Me.lstIkimei.Location = New System.Drawing.Point(388, 14)
      Me.lstIkimei.Name = "lstIkimei"
      Me.lstIkimei.Size = New System.Drawing.Size(242, 364)
      Me.lstIkimei.TabIndex = 9
      Me.lstIkimei.ValueMember = "ZIPDATA.町域名漢字"
      '
      'lstChoson
      '
      Me.lstChoson.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.lstChoson.ColumnWidth = 150
      Me.lstChoson.DisplayMember = "ZIPDATA.市区町村名漢字"
      Me.lstChoson.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.lstChoson.HorizontalScrollbar = True
      Me.lstChoson.ItemHeight = 15
      Me.lstChoson.Location = New System.Drawing.Point(212, 14)
      Me.lstChoson.Name = "lstChoson"
      Me.lstChoson.Size = New System.Drawing.Size(166, 364)
      Me.lstChoson.TabIndex = 8
      Me.lstChoson.ValueMember = "ZIPDATA.市区町村名漢字"
      '
      'lstKenmei
      '
      Me.lstKenmei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.lstKenmei.DisplayMember = "県TBL.県名"
      Me.lstKenmei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.lstKenmei.ItemHeight = 15
      Me.lstKenmei.Location = New System.Drawing.Point(22, 74)
      Me.lstKenmei.Name = "lstKenmei"
      Me.lstKenmei.Size = New System.Drawing.Size(168, 304)
      Me.lstKenmei.TabIndex = 7
      Me.lstKenmei.ValueMember = "県TBL.県名"
      '
      'GroupBox3
      '
      Me.GroupBox3.Controls.Add(Me.txtZipNo)
      Me.GroupBox3.Location = New System.Drawing.Point(10, 18)
      Me.GroupBox3.Name = "GroupBox3"
      Me.GroupBox3.Size = New System.Drawing.Size(184, 52)
      Me.GroupBox3.TabIndex = 6
      Me.GroupBox3.TabStop = False
      Me.GroupBox3.Text = "郵便番号"
      '
      'txtZipNo
      '
      Me.txtZipNo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.txtZipNo.Location = New System.Drawing.Point(12, 20)
      Me.txtZipNo.Name = "txtZipNo"
      Me.txtZipNo.Size = New System.Drawing.Size(162, 26)
      Me.txtZipNo.TabIndex = 0
      Me.txtZipNo.Text = ""
      '
      'Label3
      '
      Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.Label3.Location = New System.Drawing.Point(168, 492)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(28, 24)
      Me.Label3.TabIndex = 6
      Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'TrB
      '
      Me.TrB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.TrB.Location = New System.Drawing.Point(76, 474)
      Me.TrB.Maximum = 100
      Me.TrB.Minimum = 50
      Me.TrB.Name = "TrB"
      Me.TrB.Size = New System.Drawing.Size(92, 45)
      Me.TrB.TabIndex = 5
      Me.TrB.TickStyle = System.Windows.Forms.TickStyle.Both
      Me.TrB.Value = 100
      '
      'Button1
      '
      Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.Button1.Location = New System.Drawing.Point(414, 482)
      Me.Button1.Name = "Button1"
      Me.Button1.Size = New System.Drawing.Size(104, 36)
      Me.Button1.TabIndex = 4
      Me.Button1.Text = "O　K"
      '
      'DsZipKen1
      '
      Me.DsZipKen1.DataSetName = "DsZipKen"
      Me.DsZipKen1.Locale = New System.Globalization.CultureInfo("ja-JP")
      '
      'DsZipMain1
      '
      Me.DsZipMain1.DataSetName = "DsZipMain"
      Me.DsZipMain1.Locale = New System.Globalization.CultureInfo("ja-JP")
      '
      'Button2
      '
      Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.Button2.Location = New System.Drawing.Point(572, 480)
      Me.Button2.Name = "Button2"
      Me.Button2.Size = New System.Drawing.Size(104, 36)
      Me.Button2.TabIndex = 7
      Me.Button2.Text = "キャンセル"
      '
      'chkTDFKen
      '
      Me.chkTDFKen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
      Me.chkTDFKen.Location = New System.Drawing.Point(238, 480)
      Me.chkTDFKen.Name = "chkTDFKen"
      Me.chkTDFKen.Size = New System.Drawing.Size(162, 22)
      Me.chkTDFKen.TabIndex = 8
      Me.chkTDFKen.Text = "都道府県名をつける"
      '
      'frmZip
      '
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
      Me.ClientSize = New System.Drawing.Size(700, 542)
      Me.Controls.Add(Me.chkTDFKen)
      Me.Controls.Add(Me.Button2)
      Me.Controls.Add(Me.Label3)
      Me.Controls.Add(Me.TrB)
      Me.Controls.Add(Me.Button1)
      Me.Controls.Add(Me.TabControl1)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
      Me.Name = "frmZip"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
      Me.Text = "frmZip"
      Me.TabControl1.ResumeLayout(False)
      Me.TabPage1.ResumeLayout(False)
      Me.GroupBox1.ResumeLayout(False)
      Me.GroupBox2.ResumeLayout(False)
      Me.TabPage2.ResumeLayout(False)
      Me.GroupBox3.ResumeLayout(False)
      CType(Me.TrB, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.DsZipKen1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.DsZipMain1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)

   End Sub

   Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
   Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
   Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
   Friend WithEvents Label3 As System.Windows.Forms.Label
   Friend WithEvents TrB As System.Windows.Forms.TrackBar
   Friend WithEvents Button1 As System.Windows.Forms.Button
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
   Friend WithEvents lblP As System.Windows.Forms.Label
   Friend WithEvents btnKensaku1 As System.Windows.Forms.Button
   Friend WithEvents txtP2 As System.Windows.Forms.TextBox
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents txtP1 As System.Windows.Forms.TextBox
   Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
   Friend WithEvents txtKana As System.Windows.Forms.TextBox
   Friend WithEvents lblKana As System.Windows.Forms.Label
   Friend WithEvents lstKekka2 As System.Windows.Forms.ListBox
   Friend WithEvents txtJyusyo As System.Windows.Forms.TextBox
   Friend WithEvents lstKekka1 As System.Windows.Forms.ListBox
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents lblAdrs As System.Windows.Forms.Label
   Friend WithEvents lstIkimei As System.Windows.Forms.ListBox
   Friend WithEvents lstChoson As System.Windows.Forms.ListBox
   Friend WithEvents lstKenmei As System.Windows.Forms.ListBox
   Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
   Friend WithEvents txtZipNo As System.Windows.Forms.TextBox
   Friend WithEvents DsZipKen1 As DsZipKen
   Friend WithEvents DsZipMain1 As DsZipMain
   Friend WithEvents Button2 As System.Windows.Forms.Button
   Friend WithEvents chkTDFKen As System.Windows.Forms.CheckBox
End Class
