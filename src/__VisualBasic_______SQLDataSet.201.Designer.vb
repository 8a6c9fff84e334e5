Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q年次有給休暇次年度繰越Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set繰越日数Null()
            Me(Me.tableQ年次有給休暇次年度繰越.繰越日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is新規取得日数Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越.新規取得日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set新規取得日数Null()
            Me(Me.tableQ年次有給休暇次年度繰越.新規取得日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is有休計Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越.有休計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set有休計Null()
            Me(Me.tableQ年次有給休暇次年度繰越.有休計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is有休累計Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越.有休累計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set有休累計Null()
            Me(Me.tableQ年次有給休暇次年度繰越.有休累計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is次年度繰越Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越.次年度繰越Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set次年度繰越Null()
            Me(Me.tableQ年次有給休暇次年度繰越.次年度繰越Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Q年次有給休暇次年度繰越抽出Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ年次有給休暇次年度繰越抽出 As Q年次有給休暇次年度繰越抽出DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ年次有給休暇次年度繰越抽出 = CType(Me.Table,Q年次有給休暇次年度繰越抽出DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.社員番号Column),String)
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 氏名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.氏名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q年次有給休暇次年度繰越抽出' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.氏名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 繰越日数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.繰越日数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q年次有給休暇次年度繰越抽出' にある列 '繰越日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.繰越日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新規取得日数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.新規取得日数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q年次有給休暇次年度繰越抽出' にある列 '新規取得日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.新規取得日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 有休計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.有休計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q年次有給休暇次年度繰越抽出' にある列 '有休計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.有休計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 有休累計() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.有休累計Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q年次有給休暇次年度繰越抽出' にある列 '有休累計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.有休累計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 次年度繰越() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQ年次有給休暇次年度繰越抽出.次年度繰越Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q年次有給休暇次年度繰越抽出' にある列 '次年度繰越' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ年次有給休暇次年度繰越抽出.次年度繰越Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越抽出.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ年次有給休暇次年度繰越抽出.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is繰越日数Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越抽出.繰越日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set繰越日数Null()
            Me(Me.tableQ年次有給休暇次年度繰越抽出.繰越日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is新規取得日数Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越抽出.新規取得日数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set新規取得日数Null()
            Me(Me.tableQ年次有給休暇次年度繰越抽出.新規取得日数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is有休計Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越抽出.有休計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set有休計Null()
            Me(Me.tableQ年次有給休暇次年度繰越抽出.有休計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is有休累計Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越抽出.有休累計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set有休累計Null()
            Me(Me.tableQ年次有給休暇次年度繰越抽出.有休累計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is次年度繰越Null() As Boolean
            Return Me.IsNull(Me.tableQ年次有給休暇次年度繰越抽出.次年度繰越Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set次年度繰越Null()
            Me(Me.tableQ年次有給休暇次年度繰越抽出.次年度繰越Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T社員給与情報マスターRow
        Inherits Global.System.Data.DataRow
        
        Private tableT社員給与情報マスター As T社員給与情報マスターDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT社員給与情報マスター = CType(Me.Table,T社員給与情報マスターDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Return CType(Me(Me.tableT社員給与情報マスター.社員番号Column),String)
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年度() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.年度Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 月分() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.月分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '月分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.月分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基本給() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.基本給Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基本給金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.基本給金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '基本給金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.基本給金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.手当７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.手当７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター.Allowance8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター' にある列 '手当８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター.Allowance8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
