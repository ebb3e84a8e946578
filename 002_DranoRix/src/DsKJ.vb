Partial Class DsKJ
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_KJRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' This is the typed table that owns the row. Columns are reached through its xxxColumn
        ''' properties, which its InitVars reassigns, so the row always reads the table's current
        ''' DataColumn objects.
        ''' </summary>
        Private tabletbl_KJ As tbl_KJDataTable
        
        ''' <summary>
        ''' DebuggerNonUserCode is applied here and on each member below. A debugger using Just My
        ''' Code steps over these bodies, so an exception thrown inside one is reported at the
        ''' caller's line rather than inside this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Me.Table is only set once the base constructor has attached the builder's table, so
            ' the cast below must come after this call.
            MyBase.New(rb)
            ' The table reference is cast and cached once, so every accessor reads its DataColumn
            ' through it instead of looking columns up by name. The cast holds because the shown
            ' code builds tbl_KJRow only in tbl_KJDataTable.NewRowFromBuilder. Rows are therefore
            ' obtained from Newtbl_KJRow or NewRow on that table, not by calling this Friend
            ' constructor directly.
            Me.tabletbl_KJ = CType(Me.Table,tbl_KJDataTable)
        End Sub
        
        ''' <summary>
        ''' Every nullable column below follows this shape. The getter throws for DBNull, the setter
        ''' stores the value as given, and an IsXNull/SetXNull pair further down tests and clears
        ''' the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bikou() As String
            Get
                ' Only InvalidCastException is caught. Any other failure from the indexer passes
                ' through unwrapped, such as reading a deleted row or a row already removed from
                ' its table. Callers therefore cannot rely on StrongTypingException alone.
                Try 
                    ' When the column holds DBNull, CType throws InvalidCastException. That
                    ' exception is rethrown as StrongTypingException with the original kept as the
                    ' inner exception, and the message states that the column's value in tbl_KJ is
                    ' DBNull. The getter never returns Nothing or an empty string for a missing
                    ' value, so call IsBikouNull first when the value may be absent.
                    Return CType(Me(Me.tabletbl_KJ.BikouColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException. A caller's Catch for
                    ' DataException receives it, while a Catch for InvalidCastException around the
                    ' property read no longer does.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' On a row that belongs to the table, a set raises the table's RowChanging and
                ' RowChanged. The table forwards these as tbl_KJRowChanging and tbl_KJRowChanged
                ' when handlers are attached. Between BeginEdit and EndEdit the row events wait
                ' until EndEdit.
                Me(Me.tabletbl_KJ.BikouColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cell and KaisyaCell are separate columns with separate null states. Writing or clearing
        ''' one never touches the other, and each must be tested with its own Is...Null function.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell() As String
            Get
                Try 
                    ' The indexer reads the row's default version. That is the proposed value
                    ' while an edit started by BeginEdit is open, and the current value otherwise.
                    ' A value set inside an edit is therefore visible here before EndEdit.
                    Return CType(Me(Me.tabletbl_KJ.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Cell' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Conversion to the column's DataType, any column limits and the change events all
                ' happen inside the DataRow indexer, not in this property. Validation changes
                ' therefore belong on the table's columns.
                Me(Me.tabletbl_KJ.CellColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dat_Maka and sD_Maka are distinct String columns. Nothing in this class copies, compares
        ''' or links them, so keeping them consistent is left to the calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dat_Maka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.dat_MakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'dat_Maka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit this value goes only to the proposed version. CancelEdit
                ' discards it and the getter returns the earlier value again, while EndEdit makes
                ' it current.
                Me(Me.tabletbl_KJ.dat_MakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dat_Syasyu() As String
            Get
                Try 
                    ' For a String column, CType hands back the stored string itself. An empty
                    ' string set earlier comes back as an empty string and does not trigger the
                    ' DBNull exception.
                    Return CType(Me(Me.tabletbl_KJ.dat_SyasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'dat_Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' On a row that was Unchanged, this write makes it Modified. RejectChanges then
                ' restores the old dat_Syasyu value, while AcceptChanges makes the new one the
                ' original.
                Me(Me.tabletbl_KJ.dat_SyasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Eg() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.EgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Eg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The property is typed String, so DBNull.Value cannot be assigned through it.
                ' SetEgNull is the member this class offers for clearing the field.
                Me(Me.tabletbl_KJ.EgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FAX and KaisyaFAX map to different DataColumn objects. A missing value in one says
        ''' nothing about the other, so test IsFAXNull and IsKaisyaFAXNull separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    ' The indexer is given the DataColumn object, not a name string. A change to
                    ' the column's ColumnName does not affect this lookup.
                    Return CType(Me(Me.tabletbl_KJ.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'FAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroNo() As String
            Get
                Try 
                    ' Although the name ends in No, this column is read as String, unlike KJNo,
                    ' KNo and SNo, which are Double. Text such as "007" is returned exactly as
                    ' stored, with no numeric parsing.
                    Return CType(Me(Me.tabletbl_KJ.IroNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'IroNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.IroNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IroSyurui and IroNo are independent columns. Clearing one with its Set...Null method
        ''' leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IroSyurui() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.IroSyuruiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'IroSyurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.IroSyuruiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo1() As String
            Get
                Try 
                    ' Jyusyo1 and Jyusyo2 are stored and null-checked separately. Code that joins
                    ' them must test IsJyusyo1Null and IsJyusyo2Null each time, since either
                    ' getter can throw while the other succeeds.
                    Return CType(Me(Me.tabletbl_KJ.Jyusyo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Jyusyo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.Jyusyo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.Jyusyo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Jyusyo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.Jyusyo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaCell() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KaisyaCellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaCell' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The row-change event args carry only the row and the action, not the column. A
                ' handler cannot tell from them that KaisyaCell was the column written.
                Me(Me.tabletbl_KJ.KaisyaCellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KaisyaFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaFAX' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KaisyaFAXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KaisyaJ1 and KaisyaJ2 are split the same way as Jyusyo1 and Jyusyo2. They are two String
        ''' columns with independent null states, read and cleared by separate members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KaisyaJ1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaJ1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KaisyaJ1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KaisyaJ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaJ2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KaisyaJ2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaN() As String
            Get
                Try 
                    ' A new row's columns start as DBNull unless a DataColumn has a DefaultValue
                    ' set. Reading KaisyaN on a fresh row that never had it assigned therefore
                    ' throws here.
                    Return CType(Me(Me.tabletbl_KJ.KaisyaNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KaisyaNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaPost() As String
            Get
                Try 
                    ' KaisyaPost and Post are unrelated in this class, and no member derives one
                    ' from the other. The same holds for KaisyaTEL and TEL.
                    Return CType(Me(Me.tabletbl_KJ.KaisyaPostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaPost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KaisyaPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KaisyaTEL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KaisyaTELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KaisyaTEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KaisyaTELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Katasiki() As String
            Get
                Try 
                    ' Katasiki and KataSitei each have their own column despite the similar names.
                    ' Both are String, so using the wrong accessor still compiles and simply reads
                    ' the other column.
                    Return CType(Me(Me.tabletbl_KJ.KatasikiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Katasiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KatasikiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KataSitei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KataSiteiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KataSitei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KataSiteiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no IsKJNoNull or SetKJNoNull pair below, because this column cannot hold DBNull
        ''' once the row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KJNo() As Double
            Get
                ' Unlike the other getters, this one has no Try/Catch. KJNoColumn is set
                ' AllowDBNull = false and is the table's unique primary-key column, so a row in
                ' the table always holds a Double here. A row from Newtbl_KJRow that has not had
                ' KJNo assigned still holds DBNull. Reading it then surfaces the raw
                ' InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tabletbl_KJ.KJNoColumn),Double)
            End Get
            Set
                ' KJNo is the key FindByKJNo searches on. On a row already in the table, assigning
                ' a number another row holds throws a ConstraintException, because the dataset
                ' sets EnforceConstraints to true. DBNull is not allowed either, because of
                ' AllowDBNull = false. Changing the value re-keys the row. Example: with rows 1
                ' and 2 present, setting row 2's KJNo to 1 throws; setting it to 3 succeeds, and
                ' FindByKJNo(2) then returns Nothing.
                Me(Me.tabletbl_KJ.KJNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, assigning Nothing to this Boolean property passes False, not DBNull. Nothing
        ''' therefore cannot clear KKubun; SetKKubunNull is needed for that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KKubun() As Boolean
            Get
                Try 
                    ' A Boolean has no third state, so a missing value is visible only through
                    ' IsKKubunNull. The getter throws instead of returning False.
                    Return CType(Me(Me.tabletbl_KJ.KKubunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KKubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Once any value is stored, IsKKubunNull returns False, whether True or False was
                ' stored. Example: on a new row IsKKubunNull is True; after KKubun = False it is
                ' False and the getter returns False.
                Me(Me.tabletbl_KJ.KKubunColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to this Double property passes 0, which is stored as a real value
        ''' rather than as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KNo() As Double
            Get
                Try 
                    ' DBNull is not read as 0; the getter throws. A stored 0 and an unset value
                    ' are therefore distinct, and only IsKNoNull tells them apart.
                    Return CType(Me(Me.tabletbl_KJ.KNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Example: on a fresh row IsKNoNull returns True. After KNo = 0 it returns False
                ' and the getter returns 0. After SetKNoNull it returns True again and the getter
                ' throws.
                Me(Me.tabletbl_KJ.KNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Koukinou() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KoukinouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Koukinou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KoukinouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KS() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.MekaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Meka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.MekaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Memo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.MemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Memo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Namae() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.NamaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Namae' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.NamaeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to this Date property passes the default Date, midnight on 1 January
        ''' of year 1. That is stored as a real value, so IsNyuDayNull then returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NyuDay() As Date
            Get
                Try 
                    ' A missing date is not returned as Date.MinValue or Nothing; the getter
                    ' throws. Check IsNyuDayNull before reading.
                    Return CType(Me(Me.tabletbl_KJ.NyuDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'NyuDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter does no conversion of the Date. Any handling of its Kind or time of
                ' day is left to the DataColumn.
                Me(Me.tabletbl_KJ.NyuDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Post() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.PostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Post' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.PostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ruibetu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.RuibetuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Ruibetu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.RuibetuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_Maka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.sD_MakaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'sD_Maka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.sD_MakaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_Syasyu() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.sD_SyasyuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'sD_Syasyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.sD_SyasyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Double
            Get
                Try 
                    ' SNo, Soukou and Syajyu are stored as Double, not as an integer type. As with
                    ' KNo, a missing value throws instead of reading as 0.
                    Return CType(Me(Me.tabletbl_KJ.SNoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'SNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Double is accepted here, including negative values, NaN and infinities.
                ' Nothing in this setter limits the range of SNo.
                Me(Me.tabletbl_KJ.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soukou() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.SoukouColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Soukou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.SoukouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syajyu() As Double
            Get
                Try 
                    ' CType converts the boxed Double back to Double. A stored value that is not
                    ' DBNull is returned exactly, with no rounding.
                    Return CType(Me(Me.tabletbl_KJ.SyajyuColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Syajyu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.SyajyuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syamei() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.SyameiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Syamei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.SyameiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SyataiNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.SyataiNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'SyataiNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.SyataiNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syonendo() As String
            Get
                Try 
                    ' Syonendo is read as String, so nothing here checks or parses it as a date or
                    ' a number.
                    Return CType(Me(Me.tabletbl_KJ.SyonendoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Syonendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.SyonendoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'TEL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Touroku() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.TourokuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Touroku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.TourokuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yuko() As Date
            Get
                Try 
                    ' As with NyuDay, a missing Yuko date throws instead of yielding a default
                    ' Date.
                    Return CType(Me(Me.tabletbl_KJ.YukoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'Yuko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' NyuDay and Yuko are separate Date columns, and nothing here compares them. Any
                ' ordering rule between the two dates must be checked by the caller.
                Me(Me.tabletbl_KJ.YukoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sD_Syaryou and sD_SyaryouID are separate String columns with separate null flags.
        ''' Setting one does not fill in the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_Syaryou() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.sD_SyaryouColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'sD_Syaryou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.sD_SyaryouColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sD_SyaryouID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.sD_SyaryouIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'sD_SyaryouID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.sD_SyaryouIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KDPNo is String-typed, while KJNo, KNo and SNo are Double. A numeric comparison on KDPNo
        ''' needs an explicit conversion by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDPNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_KJ.KDPNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tbl_KJ' にある列 'KDPNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_KJ.KDPNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBikouNull() As Boolean
            ' IsNull is true only for DBNull. An empty string stored through the Bikou setter
            ' counts as a present value.
            Return Me.IsNull(Me.tabletbl_KJ.BikouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBikouNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this call the Bikou getter
            ' throws until a value is assigned again. On an attached row this raises the same
            ' change events as the setter.
            Me(Me.tabletbl_KJ.BikouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellNull() As Boolean
            ' IsNull reads the same default version as the getter, so during an open edit it
            ' reports the proposed value. A SetCellNull inside BeginEdit already shows as True
            ' here before EndEdit.
            Return Me.IsNull(Me.tabletbl_KJ.CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellNull()
            ' DBNull is written through the same indexer as the setter. On a row in an open edit,
            ' the old value is still recoverable with CancelEdit.
            Me(Me.tabletbl_KJ.CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdat_MakaNull() As Boolean
            ' This check raises no event and leaves RowState unchanged, so it can be called before
            ' every read without side effects.
            Return Me.IsNull(Me.tabletbl_KJ.dat_MakaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdat_MakaNull()
            Me(Me.tabletbl_KJ.dat_MakaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdat_SyasyuNull() As Boolean
            ' On a deleted row this check throws as the getters do, because IsNull has no current
            ' or proposed version to read. It cannot be used to probe deleted rows.
            Return Me.IsNull(Me.tabletbl_KJ.dat_SyasyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdat_SyasyuNull()
            Me(Me.tabletbl_KJ.dat_SyasyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEgNull() As Boolean
            ' The usual guard is If Not row.IsEgNull() Then followed by reading row.Eg. This
            ' avoids the StrongTypingException entirely.
            Return Me.IsNull(Me.tabletbl_KJ.EgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEgNull()
            Me(Me.tabletbl_KJ.EgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tabletbl_KJ.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroNoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.IroNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroNoNull()
            Me(Me.tabletbl_KJ.IroNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIroSyuruiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.IroSyuruiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIroSyuruiNull()
            ' The write goes through the indexer, so a row that was Unchanged becomes Modified.
            ' RejectChanges then brings back the value that was cleared.
            Me(Me.tabletbl_KJ.IroSyuruiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.Jyusyo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo1Null()
            Me(Me.tabletbl_KJ.Jyusyo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyo2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.Jyusyo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyo2Null()
            Me(Me.tabletbl_KJ.Jyusyo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaCellNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaCellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaCellNull()
            ' The resulting row-change event reports the same Change action as an ordinary
            ' assignment. Handlers cannot tell a clear from a normal write by the action alone.
            Me(Me.tabletbl_KJ.KaisyaCellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaFAXNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaFAXNull()
            Me(Me.tabletbl_KJ.KaisyaFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaJ1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ1Null()
            Me(Me.tabletbl_KJ.KaisyaJ1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaJ2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaJ2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaJ2Null()
            Me(Me.tabletbl_KJ.KaisyaJ2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaNNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaNNull()
            Me(Me.tabletbl_KJ.KaisyaNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaPostNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaPostNull()
            Me(Me.tabletbl_KJ.KaisyaPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKaisyaTELNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KaisyaTELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKaisyaTELNull()
            Me(Me.tabletbl_KJ.KaisyaTELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKatasikiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KatasikiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKatasikiNull()
            Me(Me.tabletbl_KJ.KatasikiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKataSiteiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KataSiteiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKataSiteiNull()
            Me(Me.tabletbl_KJ.KataSiteiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKKubunNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KKubunColumn)
        End Function
        
        ''' <summary>
        ''' This restores the unknown state, which neither True nor False can express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKKubunNull()
            ' Example: after KKubun = True and then SetKKubunNull, IsKKubunNull returns True and
            ' reading KKubun throws until a Boolean is assigned again.
            Me(Me.tabletbl_KJ.KKubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this rather than comparing KNo with 0, because the KNo getter throws for DBNull
        ''' instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKNoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKNoNull()
            Me(Me.tabletbl_KJ.KNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKoukinouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KoukinouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKoukinouNull()
            Me(Me.tabletbl_KJ.KoukinouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKSNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKSNull()
            Me(Me.tabletbl_KJ.KSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMekaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.MekaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMekaNull()
            Me(Me.tabletbl_KJ.MekaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.MemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMemoNull()
            Me(Me.tabletbl_KJ.MemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNamaeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.NamaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNamaeNull()
            Me(Me.tabletbl_KJ.NamaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the only way to learn that NyuDay is unset without catching
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNyuDayNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.NyuDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNyuDayNull()
            Me(Me.tabletbl_KJ.NyuDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.PostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostNull()
            Me(Me.tabletbl_KJ.PostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRuibetuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.RuibetuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRuibetuNull()
            Me(Me.tabletbl_KJ.RuibetuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_MakaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.sD_MakaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_MakaNull()
            Me(Me.tabletbl_KJ.sD_MakaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_SyasyuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.sD_SyasyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_SyasyuNull()
            Me(Me.tabletbl_KJ.sD_SyasyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.SNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNoNull()
            Me(Me.tabletbl_KJ.SNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoukouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.SoukouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoukouNull()
            Me(Me.tabletbl_KJ.SoukouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyajyuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.SyajyuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyajyuNull()
            Me(Me.tabletbl_KJ.SyajyuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyameiNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.SyameiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyameiNull()
            Me(Me.tabletbl_KJ.SyameiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyataiNoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.SyataiNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyataiNoNull()
            Me(Me.tabletbl_KJ.SyataiNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyonendoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.SyonendoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyonendoNull()
            Me(Me.tabletbl_KJ.SyonendoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tabletbl_KJ.TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourokuNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.TourokuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourokuNull()
            Me(Me.tabletbl_KJ.TourokuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the only way to learn that Yuko is unset without catching StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYukoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.YukoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYukoNull()
            Me(Me.tabletbl_KJ.YukoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_SyaryouNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.sD_SyaryouColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_SyaryouNull()
            Me(Me.tabletbl_KJ.sD_SyaryouColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssD_SyaryouIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.sD_SyaryouIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsD_SyaryouIDNull()
            Me(Me.tabletbl_KJ.sD_SyaryouIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDPNoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_KJ.KDPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDPNoNull()
            ' This does not check the row's state first. On a deleted row the write fails inside
            ' the indexer, and the exception reaches the caller unchanged.
            Me(Me.tabletbl_KJ.KDPNoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' This carries the event data for tbl_KJDataTable's four tbl_KJRow* events. The table creates
    ''' one only when a handler is attached, wrapping the row and action from the underlying
    ''' DataRowChangeEventArgs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbl_KJRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The field holds a reference to the live row, not a copy of its values. A handler that
        ''' keeps the args object sees later edits to that row.
        ''' </summary>
        Private eventRow As tbl_KJRow
        
        ''' <summary>
        ''' The action lets a handler tell apart events for the same row, for example a Change from
        ''' a Rollback.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No argument check is made. A row passed as Nothing is stored as is, and Row then returns
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_KJRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row is kept as passed in. During tbl_KJRowDeleted it is already deleted, and
            ' reading its fields through the typed getters throws because a deleted row has no
            ' current version.
            Me.eventRow = row
            ' This records which change raised the event, for example Add, Change, Delete, Commit
            ' or Rollback.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_KJRow
            Get
                ' This returns the same instance passed to the constructor, already typed as
                ' tbl_KJRow, so handlers need no cast from DataRow.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Both properties are read-only, and the fields are assigned only in the
                ' constructor. The row and action are therefore fixed for the life of the object.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
