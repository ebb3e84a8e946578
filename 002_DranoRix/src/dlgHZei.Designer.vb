<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgHZei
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboKoumoku1 = New System.Windows.Forms.ComboBox
        Me.txtKingaku1 = New System.Windows.Forms.TextBox
        Me.cboKoumoku2 = New System.Windows.Forms.ComboBox
        Me.txtKingaku2 = New System.Windows.Forms.TextBox
        Me.cboKoumoku3 = New System.Windows.Forms.ComboBox
        Me.txtKingaku3 = New System.Windows.Forms.TextBox
        Me.cboKoumoku4 = New System.Windows.Forms.ComboBox
        Me.txtKingaku4 = New System.Windows.Forms.TextBox
        Me.cboKoumoku5 = New System.Windows.Forms.ComboBox
        Me.txtKingaku5 = New System.Windows.Forms.TextBox
        Me.cboKoumoku6 = New System.Windows.Forms.ComboBox
        Me.txtKingaku6 = New System.Windows.Forms.TextBox
        Me.cboKoumoku7 = New System.Windows.Forms.ComboBox
        Me.txtKingaku7 = New System.Windows.Forms.TextBox
        Me.cboKoumoku8 = New System.Windows.Forms.ComboBox
        Me.txtKingaku8 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblHZSum = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCan = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "非課税項目"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(290, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "金　額"
        '
        'cboKoumoku1
        '
        Me.cboKoumoku1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku1.Location = New System.Drawing.Point(20, 40)
        Me.cboKoumoku1.MaxLength = 255
        Me.cboKoumoku1.Name = "cboKoumoku1"
        Me.cboKoumoku1.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku1.TabIndex = 2
        '
        'txtKingaku1
        '
        Me.txtKingaku1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku1.Location = New System.Drawing.Point(290, 40)
        Me.txtKingaku1.MaxLength = 9
        Me.txtKingaku1.Name = "txtKingaku1"
        Me.txtKingaku1.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku1.TabIndex = 3
        Me.txtKingaku1.Text = ""
        Me.txtKingaku1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku2
        '
        Me.cboKoumoku2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku2.Location = New System.Drawing.Point(20, 70)
        Me.cboKoumoku2.MaxLength = 255
        Me.cboKoumoku2.Name = "cboKoumoku2"
        Me.cboKoumoku2.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku2.TabIndex = 4
        '
        'txtKingaku2
        '
        Me.txtKingaku2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku2.Location = New System.Drawing.Point(290, 70)
        Me.txtKingaku2.MaxLength = 9
        Me.txtKingaku2.Name = "txtKingaku2"
        Me.txtKingaku2.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku2.TabIndex = 5
        Me.txtKingaku2.Text = ""
        Me.txtKingaku2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku3
        '
        Me.cboKoumoku3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku3.Location = New System.Drawing.Point(20, 100)
        Me.cboKoumoku3.MaxLength = 255
        Me.cboKoumoku3.Name = "cboKoumoku3"
        Me.cboKoumoku3.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku3.TabIndex = 6
        '
        'txtKingaku3
        '
        Me.txtKingaku3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku3.Location = New System.Drawing.Point(290, 100)
        Me.txtKingaku3.MaxLength = 9
        Me.txtKingaku3.Name = "txtKingaku3"
        Me.txtKingaku3.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku3.TabIndex = 7
        Me.txtKingaku3.Text = ""
        Me.txtKingaku3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku4
        '
        Me.cboKoumoku4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku4.Location = New System.Drawing.Point(20, 130)
        Me.cboKoumoku4.MaxLength = 255
        Me.cboKoumoku4.Name = "cboKoumoku4"
        Me.cboKoumoku4.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku4.TabIndex = 8
        '
        'txtKingaku4
        '
        Me.txtKingaku4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku4.Location = New System.Drawing.Point(290, 130)
        Me.txtKingaku4.MaxLength = 9
        Me.txtKingaku4.Name = "txtKingaku4"
        Me.txtKingaku4.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku4.TabIndex = 9
        Me.txtKingaku4.Text = ""
        Me.txtKingaku4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku5
        '
        Me.cboKoumoku5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku5.Location = New System.Drawing.Point(20, 160)
        Me.cboKoumoku5.MaxLength = 255
        Me.cboKoumoku5.Name = "cboKoumoku5"
        Me.cboKoumoku5.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku5.TabIndex = 10
        '
        'txtKingaku5
        '
        Me.txtKingaku5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku5.Location = New System.Drawing.Point(290, 160)
        Me.txtKingaku5.MaxLength = 9
        Me.txtKingaku5.Name = "txtKingaku5"
        Me.txtKingaku5.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku5.TabIndex = 11
        Me.txtKingaku5.Text = ""
        Me.txtKingaku5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku6
        '
        Me.cboKoumoku6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku6.Location = New System.Drawing.Point(20, 190)
        Me.cboKoumoku6.MaxLength = 255
        Me.cboKoumoku6.Name = "cboKoumoku6"
        Me.cboKoumoku6.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku6.TabIndex = 12
        '
        'txtKingaku6
        '
        Me.txtKingaku6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku6.Location = New System.Drawing.Point(290, 190)
        Me.txtKingaku6.MaxLength = 9
        Me.txtKingaku6.Name = "txtKingaku6"
        Me.txtKingaku6.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku6.TabIndex = 13
        Me.txtKingaku6.Text = ""
        Me.txtKingaku6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku7
        '
        Me.cboKoumoku7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku7.Location = New System.Drawing.Point(20, 220)
        Me.cboKoumoku7.MaxLength = 255
        Me.cboKoumoku7.Name = "cboKoumoku7"
        Me.cboKoumoku7.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku7.TabIndex = 14
        '
        'txtKingaku7
        '
        Me.txtKingaku7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku7.Location = New System.Drawing.Point(290, 220)
        Me.txtKingaku7.MaxLength = 9
        Me.txtKingaku7.Name = "txtKingaku7"
        Me.txtKingaku7.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku7.TabIndex = 15
        Me.txtKingaku7.Text = ""
        Me.txtKingaku7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboKoumoku8
        '
        Me.cboKoumoku8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKoumoku8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKoumoku8.Location = New System.Drawing.Point(20, 250)
        Me.cboKoumoku8.MaxLength = 255
        Me.cboKoumoku8.Name = "cboKoumoku8"
        Me.cboKoumoku8.Size = New System.Drawing.Size(260, 22)
        Me.cboKoumoku8.TabIndex = 16
        '
        'txtKingaku8
        '
        Me.txtKingaku8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKingaku8.Location = New System.Drawing.Point(290, 250)
        Me.txtKingaku8.MaxLength = 9
        Me.txtKingaku8.Name = "txtKingaku8"
        Me.txtKingaku8.Size = New System.Drawing.Size(110, 22)
        Me.txtKingaku8.TabIndex = 17
        Me.txtKingaku8.Text = ""
        Me.txtKingaku8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(220, 285)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 18)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "合　計"
        '
        'lblHZSum
        '
        Me.lblHZSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHZSum.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHZSum.Location = New System.Drawing.Point(290, 282)
        Me.lblHZSum.Name = "lblHZSum"
        Me.lblHZSum.Size = New System.Drawing.Size(110, 24)
        Me.lblHZSum.TabIndex = 19
        Me.lblHZSum.Text = "0"
        Me.lblHZSum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(195, 325)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(100, 33)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "決　定"
        '
        'btnCan
        '
        Me.btnCan.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCan.Location = New System.Drawing.Point(305, 325)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(100, 33)
        Me.btnCan.TabIndex = 21
        Me.btnCan.Text = "キャンセル"
        '
        'dlgHZei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 375)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblHZSum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtKingaku8)
        Me.Controls.Add(Me.cboKoumoku8)
        Me.Controls.Add(Me.txtKingaku7)
        Me.Controls.Add(Me.cboKoumoku7)
        Me.Controls.Add(Me.txtKingaku6)
        Me.Controls.Add(Me.cboKoumoku6)
        Me.Controls.Add(Me.txtKingaku5)
        Me.Controls.Add(Me.cboKoumoku5)
        Me.Controls.Add(Me.txtKingaku4)
        Me.Controls.Add(Me.cboKoumoku4)
        Me.Controls.Add(Me.txtKingaku3)
        Me.Controls.Add(Me.cboKoumoku3)
        Me.Controls.Add(Me.txtKingaku2)
        Me.Controls.Add(Me.cboKoumoku2)
        Me.Controls.Add(Me.txtKingaku1)
        Me.Controls.Add(Me.cboKoumoku1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgHZei"
        Me.Text = "非課税項目"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboKoumoku1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku1 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku2 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku3 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku4 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku5 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku5 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku6 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku6 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku7 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku7 As System.Windows.Forms.TextBox
    Friend WithEvents cboKoumoku8 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKingaku8 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblHZSum As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCan As System.Windows.Forms.Button
End Class
