<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGrp
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DsUriage1 As GarteTo.DsUriage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents crVwGrp As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Button1 As System.Windows.Forms.Button

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DsUriage1 = New GarteTo.DsUriage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.crVwGrp = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DsUriage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsUriage1
        '
        Me.DsUriage1.DataSetName = "DsUriage"
        Me.DsUriage1.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.crVwGrp)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(795, 544)
        Me.Panel1.TabIndex = 0
        '
        'crVwGrp
        '
        Me.crVwGrp.ActiveViewIndex = -1
        Me.crVwGrp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.crVwGrp.DisplayGroupTree = False
        Me.crVwGrp.Location = New System.Drawing.Point(4, 4)
        Me.crVwGrp.Name = "crVwGrp"
        Me.crVwGrp.ReportSource = Nothing
        Me.crVwGrp.ShowCloseButton = False
        Me.crVwGrp.ShowGotoPageButton = False
        Me.crVwGrp.ShowGroupTreeButton = False
        Me.crVwGrp.ShowRefreshButton = False
        Me.crVwGrp.ShowTextSearchButton = False
        Me.crVwGrp.Size = New System.Drawing.Size(787, 536)
        Me.crVwGrp.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(602, 550)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "閉じる"
        '
        'frmGrp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(792, 608)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmGrp"
        Me.Text = "売上グラフ"
        CType(Me.DsUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
