' Gives typed access to one row of the cumulative employee payroll table, on top of the untyped
' DataRow indexer. Each typed property reads its column through the table object held in
' tableT社員給与情報マスター累積 and converts the stored Object with CType. A failed conversion becomes a
' StrongTypingException that names the table and column. Setters write straight through the
' indexer, so the row's column constraints, change events and RowState tracking all apply. Because
' reading a DBNull column through its property throws, the Is…Null functions let callers test a
' column first, and the Set…Null subs store DBNull explicitly.
Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与情報マスター累積Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the 控除１１金額 column as an Integer. With Option Strict Off, CType does the
        ''' narrowing conversion from the Object that the indexer returns, so a stored 5000 comes
        ''' back as 5000.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction11Amount() As Integer
            Get
                ' Only InvalidCastException is caught, and CType of DBNull to Integer raises
                ' exactly that. An OverflowException is not caught and reaches the caller
                ' unchanged, for example when the column holds a Long of 3,000,000,000.
                Try 
                    ' The column is passed as a DataColumn object taken from the table rather than
                    ' as a name string, so the indexer needs no name lookup on each read.
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The cast exception is kept as InnerException, so its own message stays
                    ' available to whoever handles the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Integer has no null. Assigning Nothing here therefore stores 0 rather than
                ' DBNull, and clearing the column needs DBNull written through the indexer.
                Me(Me.tableT社員給与情報マスター累積.控除１１金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text value of the twelfth deduction slot. A DBNull column throws on read instead of
        ''' returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction12() As String
            Get
                Try 
                    ' CType to String goes through the Visual Basic runtime conversion, which
                    ' rejects DBNull with InvalidCastException. That exception is what routes a
                    ' null column into the Catch below.
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' On a row whose RowState is Unchanged, this write turns the state to Modified.
                ' That is what marks the row as changed for any later update.
                Me(Me.tableT社員給与情報マスター累積.控除１２Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer amount that pairs with Deduction12. It is read through the 控除１２金額 column with
        ''' the same DBNull-to-exception path as the other amount properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction12Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Callers that can meet an empty column should catch StrongTypingException, or
                    ' test the column with DataRow.IsNull first.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The indexer raises ColumnChanging and ColumnChanged for this column, so any
                ' table-level handlers run during this assignment.
                Me(Me.tableT社員給与情報マスター累積.控除１２金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Thirteenth deduction label, stored as text. The getter and setter are symmetrical except
        ''' that only the getter converts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction13() As String
            Get
                Try 
                    ' No trimming or padding is done here, so the string comes back exactly as the
                    ' column holds it.
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The value is handed to the DataRow as is. Any MaxLength set on the column is
                ' enforced there, not in this property.
                Me(Me.tableT社員給与情報マスター累積.控除１３Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount for the thirteenth deduction. A value that CType cannot turn into an Integer also
        ''' takes the StrongTypingException path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction13Amount() As Integer
            Get
                Try 
                    ' The column value is fetched once per call, so two reads in a row can differ
                    ' if the row was changed between them.
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１３金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fourteenth deduction label. Reading it on a freshly created row whose column has no
        ''' default throws, because the stored value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction14() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１４Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is built from fixed text naming table 'T社員給与情報マスター累積' and column
                    ' '控除１４', so it is the same on every failure of this getter.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１４Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fourteenth deduction amount as an Integer. There is no null-returning variant, so
        ''' Nothing is never returned from this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction14Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' If the row is in an edit begun with BeginEdit, this write goes into the proposed
                ' version until EndEdit or CancelEdit.
                Me(Me.tableT社員給与情報マスター累積.控除１４金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fifteenth deduction label, same read-convert-or-throw pattern as the other string slots.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction15() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１５Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fifteenth deduction amount. A stored Decimal such as 1500.5 is rounded by CType to an
        ''' Integer; Visual Basic rounds halves to even, giving 1500.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction15Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１５金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sixteenth deduction label. Deleted rows make the indexer fail with its own exception,
        ''' which is not an InvalidCastException and so passes through uncaught.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction16() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１６Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sixteenth deduction amount. The Set accepts any Integer, including negatives, and leaves
        ''' range checks to the column and its callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction16Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１６金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Seventeenth deduction label. Its getter has the same precondition as every typed getter
        ''' here: the column must not be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction17() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１７Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Seventeenth deduction amount, read as an Integer through CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction17Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１７金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Eighteenth deduction label.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction18() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１８Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Eighteenth deduction amount. Summing these amounts across rows means guarding each one
        ''' against DBNull, or a single empty slot stops the loop with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction18Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１８金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nineteenth deduction label.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction19() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１９Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nineteenth deduction amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction19Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除１９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除１９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除１９金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Twentieth deduction label, the last text slot in the deduction series shown here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction20() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除２０Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Twentieth deduction amount, the last amount slot in the deduction series shown here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction20Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.控除２０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '控除２０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.控除２０金額Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bank code for the row's payment account, handled as a string. A leading zero in a code
        ''' such as "0005" survives unchanged, which an Integer column could not keep.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 銀行コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.銀行コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '銀行コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.銀行コードColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Branch code, kept as a string like the bank code so that leading zeros are not lost.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支店コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.支店コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '支店コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.支店コードColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bank-and-branch code column whose name ends in 代入用. The getter and setter only move the
        ''' value; nothing here builds it from 銀行コード or 支店コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 銀行支店コード代入用() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.銀行支店コード代入用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '銀行支店コード代入用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.銀行支店コード代入用Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Branch-name column whose name ends in 代入用. Like the code above, its content is set by
        ''' whoever assigns it, not derived in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支店名代入用() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.支店名代入用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '支店名代入用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.支店名代入用Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Single-character-named column read as a string. The property name is used as it stands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 種() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.種Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.種Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account number as text, so its digits and any leading zeros are kept verbatim.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.口座番号Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Telephone number as text. No format is checked on the way in or out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.電話番号Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account-holder name as text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 口座名義() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.口座名義Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '口座名義' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.口座名義Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Input date. CType of DBNull to Date throws, and that is caught below like the other
        ''' getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入力日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.入力日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '入力日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing stores 1/1/0001 rather than DBNull.
                Me(Me.tableT社員給与情報マスター累積.入力日Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent employee master row through a named DataRelation, using the
        ''' typed row class for the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社員マスターRow() As T社員マスターRow
            Get
                ' The relation is looked up by its exact name, including the full-width leading Ｔ.
                ' GetParentRow returns Nothing when no master row has a matching key, and CType
                ' then yields Nothing as well.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ｔ社員給与情報マスター累積_FK00")),T社員マスターRow)
            End Get
            Set
                ' SetParentRow copies the given master row's key values into this row's
                ' foreign-key columns for that relation, which also redirects the getter above to
                ' that row.
                Me.SetParentRow(value, Me.Table.ParentRelations("Ｔ社員給与情報マスター累積_FK00"))
            End Set
        End Property
        
        ''' <summary>
        ''' True when the チェック column holds DBNull. Testing this first avoids the
        ''' StrongTypingException a typed getter of this pattern would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsチェックNull() As Boolean
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.チェックColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetチェックNull()
            ' Convert.DBNull is the same object as DBNull.Value. If the column disallows nulls,
            ' the DataRow raises NoNullAllowedException, deferred to EndEdit while the row is
            ' being edited.
            Me(Me.tableT社員給与情報マスター累積.チェックColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is社員番号Null() As Boolean
            ' Tests 社員番号 for DBNull through DataRow.IsNull, which reads the current version of the
            ' row.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.社員番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set社員番号Null()
            ' Clears 社員番号 to DBNull. If that column takes part in the parent relation above, the
            ' parent lookup will then find no master row.
            Me(Me.tableT社員給与情報マスター累積.社員番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is年度Null() As Boolean
            ' Tests the 年度 column for DBNull.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set年度Null()
            ' Stores DBNull in 年度. The row is marked Modified in the same way as a typed setter
            ' write.
            Me(Me.tableT社員給与情報マスター累積.年度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is月分Null() As Boolean
            ' Tests the 月分 column for DBNull.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.月分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set月分Null()
            ' Stores DBNull in 月分.
            Me(Me.tableT社員給与情報マスター累積.月分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is基本給Null() As Boolean
            ' Tests the 基本給 column for DBNull.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.基本給Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set基本給Null()
            ' Stores DBNull in 基本給.
            Me(Me.tableT社員給与情報マスター累積.基本給Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is基本給金額Null() As Boolean
            ' Tests the 基本給金額 column for DBNull. A 0 stored there is not null and returns False.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.基本給金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set基本給金額Null()
            ' Stores DBNull in 基本給金額, which is distinct from storing 0.
            Me(Me.tableT社員給与情報マスター累積.基本給金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAllowance1Null() As Boolean
            ' The English-named check maps to the 手当１ column.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.手当１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAllowance1Null()
            ' Stores DBNull in the 手当１ column.
            Me(Me.tableT社員給与情報マスター累積.手当１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAllowance1AmountNull() As Boolean
            ' The English-named check maps to the 手当１金額 column. It is False for any stored number,
            ' including 0.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.手当１金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAllowance1AmountNull()
            ' Stores DBNull in the 手当１金額 column.
            Me(Me.tableT社員給与情報マスター累積.手当１金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAllowance2Null() As Boolean
            ' The English-named check maps to the 手当２ column.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.手当２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAllowance2Null()
            ' Stores DBNull in the 手当２ column.
            Me(Me.tableT社員給与情報マスター累積.手当２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAllowance2AmountNull() As Boolean
            ' The English-named check maps to the 手当２金額 column. It only inspects the value and
            ' never throws for DBNull.
            Return Me.IsNull(Me.tableT社員給与情報マスター累積.手当２金額Column)
        End Function
        
    End Class
    
End Class
