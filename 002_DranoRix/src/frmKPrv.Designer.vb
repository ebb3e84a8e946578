<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKPrv
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.crKJVew = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.BsKokyaku = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsKokyakuDB1 = New DranoRix.DsKokyakuDB1
        Me.rptKokyakuJ1 = New DranoRix.rptKokyakuJ
        CType(Me.BsKokyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsKokyakuDB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'crKJVew
        '
        Me.crKJVew.ActiveViewIndex = -1
        Me.crKJVew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.crKJVew.DisplayGroupTree = False
        Me.crKJVew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crKJVew.Location = New System.Drawing.Point(0, 0)
        Me.crKJVew.Name = "crKJVew"
        Me.crKJVew.SelectionFormula = ""
        Me.crKJVew.ShowCloseButton = False
        Me.crKJVew.ShowGotoPageButton = False
        Me.crKJVew.ShowGroupTreeButton = False
        Me.crKJVew.ShowTextSearchButton = False
        Me.crKJVew.Size = New System.Drawing.Size(870, 737)
        Me.crKJVew.TabIndex = 0
        Me.crKJVew.ViewTimeSelectionFormula = ""
        '
        'BsKokyaku
        '
        Me.BsKokyaku.DataSource = Me.DsKokyakuDB1
        Me.BsKokyaku.Position = 0
        '
        'DsKokyakuDB1
        '
        Me.DsKokyakuDB1.DataSetName = "DsKokyakuDB1"
        Me.DsKokyakuDB1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmKPrv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 737)
        Me.Controls.Add(Me.crKJVew)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmKPrv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧客情報一覧印刷"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BsKokyaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKokyakuDB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents crKJVew As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents BsKokyaku As System.Windows.Forms.BindingSource
    Friend WithEvents DsKokyakuDB1 As DranoRix.DsKokyakuDB1
    Friend WithEvents rptKokyakuJ1 As DranoRix.rptKokyakuJ
End Class
