' stand-in: System.Data.OleDb parameters (Jet / OLE DB); values are bound by position ("?") on SQLite.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits DbParameter

        Private m_name As String = ""
        Private m_type As OleDbType = OleDbType.VarWChar
        Private m_typeSet As Boolean
        Private m_size As Integer
        Private m_direction As ParameterDirection = ParameterDirection.Input
        Private m_nullable As Boolean
        Private m_sourceColumn As String = ""
        Private m_nullMapping As Boolean
        Private m_version As DataRowVersion = DataRowVersion.Current
        Private m_value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            m_name = name
            m_value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            m_name = name
            OleDbType = dataType
            m_size = size
            m_sourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            m_direction = direction
            m_nullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            m_version = srcVersion
            m_value = value
        End Sub

        Public Property OleDbType() As OleDbType
            Get
                ' This getter gives VarWChar until a type is set, whatever Value holds; the public
                ' class infers the type from Value when none was set.
                Return m_type
            End Get
            Set(ByVal value As OleDbType)
                m_type = value
                m_typeSet = True
            End Set
        End Property

        ''' <summary>
        ''' The getter maps every type not listed here to String, so BigInt, Currency, Decimal or
        ''' Guid read back as DbType.String in this stub; the public class maps them to Int64,
        ''' Currency, Decimal and Guid.
        ''' </summary>
        Public Overrides Property DbType() As DbType
            Get
                Select Case m_type
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.SmallInt : Return DbType.Int16
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Single : Return DbType.Single
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.DBDate : Return DbType.Date
                    Case OleDbType.Date, OleDbType.DBTimeStamp : Return DbType.DateTime
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int32 : OleDbType = OleDbType.Integer
                    Case DbType.Int16 : OleDbType = OleDbType.SmallInt
                    Case DbType.Double : OleDbType = OleDbType.Double
                    Case DbType.Single : OleDbType = OleDbType.Single
                    Case DbType.Boolean : OleDbType = OleDbType.Boolean
                    Case DbType.Date : OleDbType = OleDbType.DBDate
                    ' DbType.DateTime becomes OleDbType.Date in this stub, whereas the public
                    ' class uses DBTimeStamp; Int64, Decimal and the other unlisted types all fall
                    ' to VarWChar here.
                    Case DbType.DateTime : OleDbType = OleDbType.Date
                    Case Else : OleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            m_type = OleDbType.VarWChar
            m_typeSet = False
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return m_direction
            End Get
            Set(ByVal value As ParameterDirection)
                m_direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return m_nullable
            End Get
            Set(ByVal value As Boolean)
                m_nullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return m_name
            End Get
            Set(ByVal value As String)
                m_name = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return m_size
            End Get
            Set(ByVal value As Integer)
                m_size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return m_sourceColumn
            End Get
            Set(ByVal value As String)
                m_sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return m_nullMapping
            End Get
            Set(ByVal value As Boolean)
                m_nullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return m_version
            End Get
            Set(ByVal value As DataRowVersion)
                m_version = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                m_value = value
            End Set
        End Property

        ' Jet の値の扱い: Yes/No は -1/0、DBDate は日付だけ、Single は表示どおりの値で比べる
        Friend Function JetValue() As Object
            Dim v As Object = m_value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is Boolean Then Return If(CBool(v), -1L, 0L)
            If m_typeSet AndAlso m_type = OleDbType.Boolean AndAlso Not TypeOf v Is String Then
                Return If(Convert.ToBoolean(v), -1L, 0L)
            End If
            ' For example, 0.1F gives "0.1" under "R" and so the Double 0.1, rather than the
            ' widened 0.100000001490116.
            If TypeOf v Is Single Then Return Double.Parse(CSng(v).ToString("R", Globalization.CultureInfo.InvariantCulture), Globalization.CultureInfo.InvariantCulture)
            If TypeOf v Is Decimal Then Return CDbl(v)
            If TypeOf v Is DateTime Then
                Dim d As DateTime = CDate(v)
                If m_type = OleDbType.DBDate Then d = d.Date
                Return d.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            End If
            Return v
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_list As New List(Of OleDbParameter)

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return m_list(index)
            End Get
            Set(ByVal value As OleDbParameter)
                m_list(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' An unknown name makes IndexOf return -1, so List throws
                ' ArgumentOutOfRangeException here and in every other lookup by name below; the
                ' public class throws IndexOutOfRangeException.
                Return m_list(IndexOf(parameterName))
            End Get
            Set(ByVal value As OleDbParameter)
                m_list(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            m_list.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            ' This stub stores Nothing, and also a parameter that already belongs to another
            ' collection; the public class throws ArgumentNullException or ArgumentException for
            ' these.
            m_list.Add(CType(value, OleDbParameter))
            Return m_list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As OleDbParameter In values
                m_list.Add(p)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_list.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return m_list.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(m_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return m_list.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_list.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return m_list(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return m_list(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return m_list.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            ' Only an exact, case-sensitive match is found here; the public class also falls back
            ' to a case-insensitive match.
            Return m_list.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            m_list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            m_list.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            m_list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            m_list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            m_list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            m_list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return CType(m_list, ICollection).SyncRoot
            End Get
        End Property
    End Class

End Namespace
