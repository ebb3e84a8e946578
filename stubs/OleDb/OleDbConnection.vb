' stand-in: System.Data.OleDb (Jet / OLE DB). Mono's System.Data.OleDb throws NotImplementedException.
' The connection hands the work on to SQLite (Mono.Data.Sqlite): the "Data Source" .mdb is an SQLite file.
' A connection with Extended Properties "text" (Jet's text driver) names a folder of delimited files.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private m_connectionString As String = ""
        Private m_state As ConnectionState = ConnectionState.Closed
        Private m_sqlite As SqliteConnection
        Private ReadOnly m_readers As New List(Of DbDataReader)

        Public Sub New()
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return m_connectionString
            End Get
            Set(ByVal value As String)
                m_connectionString = If(value, "")
            End Set
        End Property

        Private Function Setting(ByVal name As String) As String
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = m_connectionString
            Dim v As Object = Nothing
            If b.TryGetValue(name, v) Then Return CStr(v)
            Return ""
        End Function

        ' Jet のパス (\ 区切り) をこの機械のパスにする
        Friend ReadOnly Property FilePath() As String
            Get
                Return Setting("Data Source").Replace("\"c, "/"c)
            End Get
        End Property

        ' Jet のテキスト ドライバ (Extended Properties="text;...")
        Friend ReadOnly Property IsText() As Boolean
            Get
                Return Setting("Extended Properties").ToLowerInvariant().Contains("text")
            End Get
        End Property

        Friend ReadOnly Property HasHeader() As Boolean
            Get
                Return Not Setting("Extended Properties").ToLowerInvariant().Replace(" ", "").Contains("hdr=no")
            End Get
        End Property

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return m_sqlite
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Setting("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return m_state
            End Get
        End Property

        ''' <summary>
        ''' Only Data Source and Extended Properties are read. The Provider keyword, which real OLE
        ''' DB needs, is ignored, and so is any other setting.
        ''' </summary>
        Public Overrides Sub Open()
            If m_state = ConnectionState.Open Then
                Throw New InvalidOperationException("接続は既に開いています。")
            End If
            If IsText Then
                If Not IO.Directory.Exists(FilePath) Then
                    Throw New OleDbException("'" & DataSource & "' は有効なパスではありません。")
                End If
            Else
                If Not IO.File.Exists(FilePath) Then
                    Throw New OleDbException("ファイル '" & DataSource & "' が見つかりませんでした。")
                End If
                m_sqlite = New SqliteConnection("Data Source=" & FilePath & ";Version=3;Pooling=False;FailIfMissing=True")
                m_sqlite.Open()
            End If
            m_state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            For Each r As DbDataReader In m_readers.ToArray()
                r.Close()
            Next
            m_readers.Clear()
            If m_sqlite IsNot Nothing Then
                m_sqlite.Close()
                m_sqlite.Dispose()
                m_sqlite = Nothing
            End If
            m_state = ConnectionState.Closed
        End Sub

        Friend Sub AddReader(ByVal r As DbDataReader)
            m_readers.Add(r)
        End Sub

        Friend Sub RemoveReader(ByVal r As DbDataReader)
            m_readers.Remove(r)
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Transactions are refused here, while OleDbConnection over Jet supports BeginTransaction.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbException
        Inherits DbException

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
