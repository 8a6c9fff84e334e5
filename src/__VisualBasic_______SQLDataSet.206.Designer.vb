Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与情報マスターRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is口座番号Null() As Boolean
            Return Me.IsNull(Me.tableT社員給与情報マスター.口座番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set口座番号Null()
            Me(Me.tableT社員給与情報マスター.口座番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is電話番号Null() As Boolean
            Return Me.IsNull(Me.tableT社員給与情報マスター.電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set電話番号Null()
            Me(Me.tableT社員給与情報マスター.電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is口座名義Null() As Boolean
            Return Me.IsNull(Me.tableT社員給与情報マスター.口座名義Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set口座名義Null()
            Me(Me.tableT社員給与情報マスター.口座名義Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入力日Null() As Boolean
            Return Me.IsNull(Me.tableT社員給与情報マスター.入力日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入力日Null()
            Me(Me.tableT社員給与情報マスター.入力日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetT社員マスターRows() As T社員マスターRow()
            If (Me.Table.ChildRelations("T社員給与情報マスター_T社員マスター") Is Nothing) Then
                Return New T社員マスターRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("T社員給与情報マスター_T社員マスター")),T社員マスターRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T社員給与情報マスター累積Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT社員給与情報マスター累積 = CType(Me.Table,T社員給与情報マスター累積DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 明細コード() As Integer
            Get
                Return CType(Me(Me.tableT社員給与情報マスター累積.明細コードColumn),Integer)
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.明細コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property チェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.チェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 'チェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.チェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.社員番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '社員番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.社員番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年度() As Short
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.年度Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '年度' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.年度Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 月分() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.月分Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '月分' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.月分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基本給() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.基本給Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '基本給' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.基本給Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 基本給金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.基本給金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '基本給金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.基本給金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当９() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１１() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１２() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１３() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与情報マスター累積.手当１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与情報マスター累積' にある列 '手当１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与情報マスター累積.手当１３Column) = value
            End Set
        End Property
        
    End Class
    
End Class
