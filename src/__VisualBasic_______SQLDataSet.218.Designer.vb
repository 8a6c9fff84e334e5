Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q給与一覧表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当１９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当１９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当１９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.手当２０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '手当２０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.手当２０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１Column) = value
            End Set
        End Property
        
    End Class
    
End Class
