Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q給与一覧表Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１３() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１４() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１５() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１６() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１７() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１８() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１９() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除１９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除１９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除１９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２０() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ給与一覧表.控除２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q給与一覧表' にある列 '控除２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ給与一覧表.控除２０Column) = value
            End Set
        End Property
        
    End Class
    
End Class
