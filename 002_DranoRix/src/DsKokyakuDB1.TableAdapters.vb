Namespace DsKokyakuDB1TableAdapters

    '''<summary>
    '''顧客情報 (Kokyaku_Jyouhou) を読み込む
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class Kokyaku_JyouhouTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built together with its SELECT on the first Adapter access. The query text then stays
        ''' fixed for the adapter's lifetime.
        ''' </summary>
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Created empty on first use. Its ConnectionString must be set through this Friend
        ''' property before Fill, because the adapter cannot open a connection without one.
        ''' </summary>
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                End If
                Return Me._connection
            End Get
        End Property

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
                    Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
                    ' The command holds this same connection object, so a connection string set
                    ' after the adapter is built still takes effect at Fill time.
                    Me._adapter.SelectCommand.Connection = Me.Connection
                    ' Memo is bracketed because MEMO is also a Jet SQL data type name.
                    Me._adapter.SelectCommand.CommandText = "SELECT KNo, KaisyaN, KaisyaPost, KaisyaJ1, KaisyaJ2, KaisyaTEL, KaisyaFAX, Kaisya"& _ 
                        "Cell, Namae, Post, Jyusyo1, Jyusyo2, TEL, FAX, Cell, KKubun, [Memo] FROM Kokyaku"& _ 
                        "_Jyouhou"
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Unlike the file adapter, there is no ClearBeforeFill switch: the table is emptied on
        ''' every call. With no WHERE clause every customer row is loaded, and the return value is
        ''' the number of rows added.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As DsKokyakuDB1.Kokyaku_JyouhouDataTable) As Integer
            dataTable.Clear
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class

    '''<summary>
    '''車両情報 (Kokyaku_Syaryou) を読み込む
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class Kokyaku_SyaryouTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Each adapter class keeps its own connection, so configuring the customer adapter's
        ''' connection leaves this one unset.
        ''' </summary>
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Public Sub New()
            MyBase.New
        End Sub

        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                End If
                Return Me._connection
            End Get
        End Property

        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
                    Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
                    Me._adapter.SelectCommand.Connection = Me.Connection
                    ' Reads every vehicle row, including the parts-data name columns that KokyakuT
                    ' in Module1 mirrors field for field.
                    Me._adapter.SelectCommand.CommandText = "SELECT SNo, KNo, Syonendo, Katasiki, SyataiNo, Meka, Syamei, Touroku, Eg, Syajyu"& _ 
                        ", KataSitei, Ruibetu, Yuko, IroNo, IroSyurui, Koukinou, Bikou, NyuDay, Soukou, d"& _ 
                        "at_Maka, sD_Maka, dat_Syasyu, sD_Syasyu, sD_Syaryou, sD_SyaryouID FROM Kokyaku_S"& _ 
                        "yaryou"
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Clears the table, loads every Kokyaku_Syaryou row and returns how many were added.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As DsKokyakuDB1.Kokyaku_SyaryouDataTable) As Integer
            dataTable.Clear
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
