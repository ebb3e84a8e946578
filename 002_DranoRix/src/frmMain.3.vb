Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'OleDbDeleteCommand37
        '
        Me.OleDbDeleteCommand37.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_SheelingNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SheelingNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand37
        '
        Me.OleDbInsertCommand37.CommandText = "INSERT INTO SeelingDB(Sisu) VALUES (?)"
        Me.OleDbInsertCommand37.Connection = Me.oConPaint
        Me.OleDbInsertCommand37.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu")})
        '
        'OleDbSelectCommand38
        '
        Me.OleDbSelectCommand38.CommandText = "SELECT SheelingNo, Sisu FROM SeelingDB"
        Me.OleDbSelectCommand38.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand37
        '
        Me.OleDbUpdateCommand37.CommandText = "UPDATE SeelingDB SET Sisu = ? WHERE (SheelingNo = ?) AND (Sisu = ? OR ? IS NULL A" & _
        "ND Sisu IS NULL)"
        Me.OleDbUpdateCommand37.Connection = Me.oConPaint
        Me.OleDbUpdateCommand37.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_SheelingNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SheelingNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaWax
        '
        Me.oleDaWax.DeleteCommand = Me.OleDbDeleteCommand38
        Me.oleDaWax.InsertCommand = Me.OleDbInsertCommand38
        Me.oleDaWax.SelectCommand = Me.OleDbSelectCommand39
        Me.oleDaWax.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "WaxDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("WaxNo", "WaxNo"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu")})})
        Me.oleDaWax.UpdateCommand = Me.OleDbUpdateCommand38
        '
        'OleDbDeleteCommand38
        '
        Me.OleDbDeleteCommand38.CommandText = "DELETE FROM WaxDB WHERE (WaxNo = ?) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)" & _
        ""
        Me.OleDbDeleteCommand38.Connection = Me.oConPaint
        Me.OleDbDeleteCommand38.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_WaxNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaxNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand38
        '
        Me.OleDbInsertCommand38.CommandText = "INSERT INTO WaxDB(Sisu) VALUES (?)"
        Me.OleDbInsertCommand38.Connection = Me.oConPaint
        Me.OleDbInsertCommand38.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu")})
        '
        'OleDbSelectCommand39
        '
        Me.OleDbSelectCommand39.CommandText = "SELECT WaxNo, Sisu FROM WaxDB"
        Me.OleDbSelectCommand39.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand38
        '
        Me.OleDbUpdateCommand38.CommandText = "UPDATE WaxDB SET Sisu = ? WHERE (WaxNo = ?) AND (Sisu = ? OR ? IS NULL AND Sisu IS" & _
        " NULL)"
        Me.OleDbUpdateCommand38.Connection = Me.oConPaint
        Me.OleDbUpdateCommand38.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_WaxNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "WaxNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBooth
        '
        Me.oleDaBooth.DeleteCommand = Me.OleDbDeleteCommand39
        Me.oleDaBooth.InsertCommand = Me.OleDbInsertCommand39
        Me.oleDaBooth.SelectCommand = Me.OleDbSelectCommand40
        Me.oleDaBooth.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BoothDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BoothNo", "BoothNo"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu")})})
        Me.oleDaBooth.UpdateCommand = Me.OleDbUpdateCommand39
        '
        'OleDbDeleteCommand39
        '
        Me.OleDbDeleteCommand39.CommandText = "DELETE FROM BoothDB WHERE (BoothNo = ?) AND (Sisu = ? OR ? IS NULL AND Sisu IS NU" & _
        "LL)"
        Me.OleDbDeleteCommand39.Connection = Me.oConPaint
        Me.OleDbDeleteCommand39.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BoothNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BoothNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand39
        '
        Me.OleDbInsertCommand39.CommandText = "INSERT INTO BoothDB(Sisu) VALUES (?)"
        Me.OleDbInsertCommand39.Connection = Me.oConPaint
        Me.OleDbInsertCommand39.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu")})
        '
        'OleDbSelectCommand40
        '
        Me.OleDbSelectCommand40.CommandText = "SELECT BoothNo, Sisu FROM BoothDB"
        Me.OleDbSelectCommand40.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand39
        '
        Me.OleDbUpdateCommand39.CommandText = "UPDATE BoothDB SET Sisu = ? WHERE (BoothNo = ?) AND (Sisu = ? OR ? IS NULL AND Si" & _
        "su IS NULL)"
        Me.OleDbUpdateCommand39.Connection = Me.oConPaint
        Me.OleDbUpdateCommand39.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_BoothNo", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BoothNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.VarWChar, 3, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaNaibanPaint
        '
        Me.oleDaNaibanPaint.DeleteCommand = Me.OleDbDeleteCommand40
        Me.oleDaNaibanPaint.InsertCommand = Me.OleDbInsertCommand40
        Me.oleDaNaibanPaint.SelectCommand = Me.OleDbSelectCommand41
        Me.oleDaNaibanPaint.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "NaibanPaintDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("NaiID", "NaiID"), New System.Data.Common.DataColumnMapping("Bui", "Bui"), New System.Data.Common.DataColumnMapping("Jyouyou", "Jyouyou"), New System.Data.Common.DataColumnMapping("Keijidousya", "Keijidousya"), New System.Data.Common.DataColumnMapping("Naiyo", "Naiyo"), New System.Data.Common.DataColumnMapping("Memo", "Memo")})})
        Me.oleDaNaibanPaint.UpdateCommand = Me.OleDbUpdateCommand40
        '
        'OleDbDeleteCommand40
        '
        Me.OleDbDeleteCommand40.CommandText = resources.GetString("OleDbDeleteCommand40.CommandText")
        Me.OleDbDeleteCommand40.Connection = Me.oConPaint
        Me.OleDbDeleteCommand40.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_NaiID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NaiID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyouyou", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyouyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyouyou1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyouyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keijidousya", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keijidousya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keijidousya1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keijidousya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Memo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Memo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Memo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Memo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand40
        '
        Me.OleDbInsertCommand40.CommandText = "INSERT INTO NaibanPaintDB(Bui, Jyouyou, Keijidousya, Naiyo, [Memo]) VALUES (?, ?" & _
        ", ?, ?, ?)"
        Me.OleDbInsertCommand40.Connection = Me.oConPaint
        Me.OleDbInsertCommand40.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 255, "Bui"), New System.Data.OleDb.OleDbParameter("Jyouyou", System.Data.OleDb.OleDbType.[Double], 0, "Jyouyou"), New System.Data.OleDb.OleDbParameter("Keijidousya", System.Data.OleDb.OleDbType.[Double], 0, "Keijidousya"), New System.Data.OleDb.OleDbParameter("Naiyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Naiyo"), New System.Data.OleDb.OleDbParameter("Memo", System.Data.OleDb.OleDbType.VarWChar, 255, "Memo")})
        '
        'OleDbSelectCommand41
        '
        Me.OleDbSelectCommand41.CommandText = "SELECT NaiID, Bui, Jyouyou, Keijidousya, Naiyo, [Memo] FROM NaibanPaintDB"
        Me.OleDbSelectCommand41.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand40
        '
        Me.OleDbUpdateCommand40.CommandText = resources.GetString("OleDbUpdateCommand40.CommandText")
        Me.OleDbUpdateCommand40.Connection = Me.oConPaint
        Me.OleDbUpdateCommand40.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Bui", System.Data.OleDb.OleDbType.VarWChar, 255, "Bui"), New System.Data.OleDb.OleDbParameter("Jyouyou", System.Data.OleDb.OleDbType.[Double], 0, "Jyouyou"), New System.Data.OleDb.OleDbParameter("Keijidousya", System.Data.OleDb.OleDbType.[Double], 0, "Keijidousya"), New System.Data.OleDb.OleDbParameter("Naiyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Naiyo"), New System.Data.OleDb.OleDbParameter("Memo", System.Data.OleDb.OleDbType.VarWChar, 255, "Memo"), New System.Data.OleDb.OleDbParameter("Original_NaiID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "NaiID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Bui1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Bui", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyouyou", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyouyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Jyouyou1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Jyouyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keijidousya", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keijidousya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Keijidousya1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Keijidousya", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Memo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Memo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Memo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Memo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyo", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBampaBetu
        '
        Me.oleDaBampaBetu.DeleteCommand = Me.OleDbDeleteCommand41
        Me.oleDaBampaBetu.InsertCommand = Me.OleDbInsertCommand41
        Me.oleDaBampaBetu.SelectCommand = Me.OleDbSelectCommand42
        Me.oleDaBampaBetu.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BampaBetuchyousyoku", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BetuP", "BetuP"), New System.Data.Common.DataColumnMapping("Iro", "Iro"), New System.Data.Common.DataColumnMapping("sisu1", "sisu1"), New System.Data.Common.DataColumnMapping("sisu2", "sisu2")})})
        Me.oleDaBampaBetu.UpdateCommand = Me.OleDbUpdateCommand41
        '
        'OleDbDeleteCommand41
        '
        Me.OleDbDeleteCommand41.CommandText = "DELETE FROM BampaBetuchyousyoku WHERE (BetuP = ?) AND (Iro = ? OR ? IS NULL AND I" & _
        "ro IS NULL) AND (sisu1 = ? OR ? IS NULL AND sisu1 IS NULL) AND (sisu2 = ? OR ? I" & _
        "S NULL AND sisu2 IS NULL)"
        Me.OleDbDeleteCommand41.Connection = Me.oConPaint
        Me.OleDbDeleteCommand41.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BetuP", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BetuP", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu2", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand41
        '
        Me.OleDbInsertCommand41.CommandText = "INSERT INTO BampaBetuchyousyoku(BetuP, Iro, sisu1, sisu2) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand41.Connection = Me.oConPaint
        Me.OleDbInsertCommand41.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BetuP", System.Data.OleDb.OleDbType.[Double], 0, "BetuP"), New System.Data.OleDb.OleDbParameter("Iro", System.Data.OleDb.OleDbType.VarWChar, 255, "Iro"), New System.Data.OleDb.OleDbParameter("sisu1", System.Data.OleDb.OleDbType.[Double], 0, "sisu1"), New System.Data.OleDb.OleDbParameter("sisu2", System.Data.OleDb.OleDbType.[Double], 0, "sisu2")})
        '
        'OleDbSelectCommand42
        '
        Me.OleDbSelectCommand42.CommandText = "SELECT BetuP, Iro, sisu1, sisu2 FROM BampaBetuchyousyoku"
        Me.OleDbSelectCommand42.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand41
        '
        Me.OleDbUpdateCommand41.CommandText = resources.GetString("OleDbUpdateCommand41.CommandText")
        Me.OleDbUpdateCommand41.Connection = Me.oConPaint
        Me.OleDbUpdateCommand41.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BetuP", System.Data.OleDb.OleDbType.[Double], 0, "BetuP"), New System.Data.OleDb.OleDbParameter("Iro", System.Data.OleDb.OleDbType.VarWChar, 255, "Iro"), New System.Data.OleDb.OleDbParameter("sisu1", System.Data.OleDb.OleDbType.[Double], 0, "sisu1"), New System.Data.OleDb.OleDbParameter("sisu2", System.Data.OleDb.OleDbType.[Double], 0, "sisu2"), New System.Data.OleDb.OleDbParameter("Original_BetuP", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BetuP", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Iro1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Iro", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu11", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu2", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_sisu21", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sisu2", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBampaJyouken
        '
        Me.oleDaBampaJyouken.DeleteCommand = Me.OleDbDeleteCommand42
        Me.oleDaBampaJyouken.InsertCommand = Me.OleDbInsertCommand42
        Me.oleDaBampaJyouken.SelectCommand = Me.OleDbSelectCommand43
        Me.oleDaBampaJyouken.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BampaJyoukenDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BPNo", "BPNo"), New System.Data.Common.DataColumnMapping("Ku", "Ku"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu")})})
        Me.oleDaBampaJyouken.UpdateCommand = Me.OleDbUpdateCommand42
        '
        'OleDbDeleteCommand42
        '
        Me.OleDbDeleteCommand42.CommandText = "DELETE FROM BampaJyoukenDB WHERE (BPNo = ?) AND (Ku = ? OR ? IS NULL AND Ku IS NU" & _
        "LL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbDeleteCommand42.Connection = Me.oConPaint
        Me.OleDbDeleteCommand42.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BPNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Ku", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Ku1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand42
        '
        Me.OleDbInsertCommand42.CommandText = "INSERT INTO BampaJyoukenDB(BPNo, Ku, Sisu) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand42.Connection = Me.oConPaint
        Me.OleDbInsertCommand42.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BPNo", System.Data.OleDb.OleDbType.[Double], 0, "BPNo"), New System.Data.OleDb.OleDbParameter("Ku", System.Data.OleDb.OleDbType.VarWChar, 255, "Ku"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu")})
        '
        'OleDbSelectCommand43
        '
        Me.OleDbSelectCommand43.CommandText = "SELECT BPNo, Ku, Sisu FROM BampaJyoukenDB"
        Me.OleDbSelectCommand43.Connection = Me.oConPaint
        '
        'OleDbUpdateCommand42
        '
        Me.OleDbUpdateCommand42.CommandText = "UPDATE BampaJyoukenDB SET BPNo = ?, Ku = ?, Sisu = ? WHERE (BPNo = ?) AND (Ku = ?" & _
        " OR ? IS NULL AND Ku IS NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbUpdateCommand42.Connection = Me.oConPaint
        Me.OleDbUpdateCommand42.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BPNo", System.Data.OleDb.OleDbType.[Double], 0, "BPNo"), New System.Data.OleDb.OleDbParameter("Ku", System.Data.OleDb.OleDbType.VarWChar, 255, "Ku"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_BPNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BPNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Ku", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Ku1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Ku", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbSelectCommand44
        '
        Me.OleDbSelectCommand44.CommandText = "SELECT BPTNo, Colr, Sisu FROM BampaTantaiDB"
        Me.OleDbSelectCommand44.Connection = Me.oConPaint
        '
        'OleDbInsertCommand43
        '
        Me.OleDbInsertCommand43.CommandText = "INSERT INTO BampaTantaiDB(BPTNo, Colr, Sisu) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand43.Connection = Me.oConPaint
        Me.OleDbInsertCommand43.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BPTNo", System.Data.OleDb.OleDbType.[Double], 0, "BPTNo"), New System.Data.OleDb.OleDbParameter("Colr", System.Data.OleDb.OleDbType.VarWChar, 255, "Colr"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu")})
        '
        'OleDbUpdateCommand43
        '
        Me.OleDbUpdateCommand43.CommandText = "UPDATE BampaTantaiDB SET BPTNo = ?, Colr = ?, Sisu = ? WHERE (BPTNo = ?) AND (Col" & _
        "r = ? OR ? IS NULL AND Colr IS NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL" & _
        ")"
        Me.OleDbUpdateCommand43.Connection = Me.oConPaint
        Me.OleDbUpdateCommand43.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BPTNo", System.Data.OleDb.OleDbType.[Double], 0, "BPTNo"), New System.Data.OleDb.OleDbParameter("Colr", System.Data.OleDb.OleDbType.VarWChar, 255, "Colr"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu"), New System.Data.OleDb.OleDbParameter("Original_BPTNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BPTNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Colr", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Colr", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Colr1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Colr", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand43
        '
        Me.OleDbDeleteCommand43.CommandText = "DELETE FROM BampaTantaiDB WHERE (BPTNo = ?) AND (Colr = ? OR ? IS NULL AND Colr I" & _
        "S NULL) AND (Sisu = ? OR ? IS NULL AND Sisu IS NULL)"
        Me.OleDbDeleteCommand43.Connection = Me.oConPaint
        Me.OleDbDeleteCommand43.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BPTNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BPTNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Colr", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Colr", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Colr1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Colr", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBampaTantai
        '
        Me.oleDaBampaTantai.DeleteCommand = Me.OleDbDeleteCommand43
        Me.oleDaBampaTantai.InsertCommand = Me.OleDbInsertCommand43
        Me.oleDaBampaTantai.SelectCommand = Me.OleDbSelectCommand44
        Me.oleDaBampaTantai.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BampaTantaiDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BPTNo", "BPTNo"), New System.Data.Common.DataColumnMapping("Colr", "Colr"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu")})})
        Me.oleDaBampaTantai.UpdateCommand = Me.OleDbUpdateCommand43
        '
        'OleDbSelectCommand45
        '
        Me.OleDbSelectCommand45.CommandText = "SELECT BmpNo, Naiyou, Sagyo, Sisu, Syasyu, Syokusyu FROM BanpaDB"
        Me.OleDbSelectCommand45.Connection = Me.oConPaint
        '
        'OleDbInsertCommand44
        '
        Me.OleDbInsertCommand44.CommandText = "INSERT INTO BanpaDB(BmpNo, Naiyou, Sagyo, Sisu, Syasyu, Syokusyu) VALUES (?, ?, ?" & _
        ", ?, ?, ?)"
        Me.OleDbInsertCommand44.Connection = Me.oConPaint
        Me.OleDbInsertCommand44.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BmpNo", System.Data.OleDb.OleDbType.[Double], 0, "BmpNo"), New System.Data.OleDb.OleDbParameter("Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, "Naiyou"), New System.Data.OleDb.OleDbParameter("Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Sagyo"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu"), New System.Data.OleDb.OleDbParameter("Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syasyu"), New System.Data.OleDb.OleDbParameter("Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syokusyu")})
        '
        'OleDbUpdateCommand44
        '
        Me.OleDbUpdateCommand44.CommandText = resources.GetString("OleDbUpdateCommand44.CommandText")
        Me.OleDbUpdateCommand44.Connection = Me.oConPaint
        Me.OleDbUpdateCommand44.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BmpNo", System.Data.OleDb.OleDbType.[Double], 0, "BmpNo"), New System.Data.OleDb.OleDbParameter("Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, "Naiyou"), New System.Data.OleDb.OleDbParameter("Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Sagyo"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu"), New System.Data.OleDb.OleDbParameter("Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syasyu"), New System.Data.OleDb.OleDbParameter("Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syokusyu"), New System.Data.OleDb.OleDbParameter("Original_BmpNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BmpNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand44
        '
        Me.OleDbDeleteCommand44.CommandText = resources.GetString("OleDbDeleteCommand44.CommandText")
        Me.OleDbDeleteCommand44.Connection = Me.oConPaint
        Me.OleDbDeleteCommand44.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BmpNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BmpNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBampaMain
        '
        Me.oleDaBampaMain.DeleteCommand = Me.OleDbDeleteCommand44
        Me.oleDaBampaMain.InsertCommand = Me.OleDbInsertCommand44
        Me.oleDaBampaMain.SelectCommand = Me.OleDbSelectCommand45
        Me.oleDaBampaMain.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BanpaDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BmpNo", "BmpNo"), New System.Data.Common.DataColumnMapping("Naiyou", "Naiyou"), New System.Data.Common.DataColumnMapping("Sagyo", "Sagyo"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu"), New System.Data.Common.DataColumnMapping("Syasyu", "Syasyu"), New System.Data.Common.DataColumnMapping("Syokusyu", "Syokusyu")})})
        Me.oleDaBampaMain.UpdateCommand = Me.OleDbUpdateCommand44
        '
        'oleDaBampaSelect
        '
        Me.oleDaBampaSelect.DeleteCommand = Me.OleDbDeleteCommand45
        Me.oleDaBampaSelect.InsertCommand = Me.OleDbInsertCommand45
        Me.oleDaBampaSelect.SelectCommand = Me.OleDbSelectCommand46
        Me.oleDaBampaSelect.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "BanpaDB", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("BmpNo", "BmpNo"), New System.Data.Common.DataColumnMapping("Naiyou", "Naiyou"), New System.Data.Common.DataColumnMapping("Sagyo", "Sagyo"), New System.Data.Common.DataColumnMapping("Sisu", "Sisu"), New System.Data.Common.DataColumnMapping("Syasyu", "Syasyu"), New System.Data.Common.DataColumnMapping("Syokusyu", "Syokusyu")})})
        Me.oleDaBampaSelect.UpdateCommand = Me.OleDbUpdateCommand45
        '
        'OleDbDeleteCommand45
        '
        Me.OleDbDeleteCommand45.CommandText = resources.GetString("OleDbDeleteCommand45.CommandText")
        Me.OleDbDeleteCommand45.Connection = Me.oConPaint
        Me.OleDbDeleteCommand45.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_BmpNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BmpNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand45
        '
        Me.OleDbInsertCommand45.CommandText = "INSERT INTO BanpaDB(BmpNo, Naiyou, Sagyo, Sisu, Syasyu, Syokusyu) VALUES (?, ?, ?" & _
        ", ?, ?, ?)"
        Me.OleDbInsertCommand45.Connection = Me.oConPaint
        Me.OleDbInsertCommand45.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BmpNo", System.Data.OleDb.OleDbType.[Double], 0, "BmpNo"), New System.Data.OleDb.OleDbParameter("Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, "Naiyou"), New System.Data.OleDb.OleDbParameter("Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Sagyo"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu"), New System.Data.OleDb.OleDbParameter("Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syasyu"), New System.Data.OleDb.OleDbParameter("Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syokusyu")})
        '
        'OleDbSelectCommand46
        '
        Me.OleDbSelectCommand46.CommandText = "SELECT BmpNo, Naiyou, Sagyo, Sisu, Syasyu, Syokusyu FROM BanpaDB WHERE (Syasyu = " & _
        "?)"
        Me.OleDbSelectCommand46.Connection = Me.oConPaint
        Me.OleDbSelectCommand46.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syasyu")})
        '
        'OleDbUpdateCommand45
        '
        Me.OleDbUpdateCommand45.CommandText = resources.GetString("OleDbUpdateCommand45.CommandText")
        Me.OleDbUpdateCommand45.Connection = Me.oConPaint
        Me.OleDbUpdateCommand45.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("BmpNo", System.Data.OleDb.OleDbType.[Double], 0, "BmpNo"), New System.Data.OleDb.OleDbParameter("Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, "Naiyou"), New System.Data.OleDb.OleDbParameter("Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, "Sagyo"), New System.Data.OleDb.OleDbParameter("Sisu", System.Data.OleDb.OleDbType.[Double], 0, "Sisu"), New System.Data.OleDb.OleDbParameter("Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syasyu"), New System.Data.OleDb.OleDbParameter("Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, "Syokusyu"), New System.Data.OleDb.OleDbParameter("Original_BmpNo", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "BmpNo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Naiyou1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Naiyou", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sagyo1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sagyo", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Sisu1", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Sisu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syasyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syasyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Syokusyu1", System.Data.OleDb.OleDbType.VarWChar, 255, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Syokusyu", System.Data.DataRowVersion.Original, Nothing)})
        '
        'oleDaBampaFile
        '
        Me.oleDaBampaFile.DeleteCommand = Me.OleDbDeleteCommand46
        Me.oleDaBampaFile.InsertCommand = Me.OleDbInsertCommand46
        Me.oleDaBampaFile.SelectCommand = Me.OleDbSelectCommand47
    End Sub 'Method: InitializeComponentPart9

End Class 'Class: frmMain
