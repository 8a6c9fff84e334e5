Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q資格免許明細マスターサブRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ資格免許明細マスターサブ.年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q資格免許明細マスターサブ' にある列 '年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ資格免許明細マスターサブ.年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ資格免許明細マスターサブ.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q資格免許明細マスターサブ' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ資格免許明細マスターサブ.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細コード() As Integer
            Get
                Return CType(Me(Me.tableQ資格免許明細マスターサブ.明細コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ資格免許明細マスターサブ.明細コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ資格免許明細マスターサブ.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsフリガナNull() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetフリガナNull()
            Me(Me.tableQ資格免許明細マスターサブ.フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is性別Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.性別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set性別Null()
            Me(Me.tableQ資格免許明細マスターサブ.性別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is部署名Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.部署名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set部署名Null()
            Me(Me.tableQ資格免許明細マスターサブ.部署名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            Me(Me.tableQ資格免許明細マスターサブ.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is等級名Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.等級名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set等級名Null()
            Me(Me.tableQ資格免許明細マスターサブ.等級名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is資格免許名Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.資格免許名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set資格免許名Null()
            Me(Me.tableQ資格免許明細マスターサブ.資格免許名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set年月日Null()
            Me(Me.tableQ資格免許明細マスターサブ.年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableQ資格免許明細マスターサブ.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set備考Null()
            Me(Me.tableQ資格免許明細マスターサブ.備考Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Q社内履歴マスターサブRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ社内履歴マスターサブ As Q社内履歴マスターサブDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ社内履歴マスターサブ = CType(Me.Table,Q社内履歴マスターサブDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableQ社内履歴マスターサブ.社員番号Column),String)
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細コード() As Integer
            Get
                Return CType(Me(Me.tableQ社内履歴マスターサブ.明細コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.明細コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 部署コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.部署コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '部署コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.部署コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 部署名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.部署名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '部署名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.部署名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.役職コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '役職コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.役職コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 等級コード() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.等級コードColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '等級コード' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.等級コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 等級名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.等級名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '等級名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.等級名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ社内履歴マスターサブ.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社内履歴マスターサブ' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社内履歴マスターサブ.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ社内履歴マスターサブ.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set年月日Null()
            Me(Me.tableQ社内履歴マスターサブ.年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is部署コードNull() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.部署コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set部署コードNull()
            Me(Me.tableQ社内履歴マスターサブ.部署コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is部署名Null() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.部署名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set部署名Null()
            Me(Me.tableQ社内履歴マスターサブ.部署名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職コードNull() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.役職コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職コードNull()
            Me(Me.tableQ社内履歴マスターサブ.役職コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            Me(Me.tableQ社内履歴マスターサブ.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is等級コードNull() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.等級コードColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set等級コードNull()
            Me(Me.tableQ社内履歴マスターサブ.等級コードColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is等級名Null() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.等級名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set等級名Null()
            Me(Me.tableQ社内履歴マスターサブ.等級名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableQ社内履歴マスターサブ.備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set備考Null()
            Me(Me.tableQ社内履歴マスターサブ.備考Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q研修履歴マスターサブRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ研修履歴マスターサブ As Q研修履歴マスターサブDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ研修履歴マスターサブ = CType(Me.Table,Q研修履歴マスターサブDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableQ研修履歴マスターサブ.社員番号Column),String)
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ研修履歴マスターサブ.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q研修履歴マスターサブ' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ研修履歴マスターサブ.年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q研修履歴マスターサブ' にある列 '年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 研修コード() As String
            Get
                Return CType(Me(Me.tableQ研修履歴マスターサブ.研修コードColumn),String)
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.研修コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 研修名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ研修履歴マスターサブ.研修名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q研修履歴マスターサブ' にある列 '研修名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.研修名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ研修履歴マスターサブ.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q研修履歴マスターサブ' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細コード() As Integer
            Get
                Return CType(Me(Me.tableQ研修履歴マスターサブ.明細コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ研修履歴マスターサブ.明細コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableQ研修履歴マスターサブ.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ研修履歴マスターサブ.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is年月日Null() As Boolean
            Return Me.IsNull(Me.tableQ研修履歴マスターサブ.年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set年月日Null()
            Me(Me.tableQ研修履歴マスターサブ.年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is研修名Null() As Boolean
            Return Me.IsNull(Me.tableQ研修履歴マスターサブ.研修名Column)
        End Function
        
    End Class
    
End Class
