Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与情報マスターRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除７() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction7AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction7AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除８() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction8AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction8AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除９() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction9AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction9AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction10AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction10AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１１() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction11AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction11AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１２() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction12AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction12AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１３() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction13AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction13AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１４() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction14AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction14AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１５() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction15AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction15AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１６() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction16AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction16AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１７() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction17AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction17AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１８() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction18AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction18AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１９() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction19AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除１９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction19AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２０() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Deduction20AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '控除２０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Deduction20AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 銀行コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.銀行コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '銀行コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.銀行コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支店コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.支店コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '支店コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.支店コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 銀行支店コード代入用() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.銀行支店コード代入用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '銀行支店コード代入用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.銀行支店コード代入用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 支店名代入用() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.支店名代入用Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '支店名代入用' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.支店名代入用Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 種() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.種Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '種' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 口座番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.口座番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '口座番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.口座番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 口座名義() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.口座名義Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '口座名義' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.口座名義Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入力日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.入力日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '入力日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.入力日Column) = value
            End Set
        End Property
        
    End Class
    
End Class
