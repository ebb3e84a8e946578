' stand-in: System.Data.OleDb commands (Jet / OLE DB). The Jet SQL the programs use ([..] quoting,
' "?" parameters, nested joins) runs on SQLite as it is; Jet's text driver reads the delimited file.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private m_text As String = ""
        Private m_connection As OleDbConnection
        Private ReadOnly m_parameters As New OleDbParameterCollection()
        Private m_type As CommandType = CommandType.Text
        Private m_timeout As Integer = 30
        Private m_rowSource As UpdateRowSource = UpdateRowSource.None

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            m_text = cmdText
            m_connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return m_text
            End Get
            Set(ByVal value As String)
                m_text = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return m_timeout
            End Get
            Set(ByVal value As Integer)
                m_timeout = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return m_type
            End Get
            Set(ByVal value As CommandType)
                m_type = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return m_connection
            End Get
            Set(ByVal value As OleDbConnection)
                m_connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return m_connection
            End Get
            Set(ByVal value As DbConnection)
                m_connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return m_parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return m_parameters
            End Get
        End Property

        ''' <summary>
        ''' No transaction is kept. The getter always gives null and a transaction that is set is
        ''' dropped, unlike OleDbCommand, which runs under the transaction it is given.
        ''' </summary>
        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return m_rowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                m_rowSource = value
            End Set
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Private Function OpenConnection() As OleDbConnection
            If m_connection Is Nothing OrElse m_connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader には、開いた接続が必要です。")
            End If
            Return m_connection
        End Function

        ''' <summary>
        ''' Only the text and the parameter values reach SQLite. CommandTimeout and CommandType are
        ''' never applied, so a StoredProcedure or TableDirect command runs its text as plain SQL,
        ''' unlike OleDb.
        ''' </summary>
        Private Function SqliteCommand() As SqliteCommand
            Dim cmd As New SqliteCommand(m_text, OpenConnection().Sqlite)
            For Each p As OleDbParameter In m_parameters
                Dim sp As New SqliteParameter()
                sp.Value = p.JetValue()
                cmd.Parameters.Add(sp)
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = SqliteCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As DbDataReader = ExecuteReader()
                If r.Read() Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cn As OleDbConnection = OpenConnection()
            Dim inner As DbDataReader
            If cn.IsText Then
                inner = ReadDelimited(cn).CreateDataReader()
            Else
                inner = SqliteCommand().ExecuteReader(behavior And Not CommandBehavior.CloseConnection)
            End If
            Return New OleDbDataReader(inner, cn, (behavior And CommandBehavior.CloseConnection) <> 0)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' Jet のテキスト ドライバ: SELECT * FROM [ファイル名] を区切りファイルから読む
        Private Function ReadDelimited(ByVal cn As OleDbConnection) As DataTable
            ' Only the table name after FROM is used, so a column list always returns every
            ' column. Anything after the name, such as a WHERE clause that Jet's text driver would
            ' apply, makes the match fail or becomes part of the file name.
            Dim m As Match = Regex.Match(m_text, "FROM\s+\[?([^\]]+?)\]?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New OleDbException("テキスト ドライバで扱えない SQL です: " & m_text)
            Dim path As String = IO.Path.Combine(cn.FilePath, m.Groups(1).Value.Replace("#"c, "."c))
            Dim bytes As Byte() = IO.File.ReadAllBytes(path)
            Dim content As String
            Try
                content = New Text.UTF8Encoding(False, True).GetString(bytes)
            Catch ex As Text.DecoderFallbackException
                content = Text.Encoding.GetEncoding(932).GetString(bytes)
            End Try
            Dim dt As New DataTable(m.Groups(1).Value)
            Dim first As Boolean = True
            For Each line As String In content.TrimStart(ChrW(&HFEFF)).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As List(Of String) = SplitLine(line)
                ' Every column is a String and the comma is the only delimiter. Jet's text driver
                ' would honour schema.ini and guess column types from the rows, but this code does
                ' neither.
                While dt.Columns.Count < fields.Count
                    dt.Columns.Add("F" & (dt.Columns.Count + 1), GetType(String))
                End While
                If first AndAlso cn.HasHeader Then
                    For i As Integer = 0 To fields.Count - 1
                        dt.Columns(i).ColumnName = fields(i)
                    Next
                Else
                    Dim row As DataRow = dt.NewRow()
                    For i As Integer = 0 To fields.Count - 1
                        If fields(i) <> "" Then row(i) = fields(i)
                    Next
                    dt.Rows.Add(row)
                End If
                first = False
            Next
            Return dt
        End Function

        Private Shared Function SplitLine(ByVal line As String) As List(Of String)
            Dim fields As New List(Of String)
            Dim sb As New Text.StringBuilder()
            Dim quoted As Boolean = False
            Dim i As Integer = 0
            While i < line.Length
                Dim c As Char = line(i)
                If quoted Then
                    If c = """"c AndAlso i + 1 < line.Length AndAlso line(i + 1) = """"c Then
                        sb.Append(c) : i += 1
                    ElseIf c = """"c Then
                        quoted = False
                    Else
                        sb.Append(c)
                    End If
                ElseIf c = """"c Then
                    quoted = True
                ElseIf c = ","c Then
                    fields.Add(sb.ToString()) : sb.Length = 0
                Else
                    sb.Append(c)
                End If
                i += 1
            End While
            fields.Add(sb.ToString())
            Return fields
        End Function
    End Class

End Namespace
