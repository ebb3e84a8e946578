<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPrvw1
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
    Friend WithEvents DsUriage1 As DsUriage
    Friend WithEvents dv1 As System.Data.DataView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboKubun As System.Windows.Forms.ComboBox
    Friend WithEvents cboNen As System.Windows.Forms.ComboBox
    Friend WithEvents cboM As System.Windows.Forms.ComboBox
    Friend WithEvents rptUriage1 As Global.GarteTo.rptUriage1
    Friend WithEvents crPrv As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DsJisya1 As DsJisya

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.cboNen = New System.Windows.Forms.ComboBox
        Me.cboM = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboKubun = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.crPrv = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.DsUriage1 = New Global.GarteTo.DsUriage
        Me.dv1 = New System.Data.DataView
        Me.DsJisya1 = New Global.GarteTo.DsJisya
        Me.rptUriage1 = New Global.GarteTo.rptUriage1
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DsUriage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsJisya1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 575)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(937, 76)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.cboNen)
        Me.GroupBox1.Controls.Add(Me.cboM)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cboKubun)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 48)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "検索"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(175, 16)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 26)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "年度全て"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'cboNen
        '
        Me.cboNen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNen.Location = New System.Drawing.Point(16, 16)
        Me.cboNen.Name = "cboNen"
        Me.cboNen.Size = New System.Drawing.Size(128, 27)
        Me.cboNen.TabIndex = 19
        '
        'cboM
        '
        Me.cboM.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboM.Items.AddRange(New Object() {"ALL", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboM.Location = New System.Drawing.Point(284, 16)
        Me.cboM.Name = "cboM"
        Me.cboM.Size = New System.Drawing.Size(60, 27)
        Me.cboM.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(392, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "区　分"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cboKubun
        '
        Me.cboKubun.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKubun.Location = New System.Drawing.Point(463, 19)
        Me.cboKubun.Name = "cboKubun"
        Me.cboKubun.Size = New System.Drawing.Size(128, 24)
        Me.cboKubun.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(612, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 24)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "検索"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(344, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(148, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "年"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(789, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "閉じる"
        '
        'crPrv
        '
        Me.crPrv.ActiveViewIndex = -1
        Me.crPrv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.crPrv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crPrv.DisplayBackgroundEdge = False
        Me.crPrv.DisplayGroupTree = False
        Me.crPrv.Location = New System.Drawing.Point(0, 2)
        Me.crPrv.Name = "crPrv"
        Me.crPrv.SelectionFormula = ""
        Me.crPrv.ShowGotoPageButton = False
        Me.crPrv.ShowGroupTreeButton = False
        Me.crPrv.ShowRefreshButton = False
        Me.crPrv.ShowTextSearchButton = False
        Me.crPrv.Size = New System.Drawing.Size(937, 567)
        Me.crPrv.TabIndex = 2
        Me.crPrv.ViewTimeSelectionFormula = ""
        '
        'DsUriage1
        '
        Me.DsUriage1.DataSetName = "DsUriage"
        Me.DsUriage1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsUriage1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dv1
        '
        Me.dv1.AllowDelete = False
        Me.dv1.AllowEdit = False
        Me.dv1.AllowNew = False
        Me.dv1.RowStateFilter = CType((System.Data.DataViewRowState.Unchanged Or System.Data.DataViewRowState.ModifiedCurrent), System.Data.DataViewRowState)
        Me.dv1.Table = Me.DsUriage1.tbl_Uriage
        '
        'DsJisya1
        '
        Me.DsJisya1.DataSetName = "DsJisya"
        Me.DsJisya1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsJisya1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmPrvw1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(937, 651)
        Me.ControlBox = False
        Me.Controls.Add(Me.crPrv)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmPrvw1"
        Me.Text = "frmPrvw1"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DsUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsJisya1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
