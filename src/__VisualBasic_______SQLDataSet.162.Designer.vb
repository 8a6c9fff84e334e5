Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q振込データRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ振込データ.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is年度Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.年度Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set年度Null()
            Me(Me.tableQ振込データ.年度Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is月分Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.月分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set月分Null()
            Me(Me.tableQ振込データ.月分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is退職年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.退職年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set退職年月日Null()
            Me(Me.tableQ振込データ.退職年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is銀行コードNull() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.銀行コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set銀行コードNull()
            Me(Me.tableQ振込データ.銀行コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is銀行名Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.銀行名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set銀行名Null()
            Me(Me.tableQ振込データ.銀行名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is銀行名カナNull() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.銀行名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set銀行名カナNull()
            Me(Me.tableQ振込データ.銀行名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is支店コードNull() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.支店コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set支店コードNull()
            Me(Me.tableQ振込データ.支店コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is支店名Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.支店名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set支店名Null()
            Me(Me.tableQ振込データ.支店名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is支店名カナNull() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.支店名カナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set支店名カナNull()
            Me(Me.tableQ振込データ.支店名カナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is種Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.種Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set種Null()
            Me(Me.tableQ振込データ.種Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is口座番号Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.口座番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set口座番号Null()
            Me(Me.tableQ振込データ.口座番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is電話番号Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set電話番号Null()
            Me(Me.tableQ振込データ.電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is口座名義Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.口座名義Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set口座名義Null()
            Me(Me.tableQ振込データ.口座名義Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is社員番号Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.社員番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set社員番号Null()
            Me(Me.tableQ振込データ.社員番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is振込額Null() As Boolean
            Return Me.IsNull(Me.tableQ振込データ.振込額Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set振込額Null()
            Me(Me.tableQ振込データ.振込額Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Q残業集計年月Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ残業集計年月 As Q残業集計年月DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ残業集計年月 = CType(Me.Table,Q残業集計年月DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年月() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ残業集計年月.年月Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q残業集計年月' にある列 '年月' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ残業集計年月.年月Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is年月Null() As Boolean
            Return Me.IsNull(Me.tableQ残業集計年月.年月Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set年月Null()
            Me(Me.tableQ残業集計年月.年月Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q社員カードRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ社員カード As Q社員カードDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ社員カード = CType(Me.Table,Q社員カードDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableQ社員カード.社員番号Column),String)
            End Get
            Set
                Me(Me.tableQ社員カード.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 性別() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.性別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '性別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.性別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 生年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.生年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入社年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.入社年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '入社年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.入社年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退職年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.退職年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '退職年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.退職年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自宅郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.自宅郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '自宅郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.自宅郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自宅住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.自宅住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '自宅住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.自宅住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自宅住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.自宅住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '自宅住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.自宅住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 最終学歴() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.最終学歴Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '最終学歴' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.最終学歴Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 学校名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.学校名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '学校名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.学校名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履修専攻() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.履修専攻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '履修専攻' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.履修専攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 卒業年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.卒業年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '卒業年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.卒業年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 卒業中退() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.卒業中退Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '卒業中退' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.卒業中退Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 異動年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.異動年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '異動年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.異動年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 部署名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.部署名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '部署名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.部署名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 等級名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.等級名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '等級名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.等級名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ファックス() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.ファックスColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 'ファックス' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.ファックスColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 携帯電話() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.携帯電話Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 '携帯電話' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.携帯電話Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ｅメール() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員カード.ＥメールColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員カード' にある列 'Ｅメール' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員カード.ＥメールColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
