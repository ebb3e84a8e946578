Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'OleDbUpdateCommand18
        '
        Me.OleDbUpdateCommand18.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PrintSetNo", System.Data.OleDb.OleDbType.[Integer], 0, "PrintSetNo"), New System.Data.OleDb.OleDbParameter("SelectFont", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectFont"), New System.Data.OleDb.OleDbParameter("SelectMGyou", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectMGyou"), New System.Data.OleDb.OleDbParameter("SelectMHikae", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectMHikae"), New System.Data.OleDb.OleDbParameter("SelectPaintHikae", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectPaintHikae"), New System.Data.OleDb.OleDbParameter("SelectPaintPrint", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectPaintPrint"), New System.Data.OleDb.OleDbParameter("SelectSisu", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectSisu"), New System.Data.OleDb.OleDbParameter("SelectBank", System.Data.OleDb.OleDbType.[Boolean], 2, "SelectBank"), New System.Data.OleDb.OleDbParameter("Original_PrintSetNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrintSetNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectBank", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectBank", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectFont", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectFont", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectMGyou", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectMGyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectMHikae", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectMHikae", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectPaintHikae", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectPaintHikae", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectPaintPrint", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectPaintPrint", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_SelectSisu", System.Data.OleDb.OleDbType.[Boolean], 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SelectSisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'HlpPV
        '
        Me.HlpPV.HelpNamespace = "C:\Documents and Settings\user\My Documents\自動車修理見積書\DranoRix\DranoRix\bin\FilDN\" & _
            "自動車修理見積書V2.chm"
        '
        'oleDaHiyou
        '
        Me.oleDaHiyou.DeleteCommand = Me.OleDbDeleteCommand50
        Me.oleDaHiyou.InsertCommand = Me.OleDbInsertCommand50
        Me.oleDaHiyou.SelectCommand = Me.OleDbSelectCommand53
        Me.oleDaHiyou.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblHiyou", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Knum", "Knum"), New System.Data.Common.DataColumnMapping("Num", "Num"), New System.Data.Common.DataColumnMapping("部品名", "部品名"), New System.Data.Common.DataColumnMapping("分類", "分類")})})
        Me.oleDaHiyou.UpdateCommand = Me.OleDbUpdateCommand50
        '
        'OleDbDeleteCommand50
        '
        Me.OleDbDeleteCommand50.CommandText = "DELETE FROM tblHiyou WHERE (Num = ?) AND (Knum = ? OR ? IS NULL AND Knum IS NULL)" & _
            " AND (分類 = ? OR ? IS NULL AND 分類 IS NULL) AND (部品名 = ? OR ? IS NULL AND 部品名 I" & _
            "S NULL)"
        Me.OleDbDeleteCommand50.Connection = Me.oleMBasicCon
        Me.OleDbDeleteCommand50.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_Num", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Num", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Knum", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Knum", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Knum1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Knum", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_分類", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分類", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_分類1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分類", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_部品名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部品名", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_部品名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部品名", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand50
        '
        Me.OleDbInsertCommand50.CommandText = "INSERT INTO tblHiyou(Knum, Num, 部品名, 分類) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand50.Connection = Me.oleMBasicCon
        Me.OleDbInsertCommand50.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Knum", System.Data.OleDb.OleDbType.VarWChar, 255, "Knum"), New System.Data.OleDb.OleDbParameter("Num", System.Data.OleDb.OleDbType.[Double], 0, "Num"), New System.Data.OleDb.OleDbParameter("部品名", System.Data.OleDb.OleDbType.VarWChar, 255, "部品名"), New System.Data.OleDb.OleDbParameter("分類", System.Data.OleDb.OleDbType.VarWChar, 255, "分類")})
        '
        'OleDbSelectCommand53
        '
        Me.OleDbSelectCommand53.CommandText = "SELECT Knum, Num, 部品名, 分類 FROM tblHiyou"
        Me.OleDbSelectCommand53.Connection = Me.oleMBasicCon
        '
        'OleDbUpdateCommand50
        '
        Me.OleDbUpdateCommand50.CommandText = "UPDATE tblHiyou SET Knum = ?, Num = ?, 部品名 = ?, 分類 = ? WHERE (Num = ?) AND (K" & _
            "num = ? OR ? IS NULL AND Knum IS NULL) AND (分類 = ? OR ? IS NULL AND 分類 IS NULL) AND" & _
            " (部品名 = ? OR ? IS NULL AND 部品名 IS NULL)"
        Me.OleDbUpdateCommand50.Connection = Me.oleMBasicCon
        Me.OleDbUpdateCommand50.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Knum", System.Data.OleDb.OleDbType.VarWChar, 255, "Knum"), New System.Data.OleDb.OleDbParameter("Num", System.Data.OleDb.OleDbType.[Double], 0, "Num"), New System.Data.OleDb.OleDbParameter("部品名", System.Data.OleDb.OleDbType.VarWChar, 255, "部品名"), New System.Data.OleDb.OleDbParameter("分類", System.Data.OleDb.OleDbType.VarWChar, 255, "分類"), New System.Data.OleDb.OleDbParameter("Original_Num", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Num", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Knum", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Knum", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Knum1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Knum", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_分類", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分類", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_分類1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "分類", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_部品名", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部品名", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_部品名1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "部品名", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaHiyouDP
        '
        Me.oleDaHiyouDP.DeleteCommand = Me.OleDbDeleteCommand51
        Me.oleDaHiyouDP.InsertCommand = Me.OleDbInsertCommand51
        Me.oleDaHiyouDP.SelectCommand = Me.OleDbSelectCommand54
        Me.oleDaHiyouDP.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tbl_Hiyou", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("HiNo", "HiNo"), New System.Data.Common.DataColumnMapping("HiDPNo", "HiDPNo"), New System.Data.Common.DataColumnMapping("HiyoKingaku", "HiyoKingaku"), New System.Data.Common.DataColumnMapping("HiyoKomoku", "HiyoKomoku")})})
        Me.oleDaHiyouDP.UpdateCommand = Me.OleDbUpdateCommand51
        '
        'OleDbDeleteCommand51
        '
        Me.OleDbDeleteCommand51.CommandText = resources.GetString("OleDbDeleteCommand51.CommandText")
        Me.OleDbDeleteCommand51.Connection = Me.oleCnMFile
        Me.OleDbDeleteCommand51.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_HiNo", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiDPNo", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiDPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiDPNo1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiDPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKingaku", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKingaku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKingaku1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKingaku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKomoku", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKomoku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKomoku1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKomoku", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand51
        '
        Me.OleDbInsertCommand51.CommandText = "INSERT INTO tbl_Hiyou(HiNo, HiDPNo, HiyoKingaku, HiyoKomoku) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand51.Connection = Me.oleCnMFile
        Me.OleDbInsertCommand51.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("HiNo", System.Data.OleDb.OleDbType.VarWChar, 10, "HiNo"), New System.Data.OleDb.OleDbParameter("HiDPNo", System.Data.OleDb.OleDbType.VarWChar, 10, "HiDPNo"), New System.Data.OleDb.OleDbParameter("HiyoKingaku", System.Data.OleDb.OleDbType.[Integer], 0, "HiyoKingaku"), New System.Data.OleDb.OleDbParameter("HiyoKomoku", System.Data.OleDb.OleDbType.VarWChar, 50, "HiyoKomoku")})
        '
        'OleDbSelectCommand54
        '
        Me.OleDbSelectCommand54.CommandText = "SELECT HiNo, HiDPNo, HiyoKingaku, HiyoKomoku FROM tbl_Hiyou"
        Me.OleDbSelectCommand54.Connection = Me.oleCnMFile
        '
        'OleDbUpdateCommand51
        '
        Me.OleDbUpdateCommand51.CommandText = resources.GetString("OleDbUpdateCommand51.CommandText")
        Me.OleDbUpdateCommand51.Connection = Me.oleCnMFile
        Me.OleDbUpdateCommand51.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("HiNo", System.Data.OleDb.OleDbType.VarWChar, 10, "HiNo"), New System.Data.OleDb.OleDbParameter("HiDPNo", System.Data.OleDb.OleDbType.VarWChar, 10, "HiDPNo"), New System.Data.OleDb.OleDbParameter("HiyoKingaku", System.Data.OleDb.OleDbType.[Integer], 0, "HiyoKingaku"), New System.Data.OleDb.OleDbParameter("HiyoKomoku", System.Data.OleDb.OleDbType.VarWChar, 50, "HiyoKomoku"), New System.Data.OleDb.OleDbParameter("Original_HiNo", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiDPNo", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiDPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiDPNo1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiDPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKingaku", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKingaku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKingaku1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKingaku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKomoku", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKomoku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_HiyoKomoku1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HiyoKomoku", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaPrintM2
        '
        Me.oleDaPrintM2.SelectCommand = Me.OleDbSelectCommand55
        Me.oleDaPrintM2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "DP", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Dno", "Dno"), New System.Data.Common.DataColumnMapping("Azukari", "Azukari"), New System.Data.Common.DataColumnMapping("Bssum", "Bssum"), New System.Data.Common.DataColumnMapping("DMemo", "DMemo"), New System.Data.Common.DataColumnMapping("Gsum", "Gsum"), New System.Data.Common.DataColumnMapping("Hdai", "Hdai"), New System.Data.Common.DataColumnMapping("HZSum", "HZSum"), New System.Data.Common.DataColumnMapping("Knebiki", "Knebiki"), New System.Data.Common.DataColumnMapping("Knebikiritu", "Knebikiritu"), New System.Data.Common.DataColumnMapping("Kssum", "Kssum"), New System.Data.Common.DataColumnMapping("NebikiGSum", "NebikiGSum"), New System.Data.Common.DataColumnMapping("PaintBump", "PaintBump"), New System.Data.Common.DataColumnMapping("PaintSum", "PaintSum"), New System.Data.Common.DataColumnMapping("PaintZairyo", "PaintZairyo"), New System.Data.Common.DataColumnMapping("PRate", "PRate"), New System.Data.Common.DataColumnMapping("Rrate", "Rrate"), New System.Data.Common.DataColumnMapping("Sday", "Sday"), New System.Data.Common.DataColumnMapping("Ssum", "Ssum"), New System.Data.Common.DataColumnMapping("Sum", "Sum"), New System.Data.Common.DataColumnMapping("Szei", "Szei"), New System.Data.Common.DataColumnMapping("ZKomiSum", "ZKomiSum"), New System.Data.Common.DataColumnMapping("KDPNo", "KDPNo"), New System.Data.Common.DataColumnMapping("KJNo", "KJNo"), New System.Data.Common.DataColumnMapping("Eg", "Eg"), New System.Data.Common.DataColumnMapping("IroNo", "IroNo"), New System.Data.Common.DataColumnMapping("IroSyurui", "IroSyurui"), New System.Data.Common.DataColumnMapping("Jyusyo1", "Jyusyo1"), New System.Data.Common.DataColumnMapping("Jyusyo2", "Jyusyo2"), New System.Data.Common.DataColumnMapping("KaisyaJ1", "KaisyaJ1"), New System.Data.Common.DataColumnMapping("KaisyaJ2", "KaisyaJ2"), New System.Data.Common.DataColumnMapping("KaisyaN", "KaisyaN"), New System.Data.Common.DataColumnMapping("KaisyaPost", "KaisyaPost"), New System.Data.Common.DataColumnMapping("Katasiki", "Katasiki"), New System.Data.Common.DataColumnMapping("KataSitei", "KataSitei"), New System.Data.Common.DataColumnMapping("KKubun", "KKubun"), New System.Data.Common.DataColumnMapping("Koukinou", "Koukinou"), New System.Data.Common.DataColumnMapping("KS", "KS"), New System.Data.Common.DataColumnMapping("Meka", "Meka"), New System.Data.Common.DataColumnMapping("Namae", "Namae"), New System.Data.Common.DataColumnMapping("NyuDay", "NyuDay"), New System.Data.Common.DataColumnMapping("Post", "Post"), New System.Data.Common.DataColumnMapping("Ruibetu", "Ruibetu"), New System.Data.Common.DataColumnMapping("SNo", "SNo"), New System.Data.Common.DataColumnMapping("Soukou", "Soukou"), New System.Data.Common.DataColumnMapping("Syajyu", "Syajyu"), New System.Data.Common.DataColumnMapping("Syamei", "Syamei"), New System.Data.Common.DataColumnMapping("SyataiNo", "SyataiNo"), New System.Data.Common.DataColumnMapping("Syonendo", "Syonendo"), New System.Data.Common.DataColumnMapping("Touroku", "Touroku"), New System.Data.Common.DataColumnMapping("Yuko", "Yuko"), New System.Data.Common.DataColumnMapping("BDPNo", "BDPNo"), New System.Data.Common.DataColumnMapping("Bno", "Bno"), New System.Data.Common.DataColumnMapping("BBNo", "BBNo"), New System.Data.Common.DataColumnMapping("Bbui", "Bbui"), New System.Data.Common.DataColumnMapping("Bkosu", "Bkosu"), New System.Data.Common.DataColumnMapping("Bktin", "Bktin"), New System.Data.Common.DataColumnMapping("BSBui", "BSBui"), New System.Data.Common.DataColumnMapping("BSG", "BSG"), New System.Data.Common.DataColumnMapping("BSisu", "BSisu"), New System.Data.Common.DataColumnMapping("Btnka", "Btnka"), New System.Data.Common.DataColumnMapping("Buhin", "Buhin"), New System.Data.Common.DataColumnMapping("BuhinBG", "BuhinBG"), New System.Data.Common.DataColumnMapping("SzeiGaku", "SzeiGaku"), New System.Data.Common.DataColumnMapping("BSort", "BSort"), New System.Data.Common.DataColumnMapping("PSort", "PSort"), New System.Data.Common.DataColumnMapping("BBNo_A", "BBNo_A"), New System.Data.Common.DataColumnMapping("BBNo_B", "BBNo_B")})})
        '
        'OleDbSelectCommand55
        '
        Me.OleDbSelectCommand55.CommandText = resources.GetString("OleDbSelectCommand55.CommandText")
        Me.OleDbSelectCommand55.Connection = Me.oleCnMFile
        '
        'oleDaZairyoWarimasi
        '
        Me.oleDaZairyoWarimasi.DeleteCommand = Me.OleDbDeleteCommand52
        Me.oleDaZairyoWarimasi.InsertCommand = Me.OleDbInsertCommand52
        Me.oleDaZairyoWarimasi.SelectCommand = Me.OleDbSelectCommand56
        Me.oleDaZairyoWarimasi.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Zairyo_warimasi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("WzrimasiNo", "WzrimasiNo"), New System.Data.Common.DataColumnMapping("PSyurui", "PSyurui"), New System.Data.Common.DataColumnMapping("Keisu", "Keisu")})})
        Me.oleDaZairyoWarimasi.UpdateCommand = Me.OleDbUpdateCommand52
        '
        'OleDbDeleteCommand52
        '
        Me.OleDbDeleteCommand52.CommandText = "DELETE FROM Zairyo_warimasi WHERE (WzrimasiNo = ?) AND (Keisu = ? OR ? IS NULL AN" & _
            "D Keisu IS NULL) AND (PSyurui = ? OR ? IS NULL AND PSyurui IS NULL)"
        Me.OleDbDeleteCommand52.Connection = Me.oConPaint
        Me.OleDbDeleteCommand52.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_WzrimasiNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WzrimasiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand52
        '
        Me.OleDbInsertCommand52.CommandText = "INSERT INTO Zairyo_warimasi(PSyurui, Keisu) VALUES (?, ?)"
        Me.OleDbInsertCommand52.Connection = Me.oConPaint
        Me.OleDbInsertCommand52.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, "PSyurui"), New System.Data.OleDb.OleDbParameter("Keisu", System.Data.OleDb.OleDbType.[Single], 0, "Keisu")})
        '
        'OleDbSelectCommand56
        '
        Me.OleDbSelectCommand56.CommandText = "SELECT WzrimasiNo, PSyurui, Keisu FROM Zairyo_warimasi"
        Me.OleDbSelectCommand56.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand52
        '
        Me.OleDbUpdateCommand52.CommandText = "UPDATE Zairyo_warimasi SET PSyurui = ?, Keisu = ? WHERE (WzrimasiNo = ?) AND (Kei" & _
            "su = ? OR ? IS NULL AND Keisu IS NULL) AND (PSyurui = ? OR ? IS NULL AND PSyurui I" & _
            "S NULL)"
        Me.OleDbUpdateCommand52.Connection = Me.oConPaint
        Me.OleDbUpdateCommand52.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, "PSyurui"), New System.Data.OleDb.OleDbParameter("Keisu", System.Data.OleDb.OleDbType.[Single], 0, "Keisu"), New System.Data.OleDb.OleDbParameter("Original_WzrimasiNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WzrimasiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaZipMain
        '
        Me.oleDaZipMain.DeleteCommand = Me.OleDbDeleteCommand53
        Me.oleDaZipMain.InsertCommand = Me.OleDbInsertCommand53
        Me.oleDaZipMain.SelectCommand = Me.OleDbSelectCommand57
        Me.oleDaZipMain.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ZIPDATA", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("コメントカナ", "コメントカナ"), New System.Data.Common.DataColumnMapping("コメント漢字", "コメント漢字"), New System.Data.Common.DataColumnMapping("地方自治体コード", "地方自治体コード"), New System.Data.Common.DataColumnMapping("市区町村名カタカナ", "市区町村名カタカナ"), New System.Data.Common.DataColumnMapping("市区町村名漢字", "市区町村名漢字"), New System.Data.Common.DataColumnMapping("新郵便番号", "新郵便番号"), New System.Data.Common.DataColumnMapping("町域名カタカナ", "町域名カタカナ"), New System.Data.Common.DataColumnMapping("町域名漢字", "町域名漢字"), New System.Data.Common.DataColumnMapping("都道府県名カタカナ", "都道府県名カタカナ"), New System.Data.Common.DataColumnMapping("都道府県名漢字", "都道府県名漢字")})})
        Me.oleDaZipMain.UpdateCommand = Me.OleDbUpdateCommand53
        '
        'OleDbDeleteCommand53
        '
        Me.OleDbDeleteCommand53.CommandText = resources.GetString("OleDbDeleteCommand53.CommandText")
        Me.OleDbDeleteCommand53.Connection = Me.oCnZIP
        Me.OleDbDeleteCommand53.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメントカナ", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメントカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメントカナ1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメントカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメント漢字", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメント漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメント漢字1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメント漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_地方自治体コード", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地方自治体コード", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_地方自治体コード1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地方自治体コード", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名カタカナ1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名漢字", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名漢字1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_新郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "新郵便番号", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_新郵便番号1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "新郵便番号", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名カタカナ1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名漢字", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名漢字1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名カタカナ1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名漢字", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名漢字1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名漢字", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oCnZIP
        '
        Me.oCnZIP.ConnectionString = resources.GetString("oCnZIP.ConnectionString")
        '
        'OleDbInsertCommand53
        '
        Me.OleDbInsertCommand53.CommandText = "INSERT INTO ZIPDATA(コメントカナ, コメント漢字, [地方自治体コード], 市区町村名カタカナ, 市区町村名漢字," & _
            " 新郵便番号, 町域名カタカナ, 町域名漢字, 都道府県名カタカナ, 都道府県名漢字) " & _
            "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand53.Connection = Me.oCnZIP
        Me.OleDbInsertCommand53.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("コメントカナ", System.Data.OleDb.OleDbType.VarWChar, 255, "コメントカナ"), New System.Data.OleDb.OleDbParameter("コメント漢字", System.Data.OleDb.OleDbType.VarWChar, 255, "コメント漢字"), New System.Data.OleDb.OleDbParameter("地方自治体コード", System.Data.OleDb.OleDbType.[Integer], 0, "地方自治体コード"), New System.Data.OleDb.OleDbParameter("市区町村名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 30, "市区町村名カタカナ"), New System.Data.OleDb.OleDbParameter("市区町村名漢字", System.Data.OleDb.OleDbType.VarWChar, 30, "市区町村名漢字"), New System.Data.OleDb.OleDbParameter("新郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "新郵便番号"), New System.Data.OleDb.OleDbParameter("町域名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 255, "町域名カタカナ"), New System.Data.OleDb.OleDbParameter("町域名漢字", System.Data.OleDb.OleDbType.VarWChar, 255, "町域名漢字"), New System.Data.OleDb.OleDbParameter("都道府県名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 10, "都道府県名カタカナ"), New System.Data.OleDb.OleDbParameter("都道府県名漢字", System.Data.OleDb.OleDbType.VarWChar, 10, "都道府県名漢字")})
        '
        'OleDbSelectCommand57
        '
        Me.OleDbSelectCommand57.CommandText = "SELECT ID, コメントカナ, コメント漢字, [地方自治体コード], 市区町村名カタカナ, 市区町村名漢字, " & _
            "新郵便番号, 町域名カタカナ, 町域名漢字, 都道府県名カタカナ, 都道府県名漢字 FROM ZIPDATA WHERE (都道府県名漢字 = ?)"
        Me.OleDbSelectCommand57.Connection = Me.oCnZIP
        Me.OleDbSelectCommand57.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("都道府県名漢字", System.Data.OleDb.OleDbType.VarWChar, 10, "都道府県名漢字")})
        '
        'OleDbUpdateCommand53
        '
        Me.OleDbUpdateCommand53.CommandText = resources.GetString("OleDbUpdateCommand53.CommandText")
        Me.OleDbUpdateCommand53.Connection = Me.oCnZIP
        Me.OleDbUpdateCommand53.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("コメントカナ", System.Data.OleDb.OleDbType.VarWChar, 255, "コメントカナ"), New System.Data.OleDb.OleDbParameter("コメント漢字", System.Data.OleDb.OleDbType.VarWChar, 255, "コメント漢字"), New System.Data.OleDb.OleDbParameter("地方自治体コード", System.Data.OleDb.OleDbType.[Integer], 0, "地方自治体コード"), New System.Data.OleDb.OleDbParameter("市区町村名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 30, "市区町村名カタカナ"), New System.Data.OleDb.OleDbParameter("市区町村名漢字", System.Data.OleDb.OleDbType.VarWChar, 30, "市区町村名漢字"), New System.Data.OleDb.OleDbParameter("新郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, "新郵便番号"), New System.Data.OleDb.OleDbParameter("町域名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 255, "町域名カタカナ"), New System.Data.OleDb.OleDbParameter("町域名漢字", System.Data.OleDb.OleDbType.VarWChar, 255, "町域名漢字"), New System.Data.OleDb.OleDbParameter("都道府県名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 10, "都道府県名カタカナ"), New System.Data.OleDb.OleDbParameter("都道府県名漢字", System.Data.OleDb.OleDbType.VarWChar, 10, "都道府県名漢字"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメントカナ", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメントカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメントカナ1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメントカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメント漢字", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメント漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_コメント漢字1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "コメント漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_地方自治体コード", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地方自治体コード", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_地方自治体コード1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "地方自治体コード", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名カタカナ1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名漢字", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_市区町村名漢字1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "市区町村名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_新郵便番号", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "新郵便番号", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_新郵便番号1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "新郵便番号", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名カタカナ1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名漢字", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_町域名漢字1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "町域名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名カタカナ", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名カタカナ1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名カタカナ", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名漢字", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名漢字", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_都道府県名漢字1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "都道府県名漢字", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaZipKen
        '
        Me.oleDaZipKen.InsertCommand = Me.OleDbInsertCommand54
        Me.oleDaZipKen.SelectCommand = Me.OleDbSelectCommand58
        Me.oleDaZipKen.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "県TBL", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("県CD", "県CD"), New System.Data.Common.DataColumnMapping("県名", "県名")})})
        '
        'OleDbInsertCommand54
        '
        Me.OleDbInsertCommand54.CommandText = "INSERT INTO 県TBL(県CD, 県名) VALUES (?, ?)"
        Me.OleDbInsertCommand54.Connection = Me.oCnZIP
        Me.OleDbInsertCommand54.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("県CD", System.Data.OleDb.OleDbType.SmallInt, 0, "県CD"), New System.Data.OleDb.OleDbParameter("県名", System.Data.OleDb.OleDbType.VarWChar, 10, "県名")})
        '
        'OleDbSelectCommand58
        '
        Me.OleDbSelectCommand58.CommandText = "SELECT 県CD, 県名 FROM 県TBL"
        Me.OleDbSelectCommand58.Connection = Me.oCnZIP
        '
        'oleDaZipVer
        '
        Me.oleDaZipVer.DeleteCommand = Me.OleDbDeleteCommand54
        Me.oleDaZipVer.InsertCommand = Me.OleDbInsertCommand55
        Me.oleDaZipVer.SelectCommand = Me.OleDbSelectCommand59
        Me.oleDaZipVer.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "T_Version", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("REVISION", "REVISION"), New System.Data.Common.DataColumnMapping("RLSDATE", "RLSDATE"), New System.Data.Common.DataColumnMapping("VERSION", "VERSION"), New System.Data.Common.DataColumnMapping("VLDATA", "VLDATA")})})
        Me.oleDaZipVer.UpdateCommand = Me.OleDbUpdateCommand54
        '
        'OleDbDeleteCommand54
        '
        Me.OleDbDeleteCommand54.CommandText = "DELETE FROM T_Version WHERE (VERSION = ?) AND (REVISION = ?) AND (RLSDATE = ?) AN" & _
            "D (VLDATA = ?)"
        Me.OleDbDeleteCommand54.Connection = Me.oCnZIP
        Me.OleDbDeleteCommand54.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_VERSION", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VERSION", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVISION", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVISION", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_RLSDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RLSDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VLDATA", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VLDATA", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand55
        '
        Me.OleDbInsertCommand55.CommandText = "INSERT INTO T_Version(REVISION, RLSDATE, VERSION, VLDATA) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand55.Connection = Me.oCnZIP
        Me.OleDbInsertCommand55.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("REVISION", System.Data.OleDb.OleDbType.SmallInt, 0, "REVISION"), New System.Data.OleDb.OleDbParameter("RLSDATE", System.Data.OleDb.OleDbType.DBDate, 0, "RLSDATE"), New System.Data.OleDb.OleDbParameter("VERSION", System.Data.OleDb.OleDbType.SmallInt, 0, "VERSION"), New System.Data.OleDb.OleDbParameter("VLDATA", System.Data.OleDb.OleDbType.VarWChar, 50, "VLDATA")})
        '
        'OleDbSelectCommand59
        '
        Me.OleDbSelectCommand59.CommandText = "SELECT REVISION, RLSDATE, VERSION, VLDATA FROM T_Version"
        Me.OleDbSelectCommand59.Connection = Me.oCnZIP
        '
        'OleDbUpdateCommand54
        '
        Me.OleDbUpdateCommand54.CommandText = "UPDATE T_Version SET REVISION = ?, RLSDATE = ?, VERSION = ?, VLDATA = ? WHERE (VE" & _
            "RSION = ?) AND (REVISION = ?) AND (RLSDATE = ?) AND (VLDATA = ?)"
        Me.OleDbUpdateCommand54.Connection = Me.oCnZIP
        Me.OleDbUpdateCommand54.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("REVISION", System.Data.OleDb.OleDbType.SmallInt, 0, "REVISION"), New System.Data.OleDb.OleDbParameter("RLSDATE", System.Data.OleDb.OleDbType.DBDate, 0, "RLSDATE"), New System.Data.OleDb.OleDbParameter("VERSION", System.Data.OleDb.OleDbType.SmallInt, 0, "VERSION"), New System.Data.OleDb.OleDbParameter("VLDATA", System.Data.OleDb.OleDbType.VarWChar, 50, "VLDATA"), New System.Data.OleDb.OleDbParameter("Original_VERSION", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VERSION", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_REVISION", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "REVISION", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_RLSDATE", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "RLSDATE", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_VLDATA", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "VLDATA", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DsFile_Name
        '
        Me.DsFile_Name.DataSetName = "DsFile_Name"
        Me.DsFile_Name.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ta_tblFileName
        '
        Me.Ta_tblFileName.ClearBeforeFill = True
        '
        'Dskeisyou1
        '
        Me.Dskeisyou1.DataSetName = "Dskeisyou"
        Me.Dskeisyou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.Dskeisyou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTitle1
        '
        Me.DsTitle1.DataSetName = "DsTitle"
        Me.DsTitle1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsTitle1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMaker1
        '
        Me.DsMaker1.DataSetName = "DsMaker"
        Me.DsMaker1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsMaker1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsNengo1
        '
        Me.DsNengo1.DataSetName = "DsNengo"
        Me.DsNengo1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsNengo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPSyurui1
        '
        Me.DsPSyurui1.DataSetName = "DsPSyurui"
        Me.DsPSyurui1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsPSyurui1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsKokino1
        '
        Me.DsKokino1.DataSetName = "DsKokino"
        Me.DsKokino1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsKokino1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsKokyaku1
        '
        Me.DsKokyaku1.DataSetName = "DsKokyaku"
        Me.DsKokyaku1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsKokyaku1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTouroku1
        '
        Me.DsTouroku1.DataSetName = "DsTouroku"
        Me.DsTouroku1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsTouroku1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHZei1
        '
        Me.DsHZei1.DataSetName = "DsHZei"
        Me.DsHZei1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHZei1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsDP1
        '
        Me.DsDP1.DataSetName = "DsDP"
        Me.DsDP1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsDP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsJJyohou1
        '
        Me.DsJJyohou1.DataSetName = "DsJJyohou"
        Me.DsJJyohou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsJJyohou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHikazei1
        '
        Me.DsHikazei1.DataSetName = "DsHikazei"
        Me.DsHikazei1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHikazei1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSyaryou1
        '
        Me.DsSyaryou1.DataSetName = "DsSyaryou"
        Me.DsSyaryou1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsSyaryou1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsCarTyp1
        '
        Me.DsCarTyp1.DataSetName = "DsCarTyp"
        Me.DsCarTyp1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsCarTyp1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsCarSyurui1
        '
        Me.DsCarSyurui1.DataSetName = "DsCarSyurui"
        Me.DsCarSyurui1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsCarSyurui1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBI1
        '
        Me.DsBI1.DataSetName = "DsBI"
        Me.DsBI1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsBI1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSgy1
        '
        Me.DsSgy1.DataSetName = "DsSgy"
        Me.DsSgy1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsSgy1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsBankin1
        '
        Me.DsBankin1.DataSetName = "DsBankin"
        Me.DsBankin1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsBankin1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsKJ1
        '
        Me.DsKJ1.DataSetName = "DsKJ"
        Me.DsKJ1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsKJ1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsNebiki1
        '
        Me.DsNebiki1.DataSetName = "DsNebiki"
        Me.DsNebiki1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsNebiki1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsHKZ1
        '
        Me.DsHKZ1.DataSetName = "DsHKZ"
        Me.DsHKZ1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DsHKZ1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsPParts1
        '
        Me.DsPParts1.DataSetName = "DsPParts"
    End Sub

End Class
