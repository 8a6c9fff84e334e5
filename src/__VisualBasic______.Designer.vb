Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q社員マスターメインRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ社員マスターメイン As Q社員マスターメインDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職コードNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.役職コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職コードNull()
            Me(Me.tableQ社員マスターメイン.役職コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            Me(Me.tableQ社員マスターメイン.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is等級コードNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.等級コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set等級コードNull()
            Me(Me.tableQ社員マスターメイン.等級コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is等級名Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.等級名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set等級名Null()
            Me(Me.tableQ社員マスターメイン.等級名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstxtImageNoteNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.txtImageNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettxtImageNoteNull()
            Me(Me.tableQ社員マスターメイン.txtImageNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set備考Null()
            Me(Me.tableQ社員マスターメイン.備考Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is携帯電話Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.携帯電話Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set携帯電話Null()
            Me(Me.tableQ社員マスターメイン.携帯電話Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsＥメールNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.ＥメールColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetＥメールNull()
            Me(Me.tableQ社員マスターメイン.ＥメールColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is赴任先郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.赴任先郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set赴任先郵便番号Null()
            Me(Me.tableQ社員マスターメイン.赴任先郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is赴任先住所１Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.赴任先住所１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set赴任先住所１Null()
            Me(Me.tableQ社員マスターメイン.赴任先住所１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is赴任先住所２Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.赴任先住所２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set赴任先住所２Null()
            Me(Me.tableQ社員マスターメイン.赴任先住所２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is赴任先電話番号Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.赴任先電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set赴任先電話番号Null()
            Me(Me.tableQ社員マスターメイン.赴任先電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is本籍Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.本籍Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set本籍Null()
            Me(Me.tableQ社員マスターメイン.本籍Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is繰越日数Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.繰越日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set繰越日数Null()
            Me(Me.tableQ社員マスターメイン.繰越日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is新規取得日数Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン.新規取得日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set新規取得日数Null()
            Me(Me.tableQ社員マスターメイン.新規取得日数Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmployeeMasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ社員マスターメイン２ = CType(Me.Table,EmployeeMasterTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableQ社員マスターメイン２.社員番号Column),String)
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 性別() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.性別Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '性別' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.性別Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 生年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.生年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.生年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年齢() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.年齢Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '年齢' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.年齢Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入社年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.入社年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '入社年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.入社年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 勤続１() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.勤続１Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '勤続１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.勤続１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 退職年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.退職年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '退職年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.退職年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 勤続２() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.勤続２Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '勤続２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.勤続２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自宅郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.自宅郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '自宅郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.自宅郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自宅住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.自宅住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '自宅住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.自宅住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 自宅住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.自宅住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '自宅住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.自宅住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 最終学歴() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.最終学歴Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '最終学歴' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.最終学歴Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 学校名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.学校名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '学校名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.学校名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履修専攻() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.履修専攻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '履修専攻' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.履修専攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 卒業年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.卒業年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '卒業年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.卒業年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 写真() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.写真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '写真' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.写真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 卒業中退() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.卒業中退Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '卒業中退' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.卒業中退Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 異動年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.異動年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '異動年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.異動年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 部署コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.部署コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '部署コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.部署コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 部署名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.部署名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '部署名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.部署名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社員マスターメイン２.役職コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン２' にある列 '役職コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員マスターメイン２.役職コードColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
