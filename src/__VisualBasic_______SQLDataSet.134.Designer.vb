Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q給与一覧表DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q給与一覧表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１１金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１１金額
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
        Public ReadOnly Property 控除１２金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１２金額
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
        Public ReadOnly Property 控除１３金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１３金額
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
        Public ReadOnly Property 控除１４金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１４金額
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
        Public ReadOnly Property 控除１５金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１５金額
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
        Public ReadOnly Property 控除１６金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１６金額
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
        Public ReadOnly Property 控除１７金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１７金額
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
        Public ReadOnly Property 控除１８金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１８金額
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
        Public ReadOnly Property 控除１９金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１９金額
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
        Public ReadOnly Property 控除２０金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除２０金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 月分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column月分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 退職年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職年月日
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q給与一覧表Row
            Get
                Return CType(Me.Rows(index),Q給与一覧表Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ給与一覧表Row(ByVal row As Q給与一覧表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ給与一覧表Row( _
                    ByVal 社員番号 As String,  _
                    ByVal 氏名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 性別 As String,  _
                    ByVal 基本給 As String,  _
                    ByVal 基本給金額 As Integer,  _
                    ByVal 手当１ As String,  _
                    ByVal 手当１金額 As Integer,  _
                    ByVal 手当２ As String,  _
                    ByVal 手当２金額 As Integer,  _
                    ByVal 手当３ As String,  _
                    ByVal 手当３金額 As Integer,  _
                    ByVal 手当４ As String,  _
                    ByVal 手当４金額 As Integer,  _
                    ByVal 手当５ As String,  _
                    ByVal 手当５金額 As Integer,  _
                    ByVal 手当６ As String,  _
                    ByVal 手当６金額 As Integer,  _
                    ByVal 手当７ As String,  _
                    ByVal 手当７金額 As Integer,  _
                    ByVal 手当８ As String,  _
                    ByVal 手当８金額 As Integer,  _
                    ByVal 手当９ As String,  _
                    ByVal 手当９金額 As Integer,  _
                    ByVal 手当１０ As String,  _
                    ByVal 手当１０金額 As Integer,  _
                    ByVal 手当１１ As String,  _
                    ByVal 手当１１金額 As Integer,  _
                    ByVal 手当１２ As String,  _
                    ByVal 手当１２金額 As Integer,  _
                    ByVal 手当１３ As String,  _
                    ByVal 手当１３金額 As Integer,  _
                    ByVal 手当１４ As String,  _
                    ByVal 手当１４金額 As Integer,  _
                    ByVal 手当１５ As String,  _
                    ByVal 手当１５金額 As Integer,  _
                    ByVal 手当１６ As String,  _
                    ByVal 手当１６金額 As Integer,  _
                    ByVal 手当１７ As String,  _
                    ByVal 手当１７金額 As Integer,  _
                    ByVal 手当１８ As String,  _
                    ByVal 手当１８金額 As Integer,  _
                    ByVal 手当１９ As String,  _
                    ByVal 手当１９金額 As Integer,  _
                    ByVal 手当２０ As String,  _
                    ByVal 手当２０金額 As Integer,  _
                    ByVal 控除１ As String,  _
                    ByVal 控除１金額 As Integer,  _
                    ByVal 控除２ As String,  _
                    ByVal 控除２金額 As Integer,  _
                    ByVal 控除３ As String,  _
                    ByVal 控除３金額 As Integer,  _
                    ByVal 控除４ As String,  _
                    ByVal 控除４金額 As Integer,  _
                    ByVal 控除５ As String,  _
                    ByVal 控除５金額 As Integer,  _
                    ByVal 控除６ As String,  _
                    ByVal 控除６金額 As Integer,  _
                    ByVal 控除７ As String,  _
                    ByVal 控除７金額 As Integer,  _
                    ByVal 控除８ As String,  _
                    ByVal 控除８金額 As Integer,  _
                    ByVal 控除９ As String,  _
                    ByVal 控除９金額 As Integer,  _
                    ByVal 控除１０ As String,  _
                    ByVal 控除１０金額 As Integer,  _
                    ByVal 控除１１ As String,  _
                    ByVal 控除１１金額 As Integer,  _
                    ByVal 控除１２ As String,  _
                    ByVal 控除１２金額 As Integer,  _
                    ByVal 控除１３ As String,  _
                    ByVal 控除１３金額 As Integer,  _
                    ByVal 控除１４ As String,  _
                    ByVal 控除１４金額 As Integer,  _
                    ByVal 控除１５ As String,  _
                    ByVal 控除１５金額 As Integer,  _
                    ByVal 控除１６ As String,  _
                    ByVal 控除１６金額 As Integer,  _
                    ByVal 控除１７ As String,  _
                    ByVal 控除１７金額 As Integer,  _
                    ByVal 控除１８ As String,  _
                    ByVal 控除１８金額 As Integer,  _
                    ByVal 控除１９ As String,  _
                    ByVal 控除１９金額 As Integer,  _
                    ByVal 控除２０ As String,  _
                    ByVal 控除２０金額 As Integer,  _
                    ByVal 月分 As String,  _
                    ByVal 退職年月日 As Date) As Q給与一覧表Row
            Dim rowQ給与一覧表Row As Q給与一覧表Row = CType(Me.NewRow,Q給与一覧表Row)
            Dim columnValuesArray() As Object = New Object() {社員番号, 氏名, フリガナ, 性別, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 月分, 退職年月日}
            rowQ給与一覧表Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ給与一覧表Row)
            Return rowQ給与一覧表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy社員番号(ByVal 社員番号 As String) As Q給与一覧表Row
            Return CType(Me.Rows.Find(New Object() {社員番号}),Q給与一覧表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q給与一覧表DataTable = CType(MyBase.Clone,Q給与一覧表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q給与一覧表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column性別 = MyBase.Columns("性別")
            Me.column基本給 = MyBase.Columns("基本給")
            Me.column基本給金額 = MyBase.Columns("基本給金額")
            Me.column手当１ = MyBase.Columns("手当１")
            Me.column手当１金額 = MyBase.Columns("手当１金額")
            Me.column手当２ = MyBase.Columns("手当２")
            Me.column手当２金額 = MyBase.Columns("手当２金額")
            Me.column手当３ = MyBase.Columns("手当３")
            Me.column手当３金額 = MyBase.Columns("手当３金額")
            Me.column手当４ = MyBase.Columns("手当４")
            Me.column手当４金額 = MyBase.Columns("手当４金額")
            Me.column手当５ = MyBase.Columns("手当５")
            Me.column手当５金額 = MyBase.Columns("手当５金額")
            Me.column手当６ = MyBase.Columns("手当６")
            Me.column手当６金額 = MyBase.Columns("手当６金額")
            Me.column手当７ = MyBase.Columns("手当７")
            Me.column手当７金額 = MyBase.Columns("手当７金額")
            Me.column手当８ = MyBase.Columns("手当８")
            Me.column手当８金額 = MyBase.Columns("手当８金額")
            Me.column手当９ = MyBase.Columns("手当９")
            Me.column手当９金額 = MyBase.Columns("手当９金額")
            Me.column手当１０ = MyBase.Columns("手当１０")
            Me.column手当１０金額 = MyBase.Columns("手当１０金額")
            Me.column手当１１ = MyBase.Columns("手当１１")
            Me.column手当１１金額 = MyBase.Columns("手当１１金額")
            Me.column手当１２ = MyBase.Columns("手当１２")
            Me.column手当１２金額 = MyBase.Columns("手当１２金額")
            Me.column手当１３ = MyBase.Columns("手当１３")
            Me.column手当１３金額 = MyBase.Columns("手当１３金額")
            Me.column手当１４ = MyBase.Columns("手当１４")
            Me.column手当１４金額 = MyBase.Columns("手当１４金額")
            Me.column手当１５ = MyBase.Columns("手当１５")
            Me.column手当１５金額 = MyBase.Columns("手当１５金額")
            Me.column手当１６ = MyBase.Columns("手当１６")
            Me.column手当１６金額 = MyBase.Columns("手当１６金額")
            Me.column手当１７ = MyBase.Columns("手当１７")
            Me.column手当１７金額 = MyBase.Columns("手当１７金額")
            Me.column手当１８ = MyBase.Columns("手当１８")
            Me.column手当１８金額 = MyBase.Columns("手当１８金額")
            Me.column手当１９ = MyBase.Columns("手当１９")
            Me.column手当１９金額 = MyBase.Columns("手当１９金額")
            Me.column手当２０ = MyBase.Columns("手当２０")
            Me.column手当２０金額 = MyBase.Columns("手当２０金額")
            Me.column控除１ = MyBase.Columns("控除１")
            Me.column控除１金額 = MyBase.Columns("控除１金額")
            Me.column控除２ = MyBase.Columns("控除２")
            Me.column控除２金額 = MyBase.Columns("控除２金額")
            Me.column控除３ = MyBase.Columns("控除３")
            Me.column控除３金額 = MyBase.Columns("控除３金額")
            Me.column控除４ = MyBase.Columns("控除４")
            Me.column控除４金額 = MyBase.Columns("控除４金額")
            Me.column控除５ = MyBase.Columns("控除５")
            Me.column控除５金額 = MyBase.Columns("控除５金額")
            Me.column控除６ = MyBase.Columns("控除６")
            Me.column控除６金額 = MyBase.Columns("控除６金額")
            Me.column控除７ = MyBase.Columns("控除７")
            Me.column控除７金額 = MyBase.Columns("控除７金額")
            Me.column控除８ = MyBase.Columns("控除８")
            Me.column控除８金額 = MyBase.Columns("控除８金額")
            Me.column控除９ = MyBase.Columns("控除９")
            Me.column控除９金額 = MyBase.Columns("控除９金額")
            Me.column控除１０ = MyBase.Columns("控除１０")
            Me.column控除１０金額 = MyBase.Columns("控除１０金額")
            Me.column控除１１ = MyBase.Columns("控除１１")
            Me.column控除１１金額 = MyBase.Columns("控除１１金額")
            Me.column控除１２ = MyBase.Columns("控除１２")
            Me.column控除１２金額 = MyBase.Columns("控除１２金額")
            Me.column控除１３ = MyBase.Columns("控除１３")
            Me.column控除１３金額 = MyBase.Columns("控除１３金額")
            Me.column控除１４ = MyBase.Columns("控除１４")
            Me.column控除１４金額 = MyBase.Columns("控除１４金額")
            Me.column控除１５ = MyBase.Columns("控除１５")
            Me.column控除１５金額 = MyBase.Columns("控除１５金額")
            Me.column控除１６ = MyBase.Columns("控除１６")
            Me.column控除１６金額 = MyBase.Columns("控除１６金額")
            Me.column控除１７ = MyBase.Columns("控除１７")
            Me.column控除１７金額 = MyBase.Columns("控除１７金額")
            Me.column控除１８ = MyBase.Columns("控除１８")
            Me.column控除１８金額 = MyBase.Columns("控除１８金額")
            Me.column控除１９ = MyBase.Columns("控除１９")
            Me.column控除１９金額 = MyBase.Columns("控除１９金額")
            Me.column控除２０ = MyBase.Columns("控除２０")
            Me.column控除２０金額 = MyBase.Columns("控除２０金額")
            Me.column月分 = MyBase.Columns("月分")
            Me.column退職年月日 = MyBase.Columns("退職年月日")
        End Sub
        
    End Class
    
End Class
