Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.OleDbUpdateCommand28.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Pno", System.Data.OleDb.OleDbType.[Double], 0, "Pno"), New System.Data.OleDb.OleDbParameter("PID", System.Data.OleDb.OleDbType.[Integer], 0, "PID"), New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 255, "Bui"), New System.Data.OleDb.OleDbParameter("BuiName", System.Data.OleDb.OleDbType.VarWChar, 255, "BuiName"), New System.Data.OleDb.OleDbParameter("Panel", System.Data.OleDb.OleDbType.VarWChar, 255, "Panel"), New System.Data.OleDb.OleDbParameter("Hani", System.Data.OleDb.OleDbType.VarWChar, 255, "Hani"), New System.Data.OleDb.OleDbParameter("PSisu", System.Data.OleDb.OleDbType.[Double], 0, "PSisu"), New System.Data.OleDb.OleDbParameter("PKK", System.Data.OleDb.OleDbType.[Integer], 0, "PKK"), New System.Data.OleDb.OleDbParameter("Zairyo", System.Data.OleDb.OleDbType.[Integer], 0, "Zairyo"), New System.Data.OleDb.OleDbParameter("PDPNo", System.Data.OleDb.OleDbType.VarWChar, 50, "PDPNo"), New System.Data.OleDb.OleDbParameter("Original_Pno", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Pno", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BuiName", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuiName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_BuiName1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BuiName", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Hani", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hani", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Hani1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Hani", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PDPNo", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PDPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PDPNo1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PDPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PID1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PKK", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PKK", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PKK1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PKK", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Panel", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Panel", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Panel1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Panel", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Zairyo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Zairyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Zairyo1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Zairyo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaP_PKihonsisu
        '
        Me.oleDaP_PKihonsisu.DeleteCommand = Me.OleDbDeleteCommand29
        Me.oleDaP_PKihonsisu.InsertCommand = Me.OleDbInsertCommand29
        Me.oleDaP_PKihonsisu.SelectCommand = Me.OleDbSelectCommand29
        Me.oleDaP_PKihonsisu.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "M_KihonSisu", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Iro", "Iro"), New System.Data.Common.DataColumnMapping("KoKiNo", "KoKiNo"), New System.Data.Common.DataColumnMapping("maisu", "maisu"), New System.Data.Common.DataColumnMapping("sisu", "sisu"), New System.Data.Common.DataColumnMapping("Syaryo", "Syaryo"), New System.Data.Common.DataColumnMapping("Toryo", "Toryo")})})
        Me.oleDaP_PKihonsisu.UpdateCommand = Me.OleDbUpdateCommand29
        '
        'OleDbDeleteCommand29
        '
        Me.OleDbDeleteCommand29.CommandText = resources.GetString("OleDbDeleteCommand29.CommandText")
        Me.OleDbDeleteCommand29.Connection = Me.oConPaint
        Me.OleDbDeleteCommand29.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_KoKiNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KoKiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syaryo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syaryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syaryo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syaryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Toryo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Toryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Toryo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Toryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_maisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_maisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand29
        '
        Me.OleDbInsertCommand29.CommandText = "INSERT INTO M_KihonSisu(Iro, KoKiNo, maisu, sisu, Syaryo, Toryo) VALUES (?, ?, ?, " & _
            "?, ?, ?)"
        Me.OleDbInsertCommand29.Connection = Me.oConPaint
        Me.OleDbInsertCommand29.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Iro", System.Data.OleDb.OleDbType.VarWChar, 255, "Iro"), New System.Data.OleDb.OleDbParameter("KoKiNo", System.Data.OleDb.OleDbType.[Double], 0, "KoKiNo"), New System.Data.OleDb.OleDbParameter("maisu", System.Data.OleDb.OleDbType.[Double], 0, "maisu"), New System.Data.OleDb.OleDbParameter("sisu", System.Data.OleDb.OleDbType.[Double], 0, "sisu"), New System.Data.OleDb.OleDbParameter("Syaryo", System.Data.OleDb.OleDbType.VarWChar, 255, "Syaryo"), New System.Data.OleDb.OleDbParameter("Toryo", System.Data.OleDb.OleDbType.VarWChar, 255, "Toryo")})
        '
        'OleDbSelectCommand29
        '
        Me.OleDbSelectCommand29.CommandText = "SELECT Iro, KoKiNo, maisu, sisu, Syaryo, Toryo FROM M_KihonSisu"
        Me.OleDbSelectCommand29.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand29
        '
        Me.OleDbUpdateCommand29.CommandText = resources.GetString("OleDbUpdateCommand29.CommandText")
        Me.OleDbUpdateCommand29.Connection = Me.oConPaint
        Me.OleDbUpdateCommand29.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Iro", System.Data.OleDb.OleDbType.VarWChar, 255, "Iro"), New System.Data.OleDb.OleDbParameter("KoKiNo", System.Data.OleDb.OleDbType.[Double], 0, "KoKiNo"), New System.Data.OleDb.OleDbParameter("maisu", System.Data.OleDb.OleDbType.[Double], 0, "maisu"), New System.Data.OleDb.OleDbParameter("sisu", System.Data.OleDb.OleDbType.[Double], 0, "sisu"), New System.Data.OleDb.OleDbParameter("Syaryo", System.Data.OleDb.OleDbType.VarWChar, 255, "Syaryo"), New System.Data.OleDb.OleDbParameter("Toryo", System.Data.OleDb.OleDbType.VarWChar, 255, "Toryo"), New System.Data.OleDb.OleDbParameter("Original_KoKiNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "KoKiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syaryo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syaryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syaryo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syaryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Toryo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Toryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Toryo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Toryo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_maisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_maisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaPZairyo
        '
        Me.oleDaPZairyo.DeleteCommand = Me.OleDbDeleteCommand30
        Me.oleDaPZairyo.InsertCommand = Me.OleDbInsertCommand30
        Me.oleDaPZairyo.SelectCommand = Me.OleDbSelectCommand30
        Me.oleDaPZairyo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "PZairyohi", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Keisu", "Keisu"), New System.Data.Common.DataColumnMapping("PSyurui", "PSyurui"), New System.Data.Common.DataColumnMapping("ZairyoNo", "ZairyoNo")})})
        Me.oleDaPZairyo.UpdateCommand = Me.OleDbUpdateCommand30
        '
        'OleDbDeleteCommand30
        '
        Me.OleDbDeleteCommand30.CommandText = "DELETE FROM PZairyohi WHERE (ZairyoNo = ?) AND (Keisu = ? OR ? IS NULL AND Keisu I" & _
            "S NULL) AND (PSyurui = ? OR ? IS NULL AND PSyurui IS NULL)"
        Me.OleDbDeleteCommand30.Connection = Me.oConPaint
        Me.OleDbDeleteCommand30.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ZairyoNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ZairyoNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand30
        '
        Me.OleDbInsertCommand30.CommandText = "INSERT INTO PZairyohi(Keisu, PSyurui) VALUES (?, ?)"
        Me.OleDbInsertCommand30.Connection = Me.oConPaint
        Me.OleDbInsertCommand30.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Keisu", System.Data.OleDb.OleDbType.[Single], 0, "Keisu"), New System.Data.OleDb.OleDbParameter("PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, "PSyurui")})
        '
        'OleDbSelectCommand30
        '
        Me.OleDbSelectCommand30.CommandText = "SELECT Keisu, PSyurui, ZairyoNo FROM PZairyohi"
        Me.OleDbSelectCommand30.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand30
        '
        Me.OleDbUpdateCommand30.CommandText = "UPDATE PZairyohi SET Keisu = ?, PSyurui = ? WHERE (ZairyoNo = ?) AND (Keisu = ? O" & _
            "R ? IS NULL AND Keisu IS NULL) AND (PSyurui = ? OR ? IS NULL AND PSyurui IS NULL" & _
            ")"
        Me.OleDbUpdateCommand30.Connection = Me.oConPaint
        Me.OleDbUpdateCommand30.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Keisu", System.Data.OleDb.OleDbType.[Single], 0, "Keisu"), New System.Data.OleDb.OleDbParameter("PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, "PSyurui"), New System.Data.OleDb.OleDbParameter("Original_ZairyoNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ZairyoNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keisu1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PSyurui1", System.Data.OleDb.OleDbType.VarWChar, 30, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PSyurui", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaTeiInpei
        '
        Me.oleDaTeiInpei.DeleteCommand = Me.OleDbDeleteCommand31
        Me.oleDaTeiInpei.InsertCommand = Me.OleDbInsertCommand31
        Me.oleDaTeiInpei.SelectCommand = Me.OleDbSelectCommand31
        Me.oleDaTeiInpei.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "TeiInpeiDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Bui", "Bui"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu"), New System.Data.Common.DataColumnMapping("Syu", "Syu"), New System.Data.Common.DataColumnMapping("TeiinpeiNo", "TeiinpeiNo")})})
        Me.oleDaTeiInpei.UpdateCommand = Me.OleDbUpdateCommand31
        '
        'OleDbDeleteCommand31
        '
        Me.OleDbDeleteCommand31.CommandText = "DELETE FROM TeiInpeiDB WHERE (TeiinpeiNo = ?) AND (Bui = ? OR ? IS NULL AND Bui I" & _
            "S NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL) AND (Syu = ? OR ? IS NULL A" & _
            "ND Syu IS NULL)"
        Me.OleDbDeleteCommand31.Connection = Me.oConPaint
        Me.OleDbDeleteCommand31.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_TeiinpeiNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TeiinpeiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syu", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syu1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand31
        '
        Me.OleDbInsertCommand31.CommandText = "INSERT INTO TeiInpeiDB(Bui, Sisu, Syu) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand31.Connection = Me.oConPaint
        Me.OleDbInsertCommand31.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 10, "Bui"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Syu", System.Data.OleDb.OleDbType.VarWChar, 10, "Syu")})
        '
        'OleDbSelectCommand31
        '
        Me.OleDbSelectCommand31.CommandText = "SELECT Bui, Sisu, Syu, TeiinpeiNo FROM TeiInpeiDB"
        Me.OleDbSelectCommand31.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand31
        '
        Me.OleDbUpdateCommand31.CommandText = resources.GetString("OleDbUpdateCommand31.CommandText")
        Me.OleDbUpdateCommand31.Connection = Me.oConPaint
        Me.OleDbUpdateCommand31.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 10, "Bui"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Syu", System.Data.OleDb.OleDbType.VarWChar, 10, "Syu"), New System.Data.OleDb.OleDbParameter("Original_TeiinpeiNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "TeiinpeiNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syu", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syu1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDa2Tone
        '
        Me.oleDa2Tone.DeleteCommand = Me.OleDbDeleteCommand32
        Me.oleDa2Tone.InsertCommand = Me.OleDbInsertCommand32
        Me.oleDa2Tone.SelectCommand = Me.OleDbSelectCommand32
        Me.oleDa2Tone.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "M_2Tone", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ToNo", "ToNo"), New System.Data.Common.DataColumnMapping("Tone", "Tone"), New System.Data.Common.DataColumnMapping("sisu", "sisu"), New System.Data.Common.DataColumnMapping("Maisu", "Maisu")})})
        Me.oleDa2Tone.UpdateCommand = Me.OleDbUpdateCommand32
        '
        'OleDbDeleteCommand32
        '
        Me.OleDbDeleteCommand32.CommandText = "DELETE FROM M_2Tone WHERE (ToNo = ?) AND (Maisu = ? OR ? IS NULL AND Maisu IS NUL" & _
            "L) AND (Tone = ? OR ? IS NULL AND Tone IS NULL) AND (sisu = ? OR ? IS NULL AND s" & _
            "isu IS NULL)"
        Me.OleDbDeleteCommand32.Connection = Me.oConPaint
        Me.OleDbDeleteCommand32.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ToNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ToNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Maisu", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Maisu1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Tone", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Tone1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand32
        '
        Me.OleDbInsertCommand32.CommandText = "INSERT INTO M_2Tone(ToNo, Tone, sisu, Maisu) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand32.Connection = Me.oConPaint
        Me.OleDbInsertCommand32.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ToNo", System.Data.OleDb.OleDbType.[Double], 0, "ToNo"), New System.Data.OleDb.OleDbParameter("Tone", System.Data.OleDb.OleDbType.VarWChar, 5, "Tone"), New System.Data.OleDb.OleDbParameter("sisu", System.Data.OleDb.OleDbType.VarWChar, 255, "sisu"), New System.Data.OleDb.OleDbParameter("Maisu", System.Data.OleDb.OleDbType.SmallInt, 0, "Maisu")})
        '
        'OleDbSelectCommand32
        '
        Me.OleDbSelectCommand32.CommandText = "SELECT ToNo, Tone, sisu, Maisu FROM M_2Tone"
        Me.OleDbSelectCommand32.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand32
        '
        Me.OleDbUpdateCommand32.CommandText = resources.GetString("OleDbUpdateCommand32.CommandText")
        Me.OleDbUpdateCommand32.Connection = Me.oConPaint
        Me.OleDbUpdateCommand32.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ToNo", System.Data.OleDb.OleDbType.[Double], 0, "ToNo"), New System.Data.OleDb.OleDbParameter("Tone", System.Data.OleDb.OleDbType.VarWChar, 5, "Tone"), New System.Data.OleDb.OleDbParameter("sisu", System.Data.OleDb.OleDbType.VarWChar, 255, "sisu"), New System.Data.OleDb.OleDbParameter("Maisu", System.Data.OleDb.OleDbType.SmallInt, 0, "Maisu"), New System.Data.OleDb.OleDbParameter("Original_ToNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ToNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Maisu", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Maisu1", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Maisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Tone", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Tone1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Tone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDa2Sorid
        '
        Me.oleDa2Sorid.DeleteCommand = Me.OleDbDeleteCommand33
        Me.oleDa2Sorid.InsertCommand = Me.OleDbInsertCommand33
        Me.oleDa2Sorid.SelectCommand = Me.OleDbSelectCommand33
        Me.oleDa2Sorid.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SoridTone", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SoridNo", "SoridNo"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu"), New System.Data.Common.DataColumnMapping("Bui", "Bui")})})
        Me.oleDa2Sorid.UpdateCommand = Me.OleDbUpdateCommand33
        '
        'OleDbDeleteCommand33
        '
        Me.OleDbDeleteCommand33.CommandText = "DELETE FROM SoridTone WHERE (SoridNo = ?) AND (Bui = ? OR ? IS NULL AND Bui IS NU" & _
            "LL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbDeleteCommand33.Connection = Me.oConPaint
        Me.OleDbDeleteCommand33.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_SoridNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SoridNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand33
        '
        Me.OleDbInsertCommand33.CommandText = "INSERT INTO SoridTone(Sisu, Bui) VALUES (?, ?)"
        Me.OleDbInsertCommand33.Connection = Me.oConPaint
        Me.OleDbInsertCommand33.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 10, "Bui")})
        '
        'OleDbSelectCommand33
        '
        Me.OleDbSelectCommand33.CommandText = "SELECT SoridNo, Sisu, Bui FROM SoridTone"
        Me.OleDbSelectCommand33.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand33
        '
        Me.OleDbUpdateCommand33.CommandText = "UPDATE SoridTone SET Sisu = ?, Bui = ? WHERE (SoridNo = ?) AND (Bui = ? OR ? IS NU" & _
            "LL AND Bui IS NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbUpdateCommand33.Connection = Me.oConPaint
        Me.OleDbUpdateCommand33.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 10, "Bui"), New System.Data.OleDb.OleDbParameter("Original_SoridNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SoridNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBankinSisu
        '
        Me.oleDaBankinSisu.DeleteCommand = Me.OleDbDeleteCommand34
        Me.oleDaBankinSisu.InsertCommand = Me.OleDbInsertCommand34
        Me.oleDaBankinSisu.SelectCommand = Me.OleDbSelectCommand34
        Me.oleDaBankinSisu.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "M_BankinSisu", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Area", "Area"), New System.Data.Common.DataColumnMapping("BPSNo", "BPSNo"), New System.Data.Common.DataColumnMapping("Rank", "Rank"), New System.Data.Common.DataColumnMapping("sisu", "sisu")})})
        Me.oleDaBankinSisu.UpdateCommand = Me.OleDbUpdateCommand34
        '
        'OleDbDeleteCommand34
        '
        Me.OleDbDeleteCommand34.CommandText = "DELETE FROM M_BankinSisu WHERE (BPSNo = ?) AND (Area = ? OR ? IS NULL AND Area IS" & _
            " NULL) AND (Rank = ? OR ? IS NULL AND Rank IS NULL) AND (sisu = ? OR ? IS NULL A" & _
            "ND sisu IS NULL)"
        Me.OleDbDeleteCommand34.Connection = Me.oConPaint
        Me.OleDbDeleteCommand34.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BPSNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BPSNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Area", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Area", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Area1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Area", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Rank", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rank", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Rank1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rank", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand34
        '
        Me.OleDbInsertCommand34.CommandText = "INSERT INTO M_BankinSisu(Area, BPSNo, Rank, sisu) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand34.Connection = Me.oConPaint
        Me.OleDbInsertCommand34.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Area", System.Data.OleDb.OleDbType.[Double], 0, "Area"), New System.Data.OleDb.OleDbParameter("BPSNo", System.Data.OleDb.OleDbType.[Double], 0, "BPSNo"), New System.Data.OleDb.OleDbParameter("Rank", System.Data.OleDb.OleDbType.VarWChar, 255, "Rank"), New System.Data.OleDb.OleDbParameter("sisu", System.Data.OleDb.OleDbType.[Double], 0, "sisu")})
        '
        'OleDbSelectCommand34
        '
        Me.OleDbSelectCommand34.CommandText = "SELECT Area, BPSNo, Rank, sisu FROM M_BankinSisu"
        Me.OleDbSelectCommand34.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand34
        '
        Me.OleDbUpdateCommand34.CommandText = resources.GetString("OleDbUpdateCommand34.CommandText")
        Me.OleDbUpdateCommand34.Connection = Me.oConPaint
        Me.OleDbUpdateCommand34.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Area", System.Data.OleDb.OleDbType.[Double], 0, "Area"), New System.Data.OleDb.OleDbParameter("BPSNo", System.Data.OleDb.OleDbType.[Double], 0, "BPSNo"), New System.Data.OleDb.OleDbParameter("Rank", System.Data.OleDb.OleDbType.VarWChar, 255, "Rank"), New System.Data.OleDb.OleDbParameter("sisu", System.Data.OleDb.OleDbType.[Double], 0, "sisu"), New System.Data.OleDb.OleDbParameter("Original_BPSNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BPSNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Area", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Area", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Area1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Area", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Rank", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rank", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Rank1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rank", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaDst2Tone
        '
        Me.oleDaDst2Tone.SelectCommand = Me.OleDbSelectCommand35
        Me.oleDaDst2Tone.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "M_2Tone", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Tone", "Tone")})})
        '
        'OleDbSelectCommand35
        '
        Me.OleDbSelectCommand35.CommandText = "SELECT DISTINCT Tone FROM M_2Tone"
        Me.OleDbSelectCommand35.Connection = Me.oConPaint
        '
        'oleDaDorSassyu
        '
        Me.oleDaDorSassyu.DeleteCommand = Me.OleDbDeleteCommand35
        Me.oleDaDorSassyu.InsertCommand = Me.OleDbInsertCommand35
        Me.oleDaDorSassyu.SelectCommand = Me.OleDbSelectCommand36
        Me.oleDaDorSassyu.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SasyuDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Mai", "Mai"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu"), New System.Data.Common.DataColumnMapping("SyasyuNo", "SyasyuNo")})})
        Me.oleDaDorSassyu.UpdateCommand = Me.OleDbUpdateCommand35
        '
        'OleDbDeleteCommand35
        '
        Me.OleDbDeleteCommand35.CommandText = "DELETE FROM SasyuDB WHERE (SyasyuNo = ?) AND (Mai = ? OR ? IS NULL AND Mai IS NULL" & _
            ") AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbDeleteCommand35.Connection = Me.oConPaint
        Me.OleDbDeleteCommand35.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_SyasyuNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SyasyuNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand35
        '
        Me.OleDbInsertCommand35.CommandText = "INSERT INTO SasyuDB(Mai, Sisu) VALUES (?, ?)"
        Me.OleDbInsertCommand35.Connection = Me.oConPaint
        Me.OleDbInsertCommand35.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Mai", System.Data.OleDb.OleDbType.[Integer], 0, "Mai"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, "Sisu")})
        '
        'OleDbSelectCommand36
        '
        Me.OleDbSelectCommand36.CommandText = "SELECT Mai, Sisu, SyasyuNo FROM SasyuDB"
        Me.OleDbSelectCommand36.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand35
        '
        Me.OleDbUpdateCommand35.CommandText = "UPDATE SasyuDB SET Mai = ?, Sisu = ? WHERE (SyasyuNo = ?) AND (Mai = ? OR ? IS NU" & _
            "LL AND Mai IS NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbUpdateCommand35.Connection = Me.oConPaint
        Me.OleDbUpdateCommand35.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Mai", System.Data.OleDb.OleDbType.[Integer], 0, "Mai"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_SyasyuNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SyasyuNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBodyStripe
        '
        Me.oleDaBodyStripe.DeleteCommand = Me.OleDbDeleteCommand36
        Me.oleDaBodyStripe.InsertCommand = Me.OleDbInsertCommand36
        Me.oleDaBodyStripe.SelectCommand = Me.OleDbSelectCommand37
        Me.oleDaBodyStripe.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Sutoraip", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Mai", "Mai"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu"), New System.Data.Common.DataColumnMapping("SutoraipNo", "SutoraipNo")})})
        Me.oleDaBodyStripe.UpdateCommand = Me.OleDbUpdateCommand36
        '
        'OleDbDeleteCommand36
        '
        Me.OleDbDeleteCommand36.CommandText = "DELETE FROM Sutoraip WHERE (SutoraipNo = ?) AND (Mai = ? OR ? IS NULL AND Mai IS " & _
            "NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbDeleteCommand36.Connection = Me.oConPaint
        Me.OleDbDeleteCommand36.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_SutoraipNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SutoraipNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand36
        '
        Me.OleDbInsertCommand36.CommandText = "INSERT INTO Sutoraip(Mai, Sisu) VALUES (?, ?)"
        Me.OleDbInsertCommand36.Connection = Me.oConPaint
        Me.OleDbInsertCommand36.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Mai", System.Data.OleDb.OleDbType.[Integer], 0, "Mai"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, "Sisu")})
        '
        'OleDbSelectCommand37
        '
        Me.OleDbSelectCommand37.CommandText = "SELECT Mai, Sisu, SutoraipNo FROM Sutoraip"
        Me.OleDbSelectCommand37.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand36
        '
        Me.OleDbUpdateCommand36.CommandText = "UPDATE Sutoraip SET Mai = ?, Sisu = ? WHERE (SutoraipNo = ?) AND (Mai = ? OR ? IS " & _
            "NULL AND Mai IS NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbUpdateCommand36.Connection = Me.oConPaint
        Me.OleDbUpdateCommand36.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Mai", System.Data.OleDb.OleDbType.[Integer], 0, "Mai"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_SutoraipNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SutoraipNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mai1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mai", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaSheeling
        '
        Me.oleDaSheeling.DeleteCommand = Me.OleDbDeleteCommand37
        Me.oleDaSheeling.InsertCommand = Me.OleDbInsertCommand37
        Me.oleDaSheeling.SelectCommand = Me.OleDbSelectCommand38
        Me.oleDaSheeling.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SeelingDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SheelingNo", "SheelingNo"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu")})})
        Me.oleDaSheeling.UpdateCommand = Me.OleDbUpdateCommand37
        '
        'OleDbDeleteCommand37
        '
        Me.OleDbDeleteCommand37.CommandText = "DELETE FROM SeelingDB WHERE (SheelingNo = ?) AND (Sisu = ? OR ? IS NULL AND Sisu I" & _
            "S NULL)"
        Me.OleDbDeleteCommand37.Connection = Me.oConPaint
    End Sub

End Class
