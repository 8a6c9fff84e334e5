Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与情報マスターRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance8Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance8AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance8AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance9() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance9Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance9AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance9AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance10() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance10Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance10AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance10AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance11() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance11Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance11AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance11AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance12() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance12Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance12AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance12AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance13() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance13Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance13AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance13AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance14() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance14Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance14AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance14AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance15() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance15Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance15AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance15AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance16() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance16Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance16AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance16AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance17() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance17Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance17AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance17AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance18() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance18Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance18AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance18AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance19() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance19Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance19AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance19AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance20() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance20Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance20AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当２０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance20AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction1Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction1AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction1AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction2Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction2AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction2AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction3Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction3AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction3AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction4Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction4AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction4AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction5Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction5AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction5AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction6Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction6AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction6AmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
