Namespace DsFile_NameTableAdapters

    '''<summary>
    '''ファイル一覧 (tbl_File) をスケジュール用に読み込む
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class ta_tblFileName
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use and shared by both Fill methods. Each call swaps in its own
        ''' SelectCommand before filling.
        ''' </summary>
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        ''' <summary>
        ''' Created empty on first use and bound to both commands, so its ConnectionString must be
        ''' set through this Friend property before the first Fill. Opening a connection without one
        ''' fails.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' Built lazily by InitCommandCollection. Index 0 backs FillByScheInOutIn and index 1 backs
        ''' FillByScheInOutOut.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' ClearBeforeFill starts True, so each Fill replaces the table's rows. Setting it False
        ''' lets several queries append into one table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' The OLE DB provider binds each ? by position, not by name, so parameters must be added
        ''' in the order of the ? marks. The Fill methods set them by index 0 and 1.
        ''' </summary>
        Private Sub InitCommandCollection()
            Const sel As String = "SELECT FileNo, FileName, FileAdress, FileDate, FileTourokuNo, FileCarName, FileKout"& _ 
                "in, FileBuhin, FileTosou, FileGoukei, FileInDay, FileOutDay, FileKokyakuName FRO"& _ 
                "M tbl_File"
            ' The upper bound 1 gives a two-element array, indexes 0 and 1.
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            '月の初日以降に出庫し、月の末日までに入庫したもの (その月に在庫するもの)
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Overlap test for a range from the 1st to the 30th. A file in on the 25th of the
            ' previous month and out on the 2nd matches, since the 2nd >= the 1st and the 25th <=
            ' the 30th. A file out before the 1st does not match.
            Me._commandCollection(0).CommandText = sel & " WHERE (FileOutDay >= ?) AND (FileInDay <= ?)"
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FileOutDay", Global.System.Data.OleDb.OleDbType.DBDate, 0, "FileOutDay"))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FileInDay", Global.System.Data.OleDb.OleDbType.DBDate, 0, "FileInDay"))
            '月の初日から末日までに出庫するもの
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' BETWEEN includes both ends, so a file going out on the last day of the range is
            ' returned. Both parameters map to the FileOutDay column.
            Me._commandCollection(1).CommandText = sel & " WHERE (FileOutDay BETWEEN ? AND ?)"
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FileOutDay", Global.System.Data.OleDb.OleDbType.DBDate, 0, "FileOutDay"))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("FileOutDay1", Global.System.Data.OleDb.OleDbType.DBDate, 0, "FileOutDay"))
        End Sub

        ''' <summary>
        ''' Binds ScheInDay as the lower FileOutDay bound and ScheOutDay as the upper FileInDay
        ''' bound, then fills and returns the number of rows added. The adapter opens a closed
        ''' connection for the fill and closes it again afterwards.
        ''' </summary>
        Public Overloads Overridable Function FillByScheInOutIn(ByVal dataTable As DsFile_Name.tbl_FileDataTable, ByVal ScheInDay As Date, ByVal ScheOutDay As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ScheInDay, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ScheOutDay, Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Same steps using command 1. Here both arguments bound FileOutDay, so only files going
        ''' out inside the range are returned.
        ''' </summary>
        Public Overloads Overridable Function FillByScheInOutOut(ByVal dataTable As DsFile_Name.tbl_FileDataTable, ByVal ScheInDay As Date, ByVal ScheOutDay As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ScheInDay, Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ScheOutDay, Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
