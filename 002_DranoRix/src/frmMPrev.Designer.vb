Option Strict Off
Option Explicit On
Partial Class frmMPrev
	Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuMPExit As System.Windows.Forms.MenuItem
    Friend WithEvents crpMitsumoriVew As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents DsPrintM1 As DranoRix.DsPrintM
    Friend WithEvents DsJJyohou1 As DranoRix.DsJJyohou
    Friend WithEvents DsHKZ1 As DranoRix.DsHKZ
    Friend WithEvents DsPrintP1 As DranoRix.DsPrintP
    Friend WithEvents DsDP1 As DranoRix.DsDP
    Friend WithEvents DsHiyouDP1 As DranoRix.DsHiyouDP
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMPrev))
        Me.crpMitsumoriVew = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuMPExit = New System.Windows.Forms.MenuItem
        Me.DsJJyohou1 = New DranoRix.DsJJyohou
        Me.DsHKZ1 = New DranoRix.DsHKZ
        Me.DsPrintP1 = New DranoRix.DsPrintP
        Me.DsHiyouDP1 = New DranoRix.DsHiyouDP
        Me.DsDP1 = New DranoRix.DsDP
        Me.DsPrintM1 = New DranoRix.DsPrintM
        CType(Me.DsJJyohou1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHKZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrintP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsHiyouDP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPrintM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'crpMitsumoriVew
        '
        Me.crpMitsumoriVew.ActiveViewIndex = -1
        Me.crpMitsumoriVew.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.crpMitsumoriVew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crpMitsumoriVew.DisplayGroupTree = False
        Me.crpMitsumoriVew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crpMitsumoriVew.EnableDrillDown = False
        Me.crpMitsumoriVew.Location = New System.Drawing.Point(0, 0)
        Me.crpMitsumoriVew.Name = "crpMitsumoriVew"
        Me.crpMitsumoriVew.SelectionFormula = ""
        Me.crpMitsumoriVew.ShowCloseButton = False
        Me.crpMitsumoriVew.ShowGotoPageButton = False
        Me.crpMitsumoriVew.ShowGroupTreeButton = False
        Me.crpMitsumoriVew.ShowRefreshButton = False
        Me.crpMitsumoriVew.ShowTextSearchButton = False
        Me.crpMitsumoriVew.Size = New System.Drawing.Size(1028, 467)
        Me.crpMitsumoriVew.TabIndex = 0
        Me.crpMitsumoriVew.ViewTimeSelectionFormula = ""
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMPExit})
        '
        'mnuMPExit
        '
        Me.mnuMPExit.Index = 0
        Me.mnuMPExit.Text = "閉じる"
        '
        'DsJJyohou1
        '
        Me.DsJJyohou1.DataSetName = "DsJJyohou"
        Me.DsJJyohou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsJJyohou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHKZ1
        '
        Me.DsHKZ1.DataSetName = "DsHKZ"
        Me.DsHKZ1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHKZ1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPrintP1
        '
        Me.DsPrintP1.DataSetName = "DsPrintP"
        Me.DsPrintP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPrintP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHiyouDP1
        '
        Me.DsHiyouDP1.DataSetName = "DsHiyouDP"
        Me.DsHiyouDP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHiyouDP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsDP1
        '
        Me.DsDP1.DataSetName = "DsDP"
        Me.DsDP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsDP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPrintM1
        '
        Me.DsPrintM1.DataSetName = "DsPrintM"
        Me.DsPrintM1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPrintM1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmMPrev
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1028, 467)
        Me.Controls.Add(Me.crpMitsumoriVew)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMPrev"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrev"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DsJJyohou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHKZ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrintP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHiyouDP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrintM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
