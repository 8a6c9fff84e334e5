Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員給与情報マスター累積Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is月分Null() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター累積.月分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set月分Null()
            Me(Me.tableQ社員給与情報マスター累積.月分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsチェックNull() As Boolean
            Return Me.IsNull(Me.tableQ社員給与情報マスター累積.チェックColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetチェックNull()
            Me(Me.tableQ社員給与情報マスター累積.チェックColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T社員給与マスターRow
        Inherits Global.System.Data.DataRow
        
        Private tableT社員給与マスター As T社員給与マスターDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT社員給与マスター = CType(Me.Table,T社員給与マスターDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance1() As String
            Get
                Return CType(Me(Me.tableT社員給与マスター.手当１Column),String)
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance7() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance8() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance9() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance10() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance11() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance12() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance13() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance14() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance15() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance16() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance17() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance18() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance19() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当１９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当１９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当１９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Allowance20() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.手当２０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '手当２０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.手当２０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction1() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction6() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction7() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除７Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除７' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除７Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction8() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除８Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除８' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除８Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction9() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除９Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除９' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除９Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction10() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１０Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１０' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１０Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction11() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction12() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction13() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction14() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction15() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Deduction16() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員給与マスター.控除１６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員給与マスター' にある列 '控除１６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員給与マスター.控除１６Column) = value
            End Set
        End Property
        
    End Class
    
End Class
