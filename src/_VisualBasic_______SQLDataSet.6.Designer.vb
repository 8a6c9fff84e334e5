Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員給与情報マスター合計抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ社員給与情報マスター合計抽出 As Q社員給与情報マスター合計抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１５金額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除１５金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１６金額Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.控除１６金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１６金額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除１６金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１７金額Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.控除１７金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１７金額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除１７金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１８金額Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.控除１８金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１８金額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除１８金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除１９金額Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.控除１９金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除１９金額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除１９金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除２０金額Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.控除２０金額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除２０金額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除２０金額Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isその他控除計Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.その他控除計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setその他控除計Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.その他控除計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is控除計Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.控除計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set控除計Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.控除計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is振込額Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター合計抽出.振込額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set振込額Null()
            Me(Me.tableQ社員給与情報マスター合計抽出.振込額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q社員給与情報マスタークエリRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ社員給与情報マスタークエリ As Q社員給与情報マスタークエリDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ社員給与情報マスタークエリ = CType(Me.Table,Q社員給与情報マスタークエリDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableQ社員給与情報マスタークエリ.社員番号Column),String)
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 部署名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.部署名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '部署名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.部署名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 等級名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.等級名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '等級名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.等級名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基本給() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.基本給Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基本給金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.基本給金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '基本給金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.基本給金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスタークエリ.手当１０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスタークエリ' にある列 '手当１０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスタークエリ.手当１０金額Column) = value
            End Set
        End Property
        
    End Class
    
End Class
