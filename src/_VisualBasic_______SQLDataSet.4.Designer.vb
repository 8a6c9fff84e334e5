Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q給与台帳DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q給与台帳Row)
        
        Private columnチェック As Global.System.Data.DataColumn
        
        Private column年度 As Global.System.Data.DataColumn
        
        Private column月分 As Global.System.Data.DataColumn
        
        Private column社員番号 As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private columnフリガナ As Global.System.Data.DataColumn
        
        Private column性別 As Global.System.Data.DataColumn
        
        Private column本籍 As Global.System.Data.DataColumn
        
        Private column年初居住地 As Global.System.Data.DataColumn
        
        Private column基本給 As Global.System.Data.DataColumn
        
        Private column基本給金額 As Global.System.Data.DataColumn
        
        Private column手当１ As Global.System.Data.DataColumn
        
        Private column手当１金額 As Global.System.Data.DataColumn
        
        Private column手当２ As Global.System.Data.DataColumn
        
        Private column手当２金額 As Global.System.Data.DataColumn
        
        Private column手当３ As Global.System.Data.DataColumn
        
        Private column手当３金額 As Global.System.Data.DataColumn
        
        Private column手当４ As Global.System.Data.DataColumn
        
        Private column手当４金額 As Global.System.Data.DataColumn
        
        Private column手当５ As Global.System.Data.DataColumn
        
        Private column手当５金額 As Global.System.Data.DataColumn
        
        Private column手当６ As Global.System.Data.DataColumn
        
        Private column手当６金額 As Global.System.Data.DataColumn
        
        Private column手当７ As Global.System.Data.DataColumn
        
        Private column手当７金額 As Global.System.Data.DataColumn
        
        Private column手当８ As Global.System.Data.DataColumn
        
        Private column手当８金額 As Global.System.Data.DataColumn
        
        Private column手当９ As Global.System.Data.DataColumn
        
        Private column手当９金額 As Global.System.Data.DataColumn
        
        Private column手当１０ As Global.System.Data.DataColumn
        
        Private column手当１０金額 As Global.System.Data.DataColumn
        
        Private column手当１１ As Global.System.Data.DataColumn
        
        Private column手当１１金額 As Global.System.Data.DataColumn
        
        Private column手当１２ As Global.System.Data.DataColumn
        
        Private column手当１２金額 As Global.System.Data.DataColumn
        
        Private column手当１３ As Global.System.Data.DataColumn
        
        Private column手当１３金額 As Global.System.Data.DataColumn
        
        Private column手当１４ As Global.System.Data.DataColumn
        
        Private column手当１４金額 As Global.System.Data.DataColumn
        
        Private column手当１５ As Global.System.Data.DataColumn
        
        Private column手当１５金額 As Global.System.Data.DataColumn
        
        Private column手当１６ As Global.System.Data.DataColumn
        
        Private column手当１６金額 As Global.System.Data.DataColumn
        
        Private column手当１７ As Global.System.Data.DataColumn
        
        Private column手当１７金額 As Global.System.Data.DataColumn
        
        Private column手当１８ As Global.System.Data.DataColumn
        
        Private column手当１８金額 As Global.System.Data.DataColumn
        
        Private column手当１９ As Global.System.Data.DataColumn
        
        Private column手当１９金額 As Global.System.Data.DataColumn
        
        Private column手当２０ As Global.System.Data.DataColumn
        
        Private column手当２０金額 As Global.System.Data.DataColumn
        
        Private column控除１ As Global.System.Data.DataColumn
        
        Private column控除１金額 As Global.System.Data.DataColumn
        
        Private column控除２ As Global.System.Data.DataColumn
        
        Private column控除２金額 As Global.System.Data.DataColumn
        
        Private column控除３ As Global.System.Data.DataColumn
        
        Private column控除３金額 As Global.System.Data.DataColumn
        
        Private column控除４ As Global.System.Data.DataColumn
        
        Private column控除４金額 As Global.System.Data.DataColumn
        
        Private column控除５ As Global.System.Data.DataColumn
        
        Private column控除５金額 As Global.System.Data.DataColumn
        
        Private column控除６ As Global.System.Data.DataColumn
        
        Private column控除６金額 As Global.System.Data.DataColumn
        
        Private column控除７ As Global.System.Data.DataColumn
        
        Private column控除７金額 As Global.System.Data.DataColumn
        
        Private column控除８ As Global.System.Data.DataColumn
        
        Private column控除８金額 As Global.System.Data.DataColumn
        
        Private column控除９ As Global.System.Data.DataColumn
        
        Private column控除９金額 As Global.System.Data.DataColumn
        
        Private column控除１０ As Global.System.Data.DataColumn
        
        Private column控除１０金額 As Global.System.Data.DataColumn
        
        Private column控除１１ As Global.System.Data.DataColumn
        
        Private column控除１１金額 As Global.System.Data.DataColumn
        
        Private column控除１２ As Global.System.Data.DataColumn
        
        Private column控除１２金額 As Global.System.Data.DataColumn
        
        Private column控除１３ As Global.System.Data.DataColumn
        
        Private column控除１３金額 As Global.System.Data.DataColumn
        
        Private column控除１４ As Global.System.Data.DataColumn
        
        Private column控除１４金額 As Global.System.Data.DataColumn
        
        Private column控除１５ As Global.System.Data.DataColumn
        
        Private column控除１５金額 As Global.System.Data.DataColumn
        
        Private column控除１６ As Global.System.Data.DataColumn
        
        Private column控除１６金額 As Global.System.Data.DataColumn
        
        Private column控除１７ As Global.System.Data.DataColumn
        
        Private column控除１７金額 As Global.System.Data.DataColumn
        
        Private column控除１８ As Global.System.Data.DataColumn
        
        Private column控除１８金額 As Global.System.Data.DataColumn
        
        Private column控除１９ As Global.System.Data.DataColumn
        
        Private column控除１９金額 As Global.System.Data.DataColumn
        
        Private column控除２０ As Global.System.Data.DataColumn
        
        Private column控除２０金額 As Global.System.Data.DataColumn
        
        Private column明細コード As Global.System.Data.DataColumn
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column支店コード As Global.System.Data.DataColumn
        
        Private column入力日 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q給与台帳RowChanging As Q給与台帳RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q給与台帳RowChanged As Q給与台帳RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q給与台帳RowDeleting As Q給与台帳RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q給与台帳RowDeleted As Q給与台帳RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ給与台帳Row(ByVal row As Q給与台帳Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ給与台帳Row( _
                    ByVal チェック As Boolean,  _
                    ByVal 年度 As Short,  _
                    ByVal 月分 As String,  _
                    ByVal 社員番号 As String,  _
                    ByVal 氏名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 性別 As String,  _
                    ByVal 本籍 As String,  _
                    ByVal 年初居住地 As String,  _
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
                    ByVal 明細コード As Integer,  _
                    ByVal 銀行コード As String,  _
                    ByVal 支店コード As String,  _
                    ByVal 入力日 As Date) As Q給与台帳Row
            Dim rowQ給与台帳Row As Q給与台帳Row = CType(Me.NewRow,Q給与台帳Row)
            Dim columnValuesArray() As Object = New Object() {チェック, 年度, 月分, 社員番号, 氏名, フリガナ, 性別, 本籍, 年初居住地, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 明細コード, 銀行コード, 支店コード, 入力日}
            rowQ給与台帳Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ給与台帳Row)
            Return rowQ給与台帳Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q給与台帳DataTable = CType(MyBase.Clone,Q給与台帳DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q給与台帳DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnチェック = MyBase.Columns("チェック")
            Me.column年度 = MyBase.Columns("年度")
            Me.column月分 = MyBase.Columns("月分")
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column性別 = MyBase.Columns("性別")
            Me.column本籍 = MyBase.Columns("本籍")
            Me.column年初居住地 = MyBase.Columns("年初居住地")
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
            Me.column明細コード = MyBase.Columns("明細コード")
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column入力日 = MyBase.Columns("入力日")
        End Sub
        
    End Class
    
End Class
