<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgKDInp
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

    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents opnFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DsKokyaku1 As DranoRix.DsKokyaku
    Friend WithEvents DsSyaryou1 As DranoRix.DsSyaryou
    Friend WithEvents pb2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pb1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnCan As System.Windows.Forms.Button
    Friend WithEvents btnExc As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnSan As System.Windows.Forms.Button
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsCarTyp1 As DranoRix.DsCarTyp
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.pb2 = New System.Windows.Forms.ProgressBar
        Me.pb1 = New System.Windows.Forms.ProgressBar
        Me.btnCan = New System.Windows.Forms.Button
        Me.btnExc = New System.Windows.Forms.Button
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.btnSan = New System.Windows.Forms.Button
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.opnFD = New System.Windows.Forms.OpenFileDialog
        Me.DsKokyaku1 = New DranoRix.DsKokyaku
        Me.DsSyaryou1 = New DranoRix.DsSyaryou
        Me.DsCarTyp1 = New DranoRix.DsCarTyp
        Me.pnlMain.SuspendLayout()
        CType(Me.DsKokyaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSyaryou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCarTyp1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pb2)
        Me.pnlMain.Controls.Add(Me.pb1)
        Me.pnlMain.Controls.Add(Me.btnCan)
        Me.pnlMain.Controls.Add(Me.btnExc)
        Me.pnlMain.Controls.Add(Me.RadioButton2)
        Me.pnlMain.Controls.Add(Me.RadioButton1)
        Me.pnlMain.Controls.Add(Me.btnSan)
        Me.pnlMain.Controls.Add(Me.txt1)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(783, 234)
        Me.pnlMain.TabIndex = 0
        '
        'pb2
        '
        Me.pb2.Location = New System.Drawing.Point(72, 120)
        Me.pb2.Name = "pb2"
        Me.pb2.Size = New System.Drawing.Size(651, 18)
        Me.pb2.TabIndex = 17
        '
        'pb1
        '
        Me.pb1.Location = New System.Drawing.Point(72, 90)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(651, 18)
        Me.pb1.TabIndex = 16
        '
        'btnCan
        '
        Me.btnCan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCan.Location = New System.Drawing.Point(498, 159)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(129, 54)
        Me.btnCan.TabIndex = 15
        Me.btnCan.Text = "キャンセル"
        '
        'btnExc
        '
        Me.btnExc.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExc.Location = New System.Drawing.Point(201, 159)
        Me.btnExc.Name = "btnExc"
        Me.btnExc.Size = New System.Drawing.Size(228, 54)
        Me.btnExc.TabIndex = 14
        Me.btnExc.Text = "変換"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(417, 27)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(177, 21)
        Me.RadioButton2.TabIndex = 13
        Me.RadioButton2.Text = "自動車修理見積書Pro"
        '
        'RadioButton1
        '
        Me.RadioButton1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(225, 27)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(177, 21)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.Text = "自動車修理見積書V1"
        '
        'btnSan
        '
        Me.btnSan.Location = New System.Drawing.Point(690, 51)
        Me.btnSan.Name = "btnSan"
        Me.btnSan.Size = New System.Drawing.Size(60, 24)
        Me.btnSan.TabIndex = 11
        Me.btnSan.Text = "参照"
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt1.Location = New System.Drawing.Point(93, 51)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(591, 22)
        Me.txt1.TabIndex = 10
        Me.txt1.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 21)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "変換元データファイル："
        '
        'DsKokyaku1
        '
        Me.DsKokyaku1.DataSetName = "DsKokyaku"
        Me.DsKokyaku1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsSyaryou1
        '
        Me.DsSyaryou1.DataSetName = "DsSyaryou"
        Me.DsSyaryou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'DsCarTyp1
        '
        Me.DsCarTyp1.DataSetName = "DsCarTyp"
        Me.DsCarTyp1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dlgKDInp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(783, 234)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "dlgKDInp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "データ変換"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.DsKokyaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSyaryou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarTyp1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
