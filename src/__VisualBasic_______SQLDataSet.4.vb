Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q給与台帳Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull in 控除１０金額 through the DataRow indexer, so the usual column validation and
        ''' ColumnChanging/ColumnChanged events apply. If the column disallows nulls, the indexer
        ''' throws NoNullAllowedException. On a deleted row it throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１０金額Null()
            Me(Me.tableQ給与台帳.控除１０金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull; an empty string or a zero counts as a
        ''' value. Call this before any read that casts the 控除１１ value, because casting DBNull
        ''' fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１１Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１１Column)
        End Function
        
        ''' <summary>
        ''' Example: take a row loaded with a value in 控除１１, so its RowState is Unchanged. Calling
        ''' this outside BeginEdit/EndEdit makes Is控除１１Null return True and moves RowState to
        ''' Modified. RejectChanges then brings the loaded value back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１１Null()
            Me(Me.tableQ給与台帳.控除１１Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only 控除１１金額. It ignores 控除１１, so one column of the pair can be null while the
        ''' other holds a value, and callers must test each one separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１１金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１１金額Column)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit, the DBNull is held as the proposed value until EndEdit, and CancelEdit
        ''' discards it so the previous amount returns. Outside edit mode the change applies at
        ''' once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１１金額Null()
            Me(Me.tableQ給与台帳.控除１１金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's default record. On a deleted row that has not yet been accepted,
        ''' it throws DeletedRowInaccessibleException instead of answering. On a row removed from
        ''' its table, it throws RowNotInTableException. Check RowState first when scanning mixed
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１２Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１２Column)
        End Function
        
        ''' <summary>
        ''' ColumnChanging handlers on the table receive DBNull as the ProposedValue for 控除１２ and
        ''' can block the write by throwing before it is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１２Null()
            Me(Me.tableQ給与台帳.控除１２Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for DBNull only, so a recorded amount of 0 reads as present and stays
        ''' distinct from a missing amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１２金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１２金額Column)
        End Function
        
        ''' <summary>
        ''' After AcceptChanges the null also becomes the row's original value for 控除１２金額, and
        ''' RejectChanges can no longer restore the earlier amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１２金額Null()
            Me(Me.tableQ給与台帳.控除１２金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports on the default version: the proposed value while the row is in edit mode,
        ''' otherwise the current value. After the column has been cleared this returns True, even
        ''' though the Original version may still hold the loaded value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１３Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１３Column)
        End Function
        
        ''' <summary>
        ''' For a row already added to a table, the indexer also enforces the column's ReadOnly
        ''' flag, so this throws ReadOnlyException if 控除１３ is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１３Null()
            Me(Me.tableQ給与台帳.控除１３Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this together with Is控除１３Null to decide whether the 控除１３ pair is filled; neither
        ''' function looks at the other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１３金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１３金額Column)
        End Function
        
        ''' <summary>
        ''' Does not compare with the previous value. Calling it when 控除１３金額 is already DBNull still
        ''' raises the column change events and can still move an Unchanged row to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１３金額Null()
            Me(Me.tableQ給与台帳.控除１３金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a row from NewRow whose column keeps the standard DefaultValue of DBNull, this
        ''' returns True until something is assigned to 控除１４.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１４Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１４Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so a caller comparing the stored
        ''' value with DBNull.Value after this call finds them equal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１４Null()
            Me(Me.tableQ給与台帳.控除１４Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' No conversion takes place here, so unlike a typed read this cannot fail with a cast
        ''' error whatever 控除１４金額 holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１４金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１４金額Column)
        End Function
        
        ''' <summary>
        ''' The change is recorded in the row's versions, so GetChanges on the table or DataSet
        ''' includes this row after the call until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１４金額Null()
            Me(Me.tableQ給与台帳.控除１４金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same DBNull test as the other 控除 columns; it returns False for any stored value, however
        ''' it was produced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１５Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１５Column)
        End Function
        
        ''' <summary>
        ''' Marks 控除１５ as a database null. Code that later reads the column must go through
        ''' Is控除１５Null first or handle DBNull itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１５Null()
            Me(Me.tableQ給与台帳.控除１５Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１５金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１５金額Column)
        End Function
        
        ''' <summary>
        ''' Clearing 控除１５金額 does not touch 控除１５; a caller that wants the whole pair emptied must
        ''' call both Set methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１５金額Null()
            Me(Me.tableQ給与台帳.控除１５金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' While the row is between BeginEdit and EndEdit, this answers for the proposed value, so
        ''' it can return True before the edit is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１６Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１６Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１６Null()
            Me(Me.tableQ給与台帳.控除１６Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１６金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１６金額Column)
        End Function
        
        ''' <summary>
        ''' Writes DBNull for 控除１６金額. Because the write goes through the indexer, any expression
        ''' columns in the table that use this column are recalculated from the new value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１６金額Null()
            Me(Me.tableQ給与台帳.控除１６金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the current null state of 控除１７ without raising any events or changing RowState;
        ''' it only reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１７Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１７Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１７Null()
            Me(Me.tableQ給与台帳.控除１７Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１７金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１７金額Column)
        End Function
        
        ''' <summary>
        ''' Combined with Is控除１７金額Null, this lets a caller clear an amount and later tell "never
        ''' entered" apart from "entered as 0".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１７金額Null()
            Me(Me.tableQ給与台帳.控除１７金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The numbers 控除１１ through 控除２０ each have this Is/Set pair for both the plain column and
        ''' the 金額 column, all written the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１８Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１８Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１８Null()
            Me(Me.tableQ給与台帳.控除１８Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１８金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１８金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１８金額Null()
            Me(Me.tableQ給与台帳.控除１８金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: if 控除１９ holds an empty string, this returns False; only after Set控除１９Null does
        ''' it return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１９Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１９Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１９Null()
            Me(Me.tableQ給与台帳.控除１９Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１９金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除１９金額Column)
        End Function
        
        ''' <summary>
        ''' On a detached row, the indexer still accepts the DBNull; the value is stored in the
        ''' row's pending record and travels with it when the row is added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１９金額Null()
            Me(Me.tableQ給与台帳.控除１９金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test for the last numbered column, 控除２０; Is控除２０金額Null covers its amount separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除２０Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除２０Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除２０Null()
            Me(Me.tableQ給与台帳.控除２０Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除２０金額Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.控除２０金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除２０金額Null()
            Me(Me.tableQ給与台帳.控除２０金額Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 銀行コード is tested on its own; 支店コード has its own pair, so a row may carry one code without
        ''' the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is銀行コードNull() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.銀行コードColumn)
        End Function
        
        ''' <summary>
        ''' Clearing 銀行コード leaves 支店コード unchanged; callers that need both codes cleared must call
        ''' both Set methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set銀行コードNull()
            Me(Me.tableQ給与台帳.銀行コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is支店コードNull() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.支店コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set支店コードNull()
            Me(Me.tableQ給与台帳.支店コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored value in 入力日 counts as present, even one that looks like a default; only
        ''' DBNull makes this return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入力日Null() As Boolean
            Return Me.IsNull(Me.tableQ給与台帳.入力日Column)
        End Function
        
        ''' <summary>
        ''' Follows the same indexer path as the other Set methods, so NoNullAllowedException
        ''' applies if 入力日 disallows nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入力日Null()
            Me(Me.tableQ給与台帳.入力日Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tその他コンボRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor so that every accessor
        ''' can reach its DataColumn objects without casting Me.Table again.
        ''' </summary>
        Private tableTその他コンボ As Tその他コンボDataTable
        
        ''' <summary>
        ''' Friend access together with a DataRowBuilder argument means rows are produced by the
        ''' table's row-creation path, since DataRowBuilder instances come from DataTable internals;
        ''' user code cannot create a row with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row's table is not a Tその他コンボDataTable,
            ' so this row class works only inside that table type.
            Me.tableTその他コンボ = CType(Me.Table,Tその他コンボDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 連番() As Integer
            Get
                ' Unlike the string properties, this cast has no Try. It relies on 連番 never
                ' holding DBNull; a DBNull here surfaces as a plain InvalidCastException rather
                ' than a StrongTypingException.
                Return CType(Me(Me.tableTその他コンボ.連番Column),Integer)
            End Get
            Set
                ' With Option Strict Off the Integer is boxed into Object for the indexer; the
                ' column's DataType then decides how the value is stored.
                Me(Me.tableTその他コンボ.連番Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 健康診断内容() As String
            Get
                ' A stored DBNull cannot be cast to String, so the resulting InvalidCastException
                ' is caught and rethrown as a StrongTypingException. Its message names the table
                ' and column and says the value is DBNull, and the original exception is kept as
                ' InnerException.
                Try 
                    Return CType(Me(Me.tableTその他コンボ.健康診断内容Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tその他コンボ' にある列 '健康診断内容' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Goes through the same indexer as Set健康診断内容Null. That method is the way to store
                ' a database null on purpose.
                Me(Me.tableTその他コンボ.健康診断内容Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 覚え書き項目() As String
            Get
                Try 
                    ' Example: when Is覚え書き項目Null returns True, this line throws and the caller
                    ' receives a StrongTypingException instead of an empty string. An empty string
                    ' comes back only if one was stored.
                    Return CType(Me(Me.tableTその他コンボ.覚え書き項目Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tその他コンボ' にある列 '覚え書き項目' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTその他コンボ.覚え書き項目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 人事考課() As String
            Get
                Try 
                    ' Same DBNull-to-StrongTypingException wrapping as the other string columns of
                    ' this table, here for 人事考課.
                    Return CType(Me(Me.tableTその他コンボ.人事考課Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tその他コンボ' にある列 '人事考課' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTその他コンボ.人事考課Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 人事関連書類() As String
            Get
                Try 
                    ' For 人事関連書類, any stored value other than DBNull converts to String under
                    ' Option Strict Off. Only the DBNull case reaches the Catch.
                    Return CType(Me(Me.tableTその他コンボ.人事関連書類Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tその他コンボ' にある列 '人事関連書類' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTその他コンボ.人事関連書類Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 続柄() As String
            Get
                Try 
                    ' Reading 続柄 on a row without a value throws, so code that shows it in a list
                    ' should test Is続柄Null first and substitute its own text.
                    Return CType(Me(Me.tableTその他コンボ.続柄Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Tその他コンボ' にある列 '続柄' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableTその他コンボ.続柄Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is健康診断内容Null() As Boolean
            ' Guard for the 健康診断内容 property. Call this first, because the property throws on
            ' DBNull rather than returning Nothing.
            Return Me.IsNull(Me.tableTその他コンボ.健康診断内容Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set健康診断内容Null()
            ' After this call, reading the 健康診断内容 property throws StrongTypingException until a
            ' new value is assigned.
            Me(Me.tableTその他コンボ.健康診断内容Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is覚え書き項目Null() As Boolean
            ' Like the other Is functions here, this only reads; it neither raises events nor
            ' changes RowState.
            Return Me.IsNull(Me.tableTその他コンボ.覚え書き項目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set覚え書き項目Null()
            Me(Me.tableTその他コンボ.覚え書き項目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is人事考課Null() As Boolean
            Return Me.IsNull(Me.tableTその他コンボ.人事考課Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set人事考課Null()
            ' Clearing 人事考課 follows the usual change tracking, so RejectChanges restores the
            ' earlier value until AcceptChanges is called.
            Me(Me.tableTその他コンボ.人事考課Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is人事関連書類Null() As Boolean
            Return Me.IsNull(Me.tableTその他コンボ.人事関連書類Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set人事関連書類Null()
            Me(Me.tableTその他コンボ.人事関連書類Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is続柄Null() As Boolean
            ' Returns True exactly in the case where the 続柄 getter would throw, so the two can be
            ' paired safely.
            Return Me.IsNull(Me.tableTその他コンボ.続柄Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set続柄Null()
            Me(Me.tableTその他コンボ.続柄Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T大学名Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference for T大学名 rows, filled by the constructor and used by the single
        ''' column accessor.
        ''' </summary>
        Private tableT大学名 As T大学名DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row does not belong to a T大学名DataTable; the
            ' accessors below depend on this field being set.
            Me.tableT大学名 = CType(Me.Table,T大学名DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 大学名() As String
            Get
                Try 
                    ' The only column of this row type. A DBNull here becomes a
                    ' StrongTypingException naming T大学名 and 大学名.
                    Return CType(Me(Me.tableT大学名.大学名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T大学名' にある列 '大学名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT大学名.大学名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is大学名Null() As Boolean
            ' Check this before reading 大学名; for example, a newly created row whose column keeps
            ' the DBNull default returns True.
            Return Me.IsNull(Me.tableT大学名.大学名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set大学名Null()
            ' Stores DBNull through the indexer; NoNullAllowedException applies if 大学名 disallows
            ' nulls.
            Me(Me.tableT大学名.大学名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T抽出Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for T抽出 rows, used to reach the キーコード and 社員番号抽出 columns.
        ''' </summary>
        Private tableT抽出 As T抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row class to T抽出DataTable; a table of any other type makes
            ' construction fail.
            Me.tableT抽出 = CType(Me.Table,T抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property キーコード() As String
            Get
                ' No Try here, unlike 社員番号抽出. The getter relies on キーコード never holding DBNull, and
                ' a DBNull would surface as a raw InvalidCastException.
                Return CType(Me(Me.tableT抽出.キーコードColumn),String)
            End Get
            Set
                Me(Me.tableT抽出.キーコードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号抽出() As String
            Get
                Try 
                    ' A DBNull in 社員番号抽出 is reported as a StrongTypingException; test Is社員番号抽出Null
                    ' first when the value may be missing.
                    Return CType(Me(Me.tableT抽出.社員番号抽出Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T抽出' にある列 '社員番号抽出' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT抽出.社員番号抽出Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is社員番号抽出Null() As Boolean
            ' Returns True only for DBNull, so an empty string in 社員番号抽出 is treated as a value.
            Return Me.IsNull(Me.tableT抽出.社員番号抽出Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set社員番号抽出Null()
            ' キーコード has no matching Set...Null method; only 社員番号抽出 can be cleared this way.
            Me(Me.tableT抽出.社員番号抽出Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Tテーブル名RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row the event refers to, set once in the constructor and exposed read-only through Row.
        ''' </summary>
        Private eventRow As Tテーブル名Row
        
        ''' <summary>
        ''' What happened to the row, for example Add, Change, Delete or Commit, as defined by
        ''' DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Handlers receive this object after the row and action are fixed. Nothing in the class
        ''' can change them later, so every handler sees the same pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Tテーブル名Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As Tテーブル名Row
            Get
                ' Returns the same row instance passed to the constructor, so changes a handler
                ' makes through it affect the row in the table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Lets a handler branch on the kind of change, for example ignoring Commit while
                ' reacting to Change.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class T覚え書き項目RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same pattern as Tテーブル名RowChangeEvent, for T覚え書き項目 rows: the row and the action are
        ''' captured once when the event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T覚え書き項目Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the pair in eventRow and eventAction, which hold the row and the action for
            ' this event object.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
