' Gives typed, per-column access to one row of the Q社員カード table inside this DataSet, built on the
' untyped DataRow indexer. Each String property reads its cell through the column object held by
' the owning table and casts it. It turns the InvalidCastException that a DBNull cell raises into
' a StrongTypingException naming the table and column, and its setter writes straight back into
' the same cell. The Is…Null functions and Set…Null subs come in pairs that test for and store
' DBNull, so callers should ask Is…Null before reading a cell that may be empty.
Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員カードRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Both attributes recur on each member of this row class. DebuggerNonUserCode makes the
        ''' debugger step over the accessor rather than into it, and GeneratedCode names the
        ''' TypedDataSetGenerator tool as the source of the member.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 赴任先郵便番号() As String
            Get
                ' The Try exists only to translate the cast failure. A DBNull cell is the usual
                ' way to reach the Catch, for example a row made by NewRow whose column has no
                ' default value, which holds DBNull until something is assigned.
                Try 
                    ' Indexing by the DataColumn object skips a lookup by name and returns the
                    ' default version of the cell: the proposed value while an edit is open,
                    ' otherwise the current one. A stored String, including an empty string,
                    ' passes through CType unchanged, so only DBNull fails.
                    Return CType(Me(Me.tableQ社員カード.赴任先郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException becomes the inner exception, which keeps the
                    ' failed cast visible. The message says that the value of column 赴任先郵便番号 in
                    ' table Q社員カード is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '赴任先郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' No check happens here. The DataRow indexer stores the value, raises the table's
                ' ColumnChanging and ColumnChanged events, and moves an attached row that was
                ' Unchanged to RowState Modified.
                Me(Me.tableQ社員カード.赴任先郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 赴任先住所１() As String
            Get
                Try 
                    ' Each getter inspects only its own cell, so 赴任先住所１ can read fine while 赴任先住所２
                    ' on the same row throws. Code that shows several address fields has to guard
                    ' each one separately.
                    Return CType(Me(Me.tableQ社員カード.赴任先住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '赴任先住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning replaces only the 赴任先住所１ cell. The neighbouring address and postal
                ' columns of this row keep their values, and nothing here checks that they agree.
                Me(Me.tableQ社員カード.赴任先住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 赴任先住所２() As String
            Get
                ' Only InvalidCastException is caught. A failure inside the indexer itself passes
                ' through the Catch untouched, such as DeletedRowInaccessibleException when the
                ' row is deleted and has no current version.
                Try 
                    Return CType(Me(Me.tableQ社員カード.赴任先住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '赴任先住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.赴任先住所２Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For 赴任先電話番号 too, the typed getter is the only place a DBNull read becomes an exception.
        ''' The Me(...) indexer on its own hands back DBNull without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 赴任先電話番号() As String
            Get
                Try 
                    ' The text comes back exactly as stored. The getter does no trimming,
                    ' formatting or digit check, so a telephone value written through the setter
                    ' is returned in the same shape.
                    Return CType(Me(Me.tableQ社員カード.赴任先電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '赴任先電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.赴任先電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 写真() As String
            Get
                Try 
                    ' 写真 is exposed as text. The getter only casts what the cell holds and does
                    ' not open, load or decode anything.
                    Return CType(Me(Me.tableQ社員カード.写真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '写真' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.写真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 健康保険証番号() As String
            Get
                Try 
                    ' When a DataAdapter fills a DataTable, SQL NULL becomes DBNull. A row loaded
                    ' that way with no 健康保険証番号 therefore throws StrongTypingException here, rather
                    ' than returning Nothing or an empty string.
                    Return CType(Me(Me.tableQ社員カード.健康保険証番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '健康保険証番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.健康保険証番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 厚生年金番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.厚生年金番号Column),String)
                Catch e As Global.System.InvalidCastException
                    ' Callers that treat a missing 厚生年金番号 as normal do better to test the cell
                    ' with IsNull first than to catch this StrongTypingException, because that
                    ' check never throws on a null cell.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '厚生年金番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.厚生年金番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 雇用保険番号() As String
            Get
                Try 
                    ' The getter keeps no state of its own and re-reads the cell on each call. If
                    ' another part of the program changes the value between two reads, the second
                    ' read sees the new value.
                    Return CType(Me(Me.tableQ社員カード.雇用保険番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '雇用保険番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.雇用保険番号Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the column sets MaxLength, the DataRow indexer rejects longer text assigned here with
        ''' an ArgumentException. This accessor adds no length limit of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing between BeginEdit and EndEdit stores a proposed value. The getter above
                ' returns that value through the default version until EndEdit commits it or
                ' CancelEdit drops it.
                Me(Me.tableQ社員カード.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.所属部署電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '所属部署電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.所属部署電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 緊急連絡先() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.緊急連絡先Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '緊急連絡先' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Each of these setters changes one cell only. Nothing here keeps 緊急連絡先, 続柄 and
                ' 連絡先氏名 consistent, so a caller updating a contact must assign each of them.
                Me(Me.tableQ社員カード.緊急連絡先Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 続柄() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.続柄Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '続柄' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.続柄Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 連絡先氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.連絡先氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '連絡先氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.連絡先氏名Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The six 共済年金番号 properties that follow share this accessor shape over independent
        ''' columns. Nothing joins or orders them, so code that needs each of them reads each one
        ''' and handles DBNull in each.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.共済年金番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '共済年金番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.共済年金番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.共済年金番号２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '共済年金番号２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing 共済年金番号２ never shifts values between the numbered columns. 共済年金番号１ and ３
                ' keep what they held, even when 共済年金番号１ is DBNull.
                Me(Me.tableQ社員カード.共済年金番号２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.共済年金番号３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '共済年金番号３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.共済年金番号３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.共済年金番号４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '共済年金番号４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.共済年金番号４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号５() As String
            Get
                Try 
                    ' The getter for 共済年金番号５ throws independently of the lower-numbered columns. A
                    ' row with only 共済年金番号１ filled still throws here.
                    Return CType(Me(Me.tableQ社員カード.共済年金番号５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '共済年金番号５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.共済年金番号５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.共済年金番号６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '共済年金番号６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.共済年金番号６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 本籍() As String
            Get
                Try 
                    ' A StrongTypingException here says only that 本籍 is DBNull in the default
                    ' version of this row. It does not mean the row or the table is missing.
                    Return CType(Me(Me.tableQ社員カード.本籍Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '本籍' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' There is no caching between this setter and the getter, so the next read of 本籍
                ' on this row returns the value just written.
                Me(Me.tableQ社員カード.本籍Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            ' IsNull(DataColumn) tests the default version of the cell for DBNull and does not
            ' throw for a null cell, which makes it the guard to call before a typed read. An
            ' empty string gives False, not True.
            Return Me.IsNull(Me.tableQ社員カード.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            ' Convert.DBNull is the same value as DBNull.Value, and afterwards Is氏名Null returns
            ' True. If the column disallows DBNull, the DataRow throws NoNullAllowedException
            ' instead of storing it.
            Me(Me.tableQ社員カード.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsフリガナNull() As Boolean
            ' IsフリガナNull and Is氏名Null are separate tests. A row can hold 氏名 with DBNull in フリガナ,
            ' so both need checking wherever both are read.
            Return Me.IsNull(Me.tableQ社員カード.フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetフリガナNull()
            ' Clearing goes through the same indexer as the property setters. It therefore also
            ' raises the column-change events and marks an Unchanged attached row as Modified.
            Me(Me.tableQ社員カード.フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is性別Null() As Boolean
            ' Is性別Null answers True only for DBNull. A stored value such as an empty string or a
            ' single space counts as present.
            Return Me.IsNull(Me.tableQ社員カード.性別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set性別Null()
            Me(Me.tableQ社員カード.性別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is生年月日Null() As Boolean
            ' The check compares against DBNull instead of casting, so it works the same way
            ' whatever data type the 生年月日 column holds.
            Return Me.IsNull(Me.tableQ社員カード.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set生年月日Null()
            ' Set生年月日Null stores DBNull directly, whatever the column type, without going through
            ' any typed conversion.
            Me(Me.tableQ社員カード.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入社年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.入社年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入社年月日Null()
            ' Clearing 入社年月日 leaves 退職年月日 and the other date cells alone. No rule in this class
            ' ties those dates together.
            Me(Me.tableQ社員カード.入社年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is退職年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.退職年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set退職年月日Null()
            Me(Me.tableQ社員カード.退職年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is自宅郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.自宅郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set自宅郵便番号Null()
            ' After Set自宅郵便番号Null, Is自宅郵便番号Null returns True. A String cast of that cell would
            ' then fail as in the getters above until a new value is assigned.
            Me(Me.tableQ社員カード.自宅郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is自宅住所１Null() As Boolean
            ' Address checks are per column, so Is自宅住所１Null and Is自宅住所２Null can disagree for the
            ' same row.
            Return Me.IsNull(Me.tableQ社員カード.自宅住所１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set自宅住所１Null()
            Me(Me.tableQ社員カード.自宅住所１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is自宅住所２Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.自宅住所２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set自宅住所２Null()
            Me(Me.tableQ社員カード.自宅住所２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is電話番号Null() As Boolean
            ' 電話番号 here and 所属部署電話番号 above are distinct columns, so testing one for DBNull says
            ' nothing about the other.
            Return Me.IsNull(Me.tableQ社員カード.電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set電話番号Null()
            ' Clearing 電話番号 does not touch 携帯電話 or ファックス, which have their own Set…Null subs
            ' further down.
            Me(Me.tableQ社員カード.電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is最終学歴Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.最終学歴Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set最終学歴Null()
            Me(Me.tableQ社員カード.最終学歴Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is学校名Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.学校名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set学校名Null()
            Me(Me.tableQ社員カード.学校名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is履修専攻Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.履修専攻Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set履修専攻Null()
            ' The 最終学歴, 学校名, 履修専攻, 卒業年月日 and 卒業中退 pairs are independent. Clearing 履修専攻 leaves the
            ' other education columns as they were.
            Me(Me.tableQ社員カード.履修専攻Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is卒業年月日Null() As Boolean
            ' A True result means the cell holds DBNull. It does not distinguish a value that was
            ' never set from one cleared through Set卒業年月日Null.
            Return Me.IsNull(Me.tableQ社員カード.卒業年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set卒業年月日Null()
            Me(Me.tableQ社員カード.卒業年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is卒業中退Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.卒業中退Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set卒業中退Null()
            Me(Me.tableQ社員カード.卒業中退Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is異動年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.異動年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set異動年月日Null()
            Me(Me.tableQ社員カード.異動年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is部署名Null() As Boolean
            ' Is部署名Null reflects only this row's own 部署名 cell and does not look up any other
            ' table.
            Return Me.IsNull(Me.tableQ社員カード.部署名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set部署名Null()
            ' Set部署名Null writes DBNull into this row's 部署名 cell only and does not alter 役職名 or
            ' 等級名.
            Me(Me.tableQ社員カード.部署名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            ' Like each Set…Null here, the call returns nothing and does not report the prior
            ' value. Read the cell first if the old 役職名 is needed.
            Me(Me.tableQ社員カード.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is等級名Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.等級名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set等級名Null()
            Me(Me.tableQ社員カード.等級名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsファックスNull() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.ファックスColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetファックスNull()
            ' To undo a clear, assign a value again. For a row whose values were loaded or
            ' accepted, RejectChanges on the row restores the original version instead.
            Me(Me.tableQ社員カード.ファックスColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is携帯電話Null() As Boolean
            Return Me.IsNull(Me.tableQ社員カード.携帯電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set携帯電話Null()
            Me(Me.tableQ社員カード.携帯電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsＥメールNull() As Boolean
            ' This check reads the default version, so during an open edit it reports on the
            ' proposed value rather than the committed one.
            Return Me.IsNull(Me.tableQ社員カード.ＥメールColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetＥメールNull()
            ' Clearing Ｅメール while the row is in an explicit edit changes only the proposed
            ' version. The committed value stays until EndEdit.
            Me(Me.tableQ社員カード.ＥメールColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
