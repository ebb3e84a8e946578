Option Strict Off
Option Explicit On

Partial Public Class DsPrintM
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDPNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.BDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDPNoNull()
            Me(Me.tableDP.BDPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBnoNull() As Boolean
            Return Me.IsNull(Me.tableDP.BnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBnoNull()
            Me(Me.tableDP.BnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBNoNull() As Boolean
            Return Me.IsNull(Me.tableDP.BBNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBNoNull()
            Me(Me.tableDP.BBNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBbuiNull() As Boolean
            Return Me.IsNull(Me.tableDP.BbuiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBbuiNull()
            Me(Me.tableDP.BbuiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBkosuNull() As Boolean
            Return Me.IsNull(Me.tableDP.BkosuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBkosuNull()
            Me(Me.tableDP.BkosuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBktinNull() As Boolean
            Return Me.IsNull(Me.tableDP.BktinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBktinNull()
            Me(Me.tableDP.BktinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSBuiNull() As Boolean
            Return Me.IsNull(Me.tableDP.BSBuiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSBuiNull()
            Me(Me.tableDP.BSBuiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSGNull() As Boolean
            Return Me.IsNull(Me.tableDP.BSGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSGNull()
            Me(Me.tableDP.BSGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSisuNull() As Boolean
            Return Me.IsNull(Me.tableDP.BSisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSisuNull()
            Me(Me.tableDP.BSisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtnkaNull() As Boolean
            Return Me.IsNull(Me.tableDP.BtnkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtnkaNull()
            Me(Me.tableDP.BtnkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuhinNull() As Boolean
            Return Me.IsNull(Me.tableDP.BuhinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuhinNull()
            Me(Me.tableDP.BuhinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBuhinBGNull() As Boolean
            Return Me.IsNull(Me.tableDP.BuhinBGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBuhinBGNull()
            Me(Me.tableDP.BuhinBGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSzeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableDP.SzeiGakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSzeiGakuNull()
            Me(Me.tableDP.SzeiGakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBSortNull() As Boolean
            Return Me.IsNull(Me.tableDP.BSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBSortNull()
            Me(Me.tableDP.BSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSortNull() As Boolean
            Return Me.IsNull(Me.tableDP.PSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSortNull()
            Me(Me.tableDP.PSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBNo_ANull() As Boolean
            Return Me.IsNull(Me.tableDP.BBNo_AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBNo_ANull()
            Me(Me.tableDP.BBNo_AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBBNo_BNull() As Boolean
            Return Me.IsNull(Me.tableDP.BBNo_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBBNo_BNull()
            Me(Me.tableDP.BBNo_BColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DP_aRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DP_aRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DP_aRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DP_aRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub DPRowChangeEventHandler(ByVal sender As Object, ByVal e As DPRowChangeEvent)
    
    Public Delegate Sub DP_aRowChangeEventHandler(ByVal sender As Object, ByVal e As DP_aRowChangeEvent)
End Class

Namespace DsPrintMTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DTA_PrintM1
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DP_a"
            tableMapping.ColumnMappings.Add("Dno", "Dno")
            tableMapping.ColumnMappings.Add("Azukari", "Azukari")
            tableMapping.ColumnMappings.Add("Bssum", "Bssum")
            tableMapping.ColumnMappings.Add("DMemo", "DMemo")
            tableMapping.ColumnMappings.Add("Gsum", "Gsum")
            tableMapping.ColumnMappings.Add("Hdai", "Hdai")
            tableMapping.ColumnMappings.Add("HZSum", "HZSum")
            tableMapping.ColumnMappings.Add("Knebiki", "Knebiki")
            tableMapping.ColumnMappings.Add("Knebikiritu", "Knebikiritu")
            tableMapping.ColumnMappings.Add("Kssum", "Kssum")
            tableMapping.ColumnMappings.Add("NebikiGSum", "NebikiGSum")
            tableMapping.ColumnMappings.Add("PaintBump", "PaintBump")
            tableMapping.ColumnMappings.Add("PaintSum", "PaintSum")
            tableMapping.ColumnMappings.Add("PaintZairyo", "PaintZairyo")
            tableMapping.ColumnMappings.Add("PRate", "PRate")
            tableMapping.ColumnMappings.Add("Rrate", "Rrate")
            tableMapping.ColumnMappings.Add("Sday", "Sday")
            tableMapping.ColumnMappings.Add("Ssum", "Ssum")
            tableMapping.ColumnMappings.Add("Sum", "Sum")
            tableMapping.ColumnMappings.Add("Szei", "Szei")
            tableMapping.ColumnMappings.Add("ZKomiSum", "ZKomiSum")
            tableMapping.ColumnMappings.Add("KDPNo", "KDPNo")
            tableMapping.ColumnMappings.Add("KJNo", "KJNo")
            tableMapping.ColumnMappings.Add("Eg", "Eg")
            tableMapping.ColumnMappings.Add("IroNo", "IroNo")
            tableMapping.ColumnMappings.Add("IroSyurui", "IroSyurui")
            tableMapping.ColumnMappings.Add("Jyusyo1", "Jyusyo1")
            tableMapping.ColumnMappings.Add("Jyusyo2", "Jyusyo2")
            tableMapping.ColumnMappings.Add("KaisyaJ1", "KaisyaJ1")
            tableMapping.ColumnMappings.Add("KaisyaJ2", "KaisyaJ2")
            tableMapping.ColumnMappings.Add("KaisyaN", "KaisyaN")
            tableMapping.ColumnMappings.Add("KaisyaPost", "KaisyaPost")
            tableMapping.ColumnMappings.Add("Katasiki", "Katasiki")
            tableMapping.ColumnMappings.Add("KataSitei", "KataSitei")
            tableMapping.ColumnMappings.Add("KKubun", "KKubun")
            tableMapping.ColumnMappings.Add("Koukinou", "Koukinou")
            tableMapping.ColumnMappings.Add("KS", "KS")
            tableMapping.ColumnMappings.Add("Meka", "Meka")
            tableMapping.ColumnMappings.Add("Namae", "Namae")
            tableMapping.ColumnMappings.Add("NyuDay", "NyuDay")
            tableMapping.ColumnMappings.Add("Post", "Post")
            tableMapping.ColumnMappings.Add("Ruibetu", "Ruibetu")
            tableMapping.ColumnMappings.Add("SNo", "SNo")
            tableMapping.ColumnMappings.Add("Soukou", "Soukou")
            tableMapping.ColumnMappings.Add("Syajyu", "Syajyu")
            tableMapping.ColumnMappings.Add("Syamei", "Syamei")
            tableMapping.ColumnMappings.Add("SyataiNo", "SyataiNo")
            tableMapping.ColumnMappings.Add("Syonendo", "Syonendo")
            tableMapping.ColumnMappings.Add("Touroku", "Touroku")
            tableMapping.ColumnMappings.Add("Yuko", "Yuko")
            tableMapping.ColumnMappings.Add("BDPNo", "BDPNo")
            tableMapping.ColumnMappings.Add("Bno", "Bno")
            tableMapping.ColumnMappings.Add("BBNo", "BBNo")
            tableMapping.ColumnMappings.Add("Bbui", "Bbui")
            tableMapping.ColumnMappings.Add("Bkosu", "Bkosu")
            tableMapping.ColumnMappings.Add("Bktin", "Bktin")
            tableMapping.ColumnMappings.Add("BSBui", "BSBui")
            tableMapping.ColumnMappings.Add("BSG", "BSG")
            tableMapping.ColumnMappings.Add("BSisu", "BSisu")
            tableMapping.ColumnMappings.Add("Btnka", "Btnka")
            tableMapping.ColumnMappings.Add("Buhin", "Buhin")
            tableMapping.ColumnMappings.Add("BuhinBG", "BuhinBG")
            tableMapping.ColumnMappings.Add("SzeiGaku", "SzeiGaku")
            tableMapping.ColumnMappings.Add("BSort", "BSort")
            tableMapping.ColumnMappings.Add("PSort", "PSort")
            tableMapping.ColumnMappings.Add("BBNo_A", "BBNo_A")
            tableMapping.ColumnMappings.Add("BBNo_B", "BBNo_B")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CNN_CP_NewFile
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT DP.Dno, DP.Azukari, DP.Bssum, DP.DMemo, DP.Gsum, DP.Hdai, DP.HZSum, DP.Kn"& _ 
                "ebiki, DP.Knebikiritu, DP.Kssum, DP.NebikiGSum, DP.PaintBump, DP.PaintSum, DP.P"& _ 
                "aintZairyo, DP.PRate, DP.Rrate, DP.Sday, DP.Ssum, DP.[Sum], DP.Szei, DP.ZKomiSum"& _ 
                ", tbl_KJ.KDPNo, tbl_KJ.KJNo, tbl_KJ.Eg, tbl_KJ.IroNo, tbl_KJ.IroSyurui, tbl_KJ.J"& _ 
                "yusyo1, tbl_KJ.Jyusyo2, tbl_KJ.KaisyaJ1, tbl_KJ.KaisyaJ2, tbl_KJ.KaisyaN, tbl_KJ"& _ 
                ".KaisyaPost, tbl_KJ.Katasiki, tbl_KJ.KataSitei, tbl_KJ.KKubun, tbl_KJ.Koukinou, "& _ 
                "tbl_KJ.KS, tbl_KJ.Meka, tbl_KJ.Namae, tbl_KJ.NyuDay, tbl_KJ.Post, tbl_KJ.Ruibetu"& _ 
                ", tbl_KJ.SNo, tbl_KJ.Soukou, tbl_KJ.Syajyu, tbl_KJ.Syamei, tbl_KJ.SyataiNo, tbl_K"& _ 
                "J.Syonendo, tbl_KJ.Touroku, tbl_KJ.Yuko, Tbl_BKN_SS.BDPNo, Tbl_BKN_SS.Bno, Tbl_B"& _ 
                "KN_SS.BBNo, Tbl_BKN_SS.Bbui, Tbl_BKN_SS.Bkosu, Tbl_BKN_SS.Bktin, Tbl_BKN_SS.BSBu"& _ 
                "i, Tbl_BKN_SS.BSG, Tbl_BKN_SS.BSisu, Tbl_BKN_SS.Btnka, Tbl_BKN_SS.Buhin, Tbl_BKN"& _ 
                "_SS.BuhinBG, DP.SzeiGaku, DP.BSort, DP.PSort, Tbl_BKN_SS.BBNo_A, Tbl_BKN_SS.BBNo"& _ 
                "_B FROM ((DP INNER JOIN tbl_KJ ON DP.Dno = tbl_KJ.KDPNo) INNER JOIN Tbl_BKN_SS O"& _ 
                "N DP.Dno = Tbl_BKN_SS.BDPNo) ORDER BY Tbl_BKN_SS.BBNo_A, Tbl_BKN_SS.BBNo_B"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillPrintM1(ByVal dataTable As DsPrintM.DP_aDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataPrintM1() As DsPrintM.DP_aDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPrintM.DP_aDataTable = New DsPrintM.DP_aDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
