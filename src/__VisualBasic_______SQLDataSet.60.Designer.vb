Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与マスターDataTable
        Inherits Global.System.Data.TypedTableBase(Of T社員給与マスターRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の年金１Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の年金１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の年金２Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の年金２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の年金３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の年金３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の年金４Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の年金４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の年金５Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の年金５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の年金６Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の年金６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 項目１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 項目２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 項目３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column項目３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 至Column() As Global.System.Data.DataColumn
            Get
                Return Me.column至
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 至２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column至２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 社員画像フォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column社員画像フォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 履歴書画像フォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column履歴書画像フォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T社員給与マスターRow
            Get
                Return CType(Me.Rows(index),T社員給与マスターRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与マスターRowChanging As T社員給与マスターRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与マスターRowChanged As T社員給与マスターRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与マスターRowDeleting As T社員給与マスターRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与マスターRowDeleted As T社員給与マスターRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT社員給与マスターRow(ByVal row As T社員給与マスターRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT社員給与マスターRow(ByVal 手当１ As String, ByVal 手当２ As String, ByVal 手当３ As String, ByVal 手当４ As String, ByVal 手当５ As String, ByVal 手当６ As String, ByVal 手当７ As String, ByVal 手当８ As String, ByVal 手当９ As String, ByVal 手当１０ As String, ByVal 手当１１ As String, ByVal 手当１２ As String, ByVal 手当１３ As String, ByVal 手当１４ As String, ByVal 手当１５ As String, ByVal 手当１６ As String, ByVal 手当１７ As String, ByVal 手当１８ As String, ByVal 手当１９ As String, ByVal 手当２０ As String, ByVal 控除１ As String, ByVal 控除２ As String, ByVal 控除３ As String, ByVal 控除４ As String, ByVal 控除５ As String, ByVal 控除６ As String, ByVal 控除７ As String, ByVal 控除８ As String, ByVal 控除９ As String, ByVal 控除１０ As String, ByVal 控除１１ As String, ByVal 控除１２ As String, ByVal 控除１３ As String, ByVal 控除１４ As String, ByVal 控除１５ As String, ByVal 控除１６ As String, ByVal 控除１７ As String, ByVal 控除１８ As String, ByVal 控除１９ As String, ByVal 控除２０ As String, ByVal その他の年金１ As String, ByVal その他の年金２ As String, ByVal その他の年金３ As String, ByVal その他の年金４ As String, ByVal その他の年金５ As String, ByVal その他の年金６ As String, ByVal 項目１ As String, ByVal 項目２ As String, ByVal 項目３ As String, ByVal 自 As Date, ByVal 至 As Date, ByVal 自２ As Date, ByVal 至２ As Date, ByVal 社員画像フォルダパス As String, ByVal 履歴書画像フォルダパス As String) As T社員給与マスターRow
            Dim rowT社員給与マスターRow As T社員給与マスターRow = CType(Me.NewRow,T社員給与マスターRow)
            Dim columnValuesArray() As Object = New Object() {手当１, 手当２, 手当３, 手当４, 手当５, 手当６, 手当７, 手当８, 手当９, 手当１０, 手当１１, 手当１２, 手当１３, 手当１４, 手当１５, 手当１６, 手当１７, 手当１８, 手当１９, 手当２０, 控除１, 控除２, 控除３, 控除４, 控除５, 控除６, 控除７, 控除８, 控除９, 控除１０, 控除１１, 控除１２, 控除１３, 控除１４, 控除１５, 控除１６, 控除１７, 控除１８, 控除１９, 控除２０, その他の年金１, その他の年金２, その他の年金３, その他の年金４, その他の年金５, その他の年金６, 項目１, 項目２, 項目３, 自, 至, 自２, 至２, 社員画像フォルダパス, 履歴書画像フォルダパス}
            rowT社員給与マスターRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT社員給与マスターRow)
            Return rowT社員給与マスターRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy手当１(ByVal 手当１ As String) As T社員給与マスターRow
            Return CType(Me.Rows.Find(New Object() {手当１}),T社員給与マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T社員給与マスターDataTable = CType(MyBase.Clone,T社員給与マスターDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T社員給与マスターDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column手当１ = MyBase.Columns("手当１")
            Me.column手当２ = MyBase.Columns("手当２")
            Me.column手当３ = MyBase.Columns("手当３")
            Me.column手当４ = MyBase.Columns("手当４")
            Me.column手当５ = MyBase.Columns("手当５")
            Me.column手当６ = MyBase.Columns("手当６")
            Me.column手当７ = MyBase.Columns("手当７")
            Me.column手当８ = MyBase.Columns("手当８")
            Me.column手当９ = MyBase.Columns("手当９")
            Me.column手当１０ = MyBase.Columns("手当１０")
            Me.column手当１１ = MyBase.Columns("手当１１")
            Me.column手当１２ = MyBase.Columns("手当１２")
            Me.column手当１３ = MyBase.Columns("手当１３")
            Me.column手当１４ = MyBase.Columns("手当１４")
            Me.column手当１５ = MyBase.Columns("手当１５")
            Me.column手当１６ = MyBase.Columns("手当１６")
            Me.column手当１７ = MyBase.Columns("手当１７")
            Me.column手当１８ = MyBase.Columns("手当１８")
            Me.column手当１９ = MyBase.Columns("手当１９")
            Me.column手当２０ = MyBase.Columns("手当２０")
            Me.column控除１ = MyBase.Columns("控除１")
            Me.column控除２ = MyBase.Columns("控除２")
            Me.column控除３ = MyBase.Columns("控除３")
            Me.column控除４ = MyBase.Columns("控除４")
            Me.column控除５ = MyBase.Columns("控除５")
            Me.column控除６ = MyBase.Columns("控除６")
            Me.column控除７ = MyBase.Columns("控除７")
            Me.column控除８ = MyBase.Columns("控除８")
            Me.column控除９ = MyBase.Columns("控除９")
            Me.column控除１０ = MyBase.Columns("控除１０")
            Me.column控除１１ = MyBase.Columns("控除１１")
            Me.column控除１２ = MyBase.Columns("控除１２")
            Me.column控除１３ = MyBase.Columns("控除１３")
            Me.column控除１４ = MyBase.Columns("控除１４")
            Me.column控除１５ = MyBase.Columns("控除１５")
            Me.column控除１６ = MyBase.Columns("控除１６")
            Me.column控除１７ = MyBase.Columns("控除１７")
            Me.column控除１８ = MyBase.Columns("控除１８")
            Me.column控除１９ = MyBase.Columns("控除１９")
            Me.column控除２０ = MyBase.Columns("控除２０")
            Me.columnその他の年金１ = MyBase.Columns("その他の年金１")
            Me.columnその他の年金２ = MyBase.Columns("その他の年金２")
            Me.columnその他の年金３ = MyBase.Columns("その他の年金３")
            Me.columnその他の年金４ = MyBase.Columns("その他の年金４")
            Me.columnその他の年金５ = MyBase.Columns("その他の年金５")
            Me.columnその他の年金６ = MyBase.Columns("その他の年金６")
            Me.column項目１ = MyBase.Columns("項目１")
            Me.column項目２ = MyBase.Columns("項目２")
            Me.column項目３ = MyBase.Columns("項目３")
            Me.column自 = MyBase.Columns("自")
            Me.column至 = MyBase.Columns("至")
            Me.column自２ = MyBase.Columns("自２")
            Me.column至２ = MyBase.Columns("至２")
            Me.column社員画像フォルダパス = MyBase.Columns("社員画像フォルダパス")
            Me.column履歴書画像フォルダパス = MyBase.Columns("履歴書画像フォルダパス")
        End Sub
        
    End Class
    
End Class
