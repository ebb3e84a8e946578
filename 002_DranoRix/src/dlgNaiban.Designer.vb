<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgNaiban
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DsNaibanPaint1 As DsNaibanPaint
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents btnCan As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DsNaibanPaint1 = New DranoRix.DsNaibanPaint
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbl6 = New System.Windows.Forms.Label
        Me.btn2 = New System.Windows.Forms.Button
        Me.lbl4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lbl9 = New System.Windows.Forms.Label
        Me.btn3 = New System.Windows.Forms.Button
        Me.lbl7 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lbl12 = New System.Windows.Forms.Label
        Me.btn4 = New System.Windows.Forms.Button
        Me.lbl10 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lbl15 = New System.Windows.Forms.Label
        Me.btn5 = New System.Windows.Forms.Button
        Me.lbl13 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lbl18 = New System.Windows.Forms.Label
        Me.btn6 = New System.Windows.Forms.Button
        Me.lbl16 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lbl21 = New System.Windows.Forms.Label
        Me.btn7 = New System.Windows.Forms.Button
        Me.lbl19 = New System.Windows.Forms.Label
        Me.btnCan = New System.Windows.Forms.Button
        Me.GroupBox2.SuspendLayout()
        CType(Me.DsNaibanPaint1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.btn1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(474, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(261, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(3, 12)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(45, 24)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "Button1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DsNaibanPaint1
        '
        Me.DsNaibanPaint1.DataSetName = "DsNaibanPaint"
        Me.DsNaibanPaint1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lbl6)
        Me.GroupBox1.Controls.Add(Me.btn2)
        Me.GroupBox1.Controls.Add(Me.lbl4)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl6.Location = New System.Drawing.Point(474, 15)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(261, 21)
        Me.lbl6.TabIndex = 3
        Me.lbl6.Text = "Label3"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(3, 12)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(45, 24)
        Me.btn2.TabIndex = 1
        Me.btn2.Text = "Button1"
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4.Location = New System.Drawing.Point(51, 15)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(420, 21)
        Me.lbl4.TabIndex = 0
        Me.lbl4.Text = "Label1"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.lbl9)
        Me.GroupBox3.Controls.Add(Me.btn3)
        Me.GroupBox3.Controls.Add(Me.lbl7)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 96)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'lbl9
        '
        Me.lbl9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl9.Location = New System.Drawing.Point(474, 15)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(261, 21)
        Me.lbl9.TabIndex = 3
        Me.lbl9.Text = "Label3"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(3, 12)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(45, 24)
        Me.btn3.TabIndex = 1
        Me.btn3.Text = "Button1"
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl7.Location = New System.Drawing.Point(51, 15)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(420, 21)
        Me.lbl7.TabIndex = 0
        Me.lbl7.Text = "Label1"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.lbl12)
        Me.GroupBox4.Controls.Add(Me.btn4)
        Me.GroupBox4.Controls.Add(Me.lbl10)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 141)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'lbl12
        '
        Me.lbl12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12.Location = New System.Drawing.Point(474, 15)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(261, 21)
        Me.lbl12.TabIndex = 3
        Me.lbl12.Text = "Label3"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(3, 12)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(45, 24)
        Me.btn4.TabIndex = 1
        Me.btn4.Text = "Button1"
        '
        'lbl10
        '
        Me.lbl10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10.Location = New System.Drawing.Point(51, 15)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(420, 21)
        Me.lbl10.TabIndex = 0
        Me.lbl10.Text = "Label1"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.lbl15)
        Me.GroupBox5.Controls.Add(Me.btn5)
        Me.GroupBox5.Controls.Add(Me.lbl13)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 186)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        '
        'lbl15
        '
        Me.lbl15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15.Location = New System.Drawing.Point(474, 15)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(261, 21)
        Me.lbl15.TabIndex = 3
        Me.lbl15.Text = "Label3"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(3, 12)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(45, 24)
        Me.btn5.TabIndex = 1
        Me.btn5.Text = "Button1"
        '
        'lbl13
        '
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.Location = New System.Drawing.Point(51, 15)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(420, 21)
        Me.lbl13.TabIndex = 0
        Me.lbl13.Text = "Label1"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.lbl18)
        Me.GroupBox6.Controls.Add(Me.btn6)
        Me.GroupBox6.Controls.Add(Me.lbl16)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 231)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        '
        'lbl18
        '
        Me.lbl18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18.Location = New System.Drawing.Point(474, 15)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(261, 21)
        Me.lbl18.TabIndex = 3
        Me.lbl18.Text = "Label3"
        Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(3, 12)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(45, 24)
        Me.btn6.TabIndex = 1
        Me.btn6.Text = "Button1"
        '
        'lbl16
        '
        Me.lbl16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16.Location = New System.Drawing.Point(51, 15)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(420, 21)
        Me.lbl16.TabIndex = 0
        Me.lbl16.Text = "Label1"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.lbl21)
        Me.GroupBox7.Controls.Add(Me.btn7)
        Me.GroupBox7.Controls.Add(Me.lbl19)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 276)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(744, 42)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        '
        'lbl21
        '
        Me.lbl21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21.Location = New System.Drawing.Point(474, 15)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(261, 21)
        Me.lbl21.TabIndex = 3
        Me.lbl21.Text = "Label3"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(3, 12)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(45, 24)
        Me.btn7.TabIndex = 1
        Me.btn7.Text = "Button1"
        '
        'lbl19
        '
        Me.lbl19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19.Location = New System.Drawing.Point(51, 15)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(420, 21)
        Me.lbl19.TabIndex = 0
        Me.lbl19.Text = "Label1"
        Me.lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCan
        '
        Me.btnCan.Location = New System.Drawing.Point(570, 327)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(111, 33)
        Me.btnCan.TabIndex = 8
        Me.btnCan.Text = "キャンセル"
        '
        'dlgNaiban
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(759, 372)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgNaiban"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "内板骨格指数"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DsNaibanPaint1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
