Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員給与情報マスター合計抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q社員給与情報マスター合計抽出Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ社員給与情報マスター合計抽出Row(ByVal row As Q社員給与情報マスター合計抽出Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ社員給与情報マスター合計抽出Row( _
                    ByVal 社員番号 As String,  _
                    ByVal 基本給金額 As Integer,  _
                    ByVal 手当１金額 As Integer,  _
                    ByVal 手当２金額 As Integer,  _
                    ByVal 手当３金額 As Integer,  _
                    ByVal 手当４金額 As Integer,  _
                    ByVal 手当５金額 As Integer,  _
                    ByVal 手当６金額 As Integer,  _
                    ByVal 手当７金額 As Integer,  _
                    ByVal 手当８金額 As Integer,  _
                    ByVal 手当９金額 As Integer,  _
                    ByVal 手当１０金額 As Integer,  _
                    ByVal 手当１１金額 As Integer,  _
                    ByVal 手当１２金額 As Integer,  _
                    ByVal 手当１３金額 As Integer,  _
                    ByVal 手当１４金額 As Integer,  _
                    ByVal 手当１５金額 As Integer,  _
                    ByVal 手当１６金額 As Integer,  _
                    ByVal 手当１７金額 As Integer,  _
                    ByVal 手当１８金額 As Integer,  _
                    ByVal 手当１９金額 As Integer,  _
                    ByVal 手当２０金額 As Integer,  _
                    ByVal 総支給額 As Integer,  _
                    ByVal 内課税対象額 As Integer,  _
                    ByVal 内非課税対象額 As Integer,  _
                    ByVal 控除１金額 As Integer,  _
                    ByVal 控除２金額 As Integer,  _
                    ByVal 控除３金額 As Integer,  _
                    ByVal 控除４金額 As Integer,  _
                    ByVal 控除５金額 As Integer,  _
                    ByVal 社保控除計 As Integer,  _
                    ByVal 社保控除後給与 As Integer,  _
                    ByVal 内課税対象額２ As Integer,  _
                    ByVal 控除６金額 As Integer,  _
                    ByVal 控除７金額 As Integer,  _
                    ByVal 控除８金額 As Integer,  _
                    ByVal 控除９金額 As Integer,  _
                    ByVal 控除１０金額 As Integer,  _
                    ByVal 控除１１金額 As Integer,  _
                    ByVal 控除１２金額 As Integer,  _
                    ByVal 控除１３金額 As Integer,  _
                    ByVal 控除１４金額 As Integer,  _
                    ByVal 控除１５金額 As Integer,  _
                    ByVal 控除１６金額 As Integer,  _
                    ByVal 控除１７金額 As Integer,  _
                    ByVal 控除１８金額 As Integer,  _
                    ByVal 控除１９金額 As Integer,  _
                    ByVal 控除２０金額 As Integer,  _
                    ByVal その他控除計 As Integer,  _
                    ByVal 控除計 As Integer,  _
                    ByVal 振込額 As Integer) As Q社員給与情報マスター合計抽出Row
            Dim row As Q社員給与情報マスター合計抽出Row = CType(Me.NewRow,Q社員給与情報マスター合計抽出Row)
            Dim columnValuesArray() As Object = New Object() {社員番号, 基本給金額, 手当１金額, 手当２金額, 手当３金額, 手当４金額, 手当５金額, 手当６金額, 手当７金額, 手当８金額, 手当９金額, 手当１０金額, 手当１１金額, 手当１２金額, 手当１３金額, 手当１４金額, 手当１５金額, 手当１６金額, 手当１７金額, 手当１８金額, 手当１９金額, 手当２０金額, 総支給額, 内課税対象額, 内非課税対象額, 控除１金額, 控除２金額, 控除３金額, 控除４金額, 控除５金額, 社保控除計, 社保控除後給与, 内課税対象額２, 控除６金額, 控除７金額, 控除８金額, 控除９金額, 控除１０金額, 控除１１金額, 控除１２金額, 控除１３金額, 控除１４金額, 控除１５金額, 控除１６金額, 控除１７金額, 控除１８金額, 控除１９金額, 控除２０金額, その他控除計, 控除計, 振込額}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy社員番号(ByVal 社員番号 As String) As Q社員給与情報マスター合計抽出Row
            Return CType(Me.Rows.Find(New Object() {社員番号}),Q社員給与情報マスター合計抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q社員給与情報マスター合計抽出DataTable = CType(MyBase.Clone,Q社員給与情報マスター合計抽出DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q社員給与情報マスター合計抽出DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column基本給金額 = MyBase.Columns("基本給金額")
            Me.column手当１金額 = MyBase.Columns("手当１金額")
            Me.column手当２金額 = MyBase.Columns("手当２金額")
            Me.column手当３金額 = MyBase.Columns("手当３金額")
            Me.column手当４金額 = MyBase.Columns("手当４金額")
            Me.column手当５金額 = MyBase.Columns("手当５金額")
            Me.column手当６金額 = MyBase.Columns("手当６金額")
            Me.column手当７金額 = MyBase.Columns("手当７金額")
            Me.column手当８金額 = MyBase.Columns("手当８金額")
            Me.column手当９金額 = MyBase.Columns("手当９金額")
            Me.column手当１０金額 = MyBase.Columns("手当１０金額")
            Me.column手当１１金額 = MyBase.Columns("手当１１金額")
            Me.column手当１２金額 = MyBase.Columns("手当１２金額")
            Me.column手当１３金額 = MyBase.Columns("手当１３金額")
            Me.column手当１４金額 = MyBase.Columns("手当１４金額")
            Me.column手当１５金額 = MyBase.Columns("手当１５金額")
            Me.column手当１６金額 = MyBase.Columns("手当１６金額")
            Me.column手当１７金額 = MyBase.Columns("手当１７金額")
            Me.column手当１８金額 = MyBase.Columns("手当１８金額")
            Me.column手当１９金額 = MyBase.Columns("手当１９金額")
            Me.column手当２０金額 = MyBase.Columns("手当２０金額")
            Me.column総支給額 = MyBase.Columns("総支給額")
            Me.column内課税対象額 = MyBase.Columns("内課税対象額")
            Me.column内非課税対象額 = MyBase.Columns("内非課税対象額")
            Me.column控除１金額 = MyBase.Columns("控除１金額")
            Me.column控除２金額 = MyBase.Columns("控除２金額")
            Me.column控除３金額 = MyBase.Columns("控除３金額")
            Me.column控除４金額 = MyBase.Columns("控除４金額")
            Me.column控除５金額 = MyBase.Columns("控除５金額")
            Me.column社保控除計 = MyBase.Columns("社保控除計")
            Me.column社保控除後給与 = MyBase.Columns("社保控除後給与")
            Me.column内課税対象額２ = MyBase.Columns("内課税対象額２")
            Me.column控除６金額 = MyBase.Columns("控除６金額")
            Me.column控除７金額 = MyBase.Columns("控除７金額")
            Me.column控除８金額 = MyBase.Columns("控除８金額")
            Me.column控除９金額 = MyBase.Columns("控除９金額")
            Me.column控除１０金額 = MyBase.Columns("控除１０金額")
            Me.column控除１１金額 = MyBase.Columns("控除１１金額")
            Me.column控除１２金額 = MyBase.Columns("控除１２金額")
            Me.column控除１３金額 = MyBase.Columns("控除１３金額")
            Me.column控除１４金額 = MyBase.Columns("控除１４金額")
            Me.column控除１５金額 = MyBase.Columns("控除１５金額")
            Me.column控除１６金額 = MyBase.Columns("控除１６金額")
            Me.column控除１７金額 = MyBase.Columns("控除１７金額")
            Me.column控除１８金額 = MyBase.Columns("控除１８金額")
            Me.column控除１９金額 = MyBase.Columns("控除１９金額")
            Me.column控除２０金額 = MyBase.Columns("控除２０金額")
            Me.columnその他控除計 = MyBase.Columns("その他控除計")
            Me.column控除計 = MyBase.Columns("控除計")
            Me.column振込額 = MyBase.Columns("振込額")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column社員番号 = New Global.System.Data.DataColumn("社員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員番号)
            Me.column基本給金額 = New Global.System.Data.DataColumn("基本給金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給金額)
            Me.column手当１金額 = New Global.System.Data.DataColumn("手当１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１金額)
            Me.column手当２金額 = New Global.System.Data.DataColumn("手当２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当２金額)
            Me.column手当３金額 = New Global.System.Data.DataColumn("手当３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当３金額)
            Me.column手当４金額 = New Global.System.Data.DataColumn("手当４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当４金額)
            Me.column手当５金額 = New Global.System.Data.DataColumn("手当５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当５金額)
            Me.column手当６金額 = New Global.System.Data.DataColumn("手当６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当６金額)
            Me.column手当７金額 = New Global.System.Data.DataColumn("手当７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当７金額)
            Me.column手当８金額 = New Global.System.Data.DataColumn("手当８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当８金額)
            Me.column手当９金額 = New Global.System.Data.DataColumn("手当９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当９金額)
            Me.column手当１０金額 = New Global.System.Data.DataColumn("手当１０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１０金額)
            Me.column手当１１金額 = New Global.System.Data.DataColumn("手当１１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１１金額)
            Me.column手当１２金額 = New Global.System.Data.DataColumn("手当１２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１２金額)
            Me.column手当１３金額 = New Global.System.Data.DataColumn("手当１３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１３金額)
            Me.column手当１４金額 = New Global.System.Data.DataColumn("手当１４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１４金額)
            Me.column手当１５金額 = New Global.System.Data.DataColumn("手当１５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１５金額)
            Me.column手当１６金額 = New Global.System.Data.DataColumn("手当１６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１６金額)
            Me.column手当１７金額 = New Global.System.Data.DataColumn("手当１７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１７金額)
            Me.column手当１８金額 = New Global.System.Data.DataColumn("手当１８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１８金額)
            Me.column手当１９金額 = New Global.System.Data.DataColumn("手当１９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１９金額)
            Me.column手当２０金額 = New Global.System.Data.DataColumn("手当２０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当２０金額)
            Me.column総支給額 = New Global.System.Data.DataColumn("総支給額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column総支給額)
            Me.column内課税対象額 = New Global.System.Data.DataColumn("内課税対象額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内課税対象額)
            Me.column内非課税対象額 = New Global.System.Data.DataColumn("内非課税対象額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内非課税対象額)
            Me.column控除１金額 = New Global.System.Data.DataColumn("控除１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１金額)
            Me.column控除２金額 = New Global.System.Data.DataColumn("控除２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除２金額)
            Me.column控除３金額 = New Global.System.Data.DataColumn("控除３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除３金額)
            Me.column控除４金額 = New Global.System.Data.DataColumn("控除４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除４金額)
            Me.column控除５金額 = New Global.System.Data.DataColumn("控除５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除５金額)
            Me.column社保控除計 = New Global.System.Data.DataColumn("社保控除計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社保控除計)
            Me.column社保控除後給与 = New Global.System.Data.DataColumn("社保控除後給与", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社保控除後給与)
            Me.column内課税対象額２ = New Global.System.Data.DataColumn("内課税対象額２", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内課税対象額２)
            Me.column控除６金額 = New Global.System.Data.DataColumn("控除６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除６金額)
            Me.column控除７金額 = New Global.System.Data.DataColumn("控除７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除７金額)
            Me.column控除８金額 = New Global.System.Data.DataColumn("控除８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除８金額)
            Me.column控除９金額 = New Global.System.Data.DataColumn("控除９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除９金額)
            Me.column控除１０金額 = New Global.System.Data.DataColumn("控除１０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１０金額)
            Me.column控除１１金額 = New Global.System.Data.DataColumn("控除１１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１１金額)
            Me.column控除１２金額 = New Global.System.Data.DataColumn("控除１２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１２金額)
            Me.column控除１３金額 = New Global.System.Data.DataColumn("控除１３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１３金額)
            Me.column控除１４金額 = New Global.System.Data.DataColumn("控除１４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１４金額)
            Me.column控除１５金額 = New Global.System.Data.DataColumn("控除１５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１５金額)
            Me.column控除１６金額 = New Global.System.Data.DataColumn("控除１６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１６金額)
            Me.column控除１７金額 = New Global.System.Data.DataColumn("控除１７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１７金額)
            Me.column控除１８金額 = New Global.System.Data.DataColumn("控除１８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１８金額)
            Me.column控除１９金額 = New Global.System.Data.DataColumn("控除１９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１９金額)
            Me.column控除２０金額 = New Global.System.Data.DataColumn("控除２０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除２０金額)
            Me.columnその他控除計 = New Global.System.Data.DataColumn("その他控除計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他控除計)
            Me.column控除計 = New Global.System.Data.DataColumn("控除計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除計)
            Me.column振込額 = New Global.System.Data.DataColumn("振込額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column振込額)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column社員番号}, true))
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.Unique = true
            Me.column社員番号.MaxLength = 6
            Me.column基本給金額.ReadOnly = true
            Me.column手当１金額.ReadOnly = true
            Me.column手当２金額.ReadOnly = true
            Me.column手当３金額.ReadOnly = true
            Me.column手当４金額.ReadOnly = true
            Me.column手当５金額.ReadOnly = true
            Me.column手当６金額.ReadOnly = true
            Me.column手当７金額.ReadOnly = true
            Me.column手当８金額.ReadOnly = true
            Me.column手当９金額.ReadOnly = true
            Me.column手当１０金額.ReadOnly = true
            Me.column手当１１金額.ReadOnly = true
            Me.column手当１２金額.ReadOnly = true
            Me.column手当１３金額.ReadOnly = true
            Me.column手当１４金額.ReadOnly = true
            Me.column手当１５金額.ReadOnly = true
            Me.column手当１６金額.ReadOnly = true
            Me.column手当１７金額.ReadOnly = true
            Me.column手当１８金額.ReadOnly = true
            Me.column手当１９金額.ReadOnly = true
            Me.column手当２０金額.ReadOnly = true
            Me.column総支給額.ReadOnly = true
            Me.column内課税対象額.ReadOnly = true
            Me.column内非課税対象額.ReadOnly = true
            Me.column控除１金額.ReadOnly = true
            Me.column控除２金額.ReadOnly = true
            Me.column控除３金額.ReadOnly = true
            Me.column控除４金額.ReadOnly = true
            Me.column控除５金額.ReadOnly = true
            Me.column社保控除計.ReadOnly = true
            Me.column社保控除後給与.ReadOnly = true
            Me.column内課税対象額２.ReadOnly = true
            Me.column控除６金額.ReadOnly = true
            Me.column控除７金額.ReadOnly = true
            Me.column控除８金額.ReadOnly = true
            Me.column控除９金額.ReadOnly = true
            Me.column控除１０金額.ReadOnly = true
            Me.column控除１１金額.ReadOnly = true
            Me.column控除１２金額.ReadOnly = true
            Me.column控除１３金額.ReadOnly = true
            Me.column控除１４金額.ReadOnly = true
            Me.column控除１５金額.ReadOnly = true
            Me.column控除１６金額.ReadOnly = true
            Me.column控除１７金額.ReadOnly = true
            Me.column控除１８金額.ReadOnly = true
            Me.column控除１９金額.ReadOnly = true
            Me.column控除２０金額.ReadOnly = true
            Me.columnその他控除計.ReadOnly = true
            Me.column控除計.ReadOnly = true
            Me.column振込額.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ社員給与情報マスター合計抽出Row() As Q社員給与情報マスター合計抽出Row
            Return CType(Me.NewRow,Q社員給与情報マスター合計抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q社員給与情報マスター合計抽出Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q社員給与情報マスター合計抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q社員給与情報マスター合計抽出RowChanged(Me, New Q社員給与情報マスター合計抽出RowChangeEvent(CType(e.Row,Q社員給与情報マスター合計抽出Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q社員給与情報マスター合計抽出RowChanging(Me, New Q社員給与情報マスター合計抽出RowChangeEvent(CType(e.Row,Q社員給与情報マスター合計抽出Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q社員給与情報マスター合計抽出RowDeleted(Me, New Q社員給与情報マスター合計抽出RowChangeEvent(CType(e.Row,Q社員給与情報マスター合計抽出Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q社員給与情報マスター合計抽出RowDeleting(Me, New Q社員給与情報マスター合計抽出RowChangeEvent(CType(e.Row,Q社員給与情報マスター合計抽出Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ社員給与情報マスター合計抽出Row(ByVal row As Q社員給与情報マスター合計抽出Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
