<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrvw As System.Windows.Forms.Button
    Friend WithEvents btnGrp As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents oleCnUriage As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents oleDaUriage As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents oleDaJisya As System.Data.OleDb.OleDbDataAdapter

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnPrvw = New System.Windows.Forms.Button
        Me.btnGrp = New System.Windows.Forms.Button
        Me.btnEnd = New System.Windows.Forms.Button
        Me.oleCnUriage = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.oleDaUriage = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.oleDaJisya = New System.Data.OleDb.OleDbDataAdapter
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMain.Controls.Add(Me.btnEnd)
        Me.pnlMain.Controls.Add(Me.btnGrp)
        Me.pnlMain.Controls.Add(Me.btnPrvw)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Location = New System.Drawing.Point(246, 134)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(300, 300)
        Me.pnlMain.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "売上管理"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnPrvw
        '
        Me.btnPrvw.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrvw.Location = New System.Drawing.Point(60, 80)
        Me.btnPrvw.Name = "btnPrvw"
        Me.btnPrvw.Size = New System.Drawing.Size(176, 40)
        Me.btnPrvw.TabIndex = 1
        Me.btnPrvw.Text = "売上一覧表"
        '
        'btnGrp
        '
        Me.btnGrp.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGrp.Location = New System.Drawing.Point(60, 140)
        Me.btnGrp.Name = "btnGrp"
        Me.btnGrp.Size = New System.Drawing.Size(176, 40)
        Me.btnGrp.TabIndex = 2
        Me.btnGrp.Text = "売上グラフ"
        '
        'btnEnd
        '
        Me.btnEnd.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(60, 220)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(176, 40)
        Me.btnEnd.TabIndex = 3
        Me.btnEnd.Text = "終了"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT SalesNo, Sno, Kno, UriageY, UriageM, UriageD, carName, carNum, carType, c"& _ 
                "laimed, classified, demandDay, deposit, discount, discountAfter, inDay, inTaxSum"& _ 
                ", materialsCost, [Memo], Name, outDay, paintTotal, paintWages, partsRates, recei"& _ 
                "veDay, receiveMoney, registrationNum, subTotal, tax, [Sum], taxFree, wages, Hiyo"& _ 
                "u FROM tbl_Uriage ORDER BY UriageY, UriageM, UriageD"
        Me.OleDbSelectCommand1.Connection = Me.oleCnUriage
        '
        'oleDaUriage
        '
        Me.oleDaUriage.SelectCommand = Me.OleDbSelectCommand1
        Me.oleDaUriage.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tbl_Uriage", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SalesNo", "SalesNo"), New System.Data.Common.DataColumnMapping("Sno", "Sno"), New System.Data.Common.DataColumnMapping("Kno", "Kno"), New System.Data.Common.DataColumnMapping("UriageY", "UriageY"), New System.Data.Common.DataColumnMapping("UriageM", "UriageM"), New System.Data.Common.DataColumnMapping("UriageD", "UriageD"), New System.Data.Common.DataColumnMapping("carName", "carName"), New System.Data.Common.DataColumnMapping("carNum", "carNum"), New System.Data.Common.DataColumnMapping("carType", "carType"), New System.Data.Common.DataColumnMapping("claimed", "claimed"), New System.Data.Common.DataColumnMapping("classified", "classified"), New System.Data.Common.DataColumnMapping("demandDay", "demandDay"), New System.Data.Common.DataColumnMapping("deposit", "deposit"), New System.Data.Common.DataColumnMapping("discount", "discount"), New System.Data.Common.DataColumnMapping("discountAfter", "discountAfter"), New System.Data.Common.DataColumnMapping("inDay", "inDay"), New System.Data.Common.DataColumnMapping("inTaxSum", "inTaxSum"), New System.Data.Common.DataColumnMapping("materialsCost", "materialsCost"), New System.Data.Common.DataColumnMapping("Memo", "Memo"), New System.Data.Common.DataColumnMapping("Name", "Name"), New System.Data.Common.DataColumnMapping("outDay", "outDay"), New System.Data.Common.DataColumnMapping("paintTotal", "paintTotal"), New System.Data.Common.DataColumnMapping("paintWages", "paintWages"), New System.Data.Common.DataColumnMapping("partsRates", "partsRates"), New System.Data.Common.DataColumnMapping("receiveDay", "receiveDay"), New System.Data.Common.DataColumnMapping("receiveMoney", "receiveMoney"), New System.Data.Common.DataColumnMapping("registrationNum", "registrationNum"), New System.Data.Common.DataColumnMapping("subTotal", "subTotal"), New System.Data.Common.DataColumnMapping("tax", "tax"), New System.Data.Common.DataColumnMapping("Sum", "Sum"), New System.Data.Common.DataColumnMapping("taxFree", "taxFree"), New System.Data.Common.DataColumnMapping("wages", "wages"), New System.Data.Common.DataColumnMapping("Hiyou", "Hiyou")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ID, JNo, Coment, Jisyamei, JJyusyo, JTEL, JFAX, Ginkou, Siten, MiseNo, Ko"& _ 
                "uza, KozaNo, KozaName, MstrRate, Zeiritu, KozaPrint, math_kurai, math_round, sZe"& _ 
                "i_round, PaintRate, JPost FROM Jisya_Jyouhou"
        Me.OleDbSelectCommand2.Connection = Me.oleCnUriage
        '
        'oleDaJisya
        '
        Me.oleDaJisya.SelectCommand = Me.OleDbSelectCommand2
        Me.oleDaJisya.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Jisya_Jyouhou", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("JNo", "JNo"), New System.Data.Common.DataColumnMapping("Coment", "Coment"), New System.Data.Common.DataColumnMapping("Jisyamei", "Jisyamei"), New System.Data.Common.DataColumnMapping("JJyusyo", "JJyusyo"), New System.Data.Common.DataColumnMapping("JTEL", "JTEL"), New System.Data.Common.DataColumnMapping("JFAX", "JFAX"), New System.Data.Common.DataColumnMapping("Ginkou", "Ginkou"), New System.Data.Common.DataColumnMapping("Siten", "Siten"), New System.Data.Common.DataColumnMapping("MiseNo", "MiseNo"), New System.Data.Common.DataColumnMapping("Kouza", "Kouza"), New System.Data.Common.DataColumnMapping("KozaNo", "KozaNo"), New System.Data.Common.DataColumnMapping("KozaName", "KozaName"), New System.Data.Common.DataColumnMapping("MstrRate", "MstrRate"), New System.Data.Common.DataColumnMapping("Zeiritu", "Zeiritu"), New System.Data.Common.DataColumnMapping("KozaPrint", "KozaPrint"), New System.Data.Common.DataColumnMapping("math_kurai", "math_kurai"), New System.Data.Common.DataColumnMapping("math_round", "math_round"), New System.Data.Common.DataColumnMapping("sZei_round", "sZei_round"), New System.Data.Common.DataColumnMapping("PaintRate", "PaintRate"), New System.Data.Common.DataColumnMapping("JPost", "JPost")})})
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.pnlMain)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.Text = "売上管理"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
