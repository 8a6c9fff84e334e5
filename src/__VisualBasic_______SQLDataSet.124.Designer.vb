Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与情報マスター累積DataTable
        Inherits Global.System.Data.TypedTableBase(Of T社員給与情報マスター累積Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除７金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除７金額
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
        Public ReadOnly Property 控除８金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除８金額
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
        Public ReadOnly Property 控除９金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除９金額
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
        Public ReadOnly Property 控除１０金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１０金額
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
        Public ReadOnly Property 銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 銀行支店コード代入用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行支店コード代入用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支店名代入用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名代入用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 種Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入力日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力日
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T社員給与情報マスター累積Row
            Get
                Return CType(Me.Rows(index),T社員給与情報マスター累積Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT社員給与情報マスター累積Row(ByVal row As T社員給与情報マスター累積Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT社員給与情報マスター累積Row( _
                    ByVal チェック As Boolean,  _
                    ByVal parentT社員マスターRowByＴ社員給与情報マスター累積_FK00 As T社員マスターRow,  _
                    ByVal 年度 As Short,  _
                    ByVal 月分 As String,  _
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
                    ByVal 銀行コード As String,  _
                    ByVal 支店コード As String,  _
                    ByVal 銀行支店コード代入用 As String,  _
                    ByVal 支店名代入用 As String,  _
                    ByVal 種 As String,  _
                    ByVal 口座番号 As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal 口座名義 As String,  _
                    ByVal 入力日 As Date) As T社員給与情報マスター累積Row
            Dim rowT社員給与情報マスター累積Row As T社員給与情報マスター累積Row = CType(Me.NewRow,T社員給与情報マスター累積Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, チェック, Nothing, 年度, 月分, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, 電話番号, 口座名義, 入力日}
            If (Not (parentT社員マスターRowByＴ社員給与情報マスター累積_FK00) Is Nothing) Then
                columnValuesArray(2) = parentT社員マスターRowByＴ社員給与情報マスター累積_FK00(0)
            End If
            rowT社員給与情報マスター累積Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT社員給与情報マスター累積Row)
            Return rowT社員給与情報マスター累積Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy明細コード(ByVal 明細コード As Integer) As T社員給与情報マスター累積Row
            Return CType(Me.Rows.Find(New Object() {明細コード}),T社員給与情報マスター累積Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T社員給与情報マスター累積DataTable = CType(MyBase.Clone,T社員給与情報マスター累積DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T社員給与情報マスター累積DataTable()
        End Function
        
    End Class
    
End Class
