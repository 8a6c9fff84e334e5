Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員給与情報マスター合計抽出Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当１４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当１４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当１４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当１５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当１５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当１５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当１６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当１６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当１６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当１７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当１７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当１７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当１８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当１８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当１８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当１９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当１９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当１９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当１９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 手当２０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.手当２０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '手当２０金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.手当２０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 総支給額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.総支給額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '総支給額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.総支給額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 内課税対象額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.内課税対象額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '内課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.内課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 内非課税対象額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.内非課税対象額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '内非課税対象額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.内非課税対象額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除２金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除３金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除４金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除５金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社保控除計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.社保控除計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '社保控除計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.社保控除計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社保控除後給与() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.社保控除後給与Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '社保控除後給与' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.社保控除後給与Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 内課税対象額２() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.内課税対象額２Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '内課税対象額２' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.内課税対象額２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除６金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除７金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除８金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除９金額' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１０金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１１金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１１金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１１金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１１金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１２金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１２金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１２金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１２金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１３金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１３金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１３金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１３金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１４金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１４金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１４金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１４金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１５金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１５金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１５金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１５金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１６金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１６金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１６金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１６金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１７金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１７金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１７金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１７金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１８金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１８金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１８金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１８金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除１９金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除１９金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除１９金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除１９金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除２０金額() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除２０金額Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除２０金額' の値は DBNull です" &
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除２０金額Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property その他控除計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.その他控除計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 'その他控除計' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.その他控除計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 控除計() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員給与情報マスター合計抽出.控除計Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計抽出' にある列 '控除計' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員給与情報マスター合計抽出.控除計Column) = value
            End Set
        End Property
        
    End Class
    
End Class
