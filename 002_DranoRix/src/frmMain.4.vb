Option Strict Off
Option Explicit On 

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'DsPParts1
        '
        DsPParts1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPParts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPKubun1
        '
        DsPKubun1.DataSetName = "DsPKubun"
        DsPKubun1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPKubun1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPPanelKubun1
        '
        DsPPanelKubun1.DataSetName = "DsPPanelKubun"
        DsPPanelKubun1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPPanelKubun1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPPanelHani1
        '
        DsPPanelHani1.DataSetName = "DsPPanelHani"
        DsPPanelHani1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPPanelHani1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSyasyu1
        '
        DsSyasyu1.DataSetName = "DsSyasyu"
        DsSyasyu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsSyasyu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsToryo1
        '
        DsToryo1.DataSetName = "DsToryo"
        DsToryo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsToryo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPaintKiso1
        '
        DsPaintKiso1.DataSetName = "dsPaintKiso"
        DsPaintKiso1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPaintKiso1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPaint1
        '
        DsPaint1.DataSetName = "DsPaint"
        DsPaint1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPaint1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsP_PaintKihonSisu1
        '
        DsP_PaintKihonSisu1.DataSetName = "DsP_PaintKihonSisu"
        DsP_PaintKihonSisu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsP_PaintKihonSisu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPZairyo1
        '
        DsPZairyo1.DataSetName = "DsPZairyo"
        DsPZairyo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPZairyo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTeiInpei1
        '
        DsTeiInpei1.DataSetName = "DsTeiInpei"
        DsTeiInpei1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsTeiInpei1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds2Tone1
        '
        Ds2Tone1.DataSetName = "Ds2Tone"
        Ds2Tone1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Ds2Tone1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Da2Sorid1
        '
        Da2Sorid1.DataSetName = "Da2Sorid"
        Da2Sorid1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Da2Sorid1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBankinsisu1
        '
        DsBankinsisu1.DataSetName = "DsBankinsisu"
        DsBankinsisu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBankinsisu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsDst2Tone1
        '
        DsDst2Tone1.DataSetName = "DsDst2Tone"
        DsDst2Tone1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsDst2Tone1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsDoorSassyu1
        '
        DsDoorSassyu1.DataSetName = "DsDoorSassyu"
        DsDoorSassyu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsDoorSassyu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBodyStripe1
        '
        DsBodyStripe1.DataSetName = "DsBodyStripe"
        DsBodyStripe1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBodyStripe1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSheeling1
        '
        DsSheeling1.DataSetName = "DsSheeling"
        DsSheeling1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsSheeling1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsWax1
        '
        DsWax1.DataSetName = "DsWax"
        DsWax1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsWax1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBooth1
        '
        DsBooth1.DataSetName = "DsBooth"
        DsBooth1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBooth1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsNaibanPaint1
        '
        DsNaibanPaint1.DataSetName = "DsNaibanPaint"
        DsNaibanPaint1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsNaibanPaint1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBampaBetu1
        '
        DsBampaBetu1.DataSetName = "DsBampaBetu"
        DsBampaBetu1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBampaBetu1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBampaJyouken1
        '
        DsBampaJyouken1.DataSetName = "DsBampaJyouken"
        DsBampaJyouken1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBampaJyouken1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBampaTantai1
        '
        DsBampaTantai1.DataSetName = "DsBampaTantai"
        DsBampaTantai1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBampaTantai1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBampaMain1
        '
        DsBampaMain1.DataSetName = "DsBampaMain"
        DsBampaMain1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBampaMain1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBampaFile1
        '
        DsBampaFile1.DataSetName = "DsBampaFile"
        DsBampaFile1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsBampaFile1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPaintKisoFile1
        '
        DsPaintKisoFile1.DataSetName = "DsPaintKisoFile"
        DsPaintKisoFile1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPaintKisoFile1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsFileName1
        '
        DsFileName1.DataSetName = "DsFileName"
        DsFileName1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsFileName1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPrintP1
        '
        DsPrintP1.DataSetName = "DsPrintP"
        DsPrintP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPrintP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPrintSetting1
        '
        DsPrintSetting1.DataSetName = "DsPrintSetting"
        DsPrintSetting1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPrintSetting1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHiyou1
        '
        DsHiyou1.DataSetName = "DsHiyou"
        DsHiyou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsHiyou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHiyouDP1
        '
        DsHiyouDP1.DataSetName = "DsHiyouDP"
        DsHiyouDP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsHiyouDP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZairyoWarimasi1
        '
        DsZairyoWarimasi1.DataSetName = "DsZairyoWarimasi"
        DsZairyoWarimasi1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsZairyoWarimasi1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZipMain1
        '
        DsZipMain1.DataSetName = "DsZipMain"
        DsZipMain1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsZipMain1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZipKen1
        '
        DsZipKen1.DataSetName = "DsZipKen"
        DsZipKen1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsZipKen1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsZipVer1
        '
        DsZipVer1.DataSetName = "DsZipVer"
        DsZipVer1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsZipVer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPrintM1
        '
        DsPrintM1.DataSetName = "DsPrintM"
        DsPrintM1.Locale = New System.Globalization.CultureInfo("ja-JP")
        DsPrintM1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1048, 219)
        Me.Controls.Add(stbM)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = mainMnu
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自動車修理見積書V2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.sbr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFile_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dskeisyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMaker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNengo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPSyurui1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKokino1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKokyaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTouroku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHZei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsJJyohou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHikazei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSyaryou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarTyp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCarSyurui1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSgy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBankin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsKJ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNebiki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHKZ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPParts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPKubun1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPPanelKubun1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPPanelHani1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSyasyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsToryo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaintKiso1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsP_PaintKihonSisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPZairyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTeiInpei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds2Tone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Da2Sorid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBankinsisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDst2Tone1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDoorSassyu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBodyStripe1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSheeling1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsWax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBooth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNaibanPaint1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaBetu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaJyouken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaTantai1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaMain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBampaFile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPaintKisoFile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFileName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrintP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrintSetting1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHiyou1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsHiyouDP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZairyoWarimasi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZipMain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZipKen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsZipVer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPrintM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
	
End Class
