Partial Public Class __VisualBasic人事システム_SQLDataSet
  Inherits Global.System.Data.DataSet
  
  Partial Public Class T社員給与情報マスター累積Row
      Inherits Global.System.Data.DataRow
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除４金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除４金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除５Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除５Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除５Null()
          Me(Me.tableT社員給与情報マスター累積.控除５Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除５金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除５金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除５金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除５金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除６Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除６Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除６Null()
          Me(Me.tableT社員給与情報マスター累積.控除６Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除６金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除６金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除６金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除６金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除７Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除７Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除７Null()
          Me(Me.tableT社員給与情報マスター累積.控除７Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除７金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除７金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除７金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除７金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除８Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除８Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除８Null()
          Me(Me.tableT社員給与情報マスター累積.控除８Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除８金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除８金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除８金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除８金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除９Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除９Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除９Null()
          Me(Me.tableT社員給与情報マスター累積.控除９Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除９金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除９金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除９金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除９金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１０Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１０Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１０Null()
          Me(Me.tableT社員給与情報マスター累積.控除１０Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１０金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１０金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１０金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１０金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１１Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１１Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１１Null()
          Me(Me.tableT社員給与情報マスター累積.控除１１Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１１金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１１金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１１金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１１金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１２Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１２Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１２Null()
          Me(Me.tableT社員給与情報マスター累積.控除１２Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１２金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１２金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１２金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１２金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１３Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１３Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１３Null()
          Me(Me.tableT社員給与情報マスター累積.控除１３Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１３金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１３金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１３金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１３金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１４Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１４Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１４Null()
          Me(Me.tableT社員給与情報マスター累積.控除１４Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１４金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１４金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１４金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１４金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１５Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１５Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１５Null()
          Me(Me.tableT社員給与情報マスター累積.控除１５Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１５金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１５金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１５金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１５金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１６Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１６Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１６Null()
          Me(Me.tableT社員給与情報マスター累積.控除１６Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１６金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１６金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１６金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１６金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１７Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１７Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１７Null()
          Me(Me.tableT社員給与情報マスター累積.控除１７Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１７金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１７金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１７金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１７金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１８Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１８Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１８Null()
          Me(Me.tableT社員給与情報マスター累積.控除１８Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１８金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１８金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１８金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１８金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１９Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１９Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１９Null()
          Me(Me.tableT社員給与情報マスター累積.控除１９Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除１９金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除１９金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除１９金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除１９金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除２０Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除２０Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除２０Null()
          Me(Me.tableT社員給与情報マスター累積.控除２０Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is控除２０金額Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.控除２０金額Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set控除２０金額Null()
          Me(Me.tableT社員給与情報マスター累積.控除２０金額Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is銀行コードNull() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.銀行コードColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set銀行コードNull()
          Me(Me.tableT社員給与情報マスター累積.銀行コードColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is支店コードNull() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.支店コードColumn)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set支店コードNull()
          Me(Me.tableT社員給与情報マスター累積.支店コードColumn) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is銀行支店コード代入用Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.銀行支店コード代入用Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set銀行支店コード代入用Null()
          Me(Me.tableT社員給与情報マスター累積.銀行支店コード代入用Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is支店名代入用Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.支店名代入用Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set支店名代入用Null()
          Me(Me.tableT社員給与情報マスター累積.支店名代入用Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is種Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.種Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set種Null()
          Me(Me.tableT社員給与情報マスター累積.種Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is口座番号Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.口座番号Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set口座番号Null()
          Me(Me.tableT社員給与情報マスター累積.口座番号Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is電話番号Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.電話番号Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set電話番号Null()
          Me(Me.tableT社員給与情報マスター累積.電話番号Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is口座名義Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.口座名義Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set口座名義Null()
          Me(Me.tableT社員給与情報マスター累積.口座名義Column) = Global.System.Convert.DBNull
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Function Is入力日Null() As Boolean
          Return Me.IsNull(Me.tableT社員給与情報マスター累積.入力日Column)
      End Function
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Sub Set入力日Null()
          Me(Me.tableT社員給与情報マスター累積.入力日Column) = Global.System.Convert.DBNull
      End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class Q社員給与情報マスター合計Row
      Inherits Global.System.Data.DataRow
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
          MyBase.New(rb)
          Me.tableQ社員給与情報マスター合計 = CType(Me.Table,Q社員給与情報マスター合計DataTable)
      End Sub
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property 社員番号() As String
          Get
              Return CType(Me(Me.tableQ社員給与情報マスター合計.社員番号Column),String)
          End Get
          Set
              Me(Me.tableQ社員給与情報マスター合計.社員番号Column) = value
          End Set
      End Property
      
      <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
       Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
      Public Property 基本給金額() As Integer
          Get
              Try 
                  Return CType(Me(Me.tableQ社員給与情報マスター合計.基本給金額Column),Integer)
              Catch e As Global.System.InvalidCastException
                  Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員給与情報マスター合計' にある列 '基本給金額' の値は DBNull です。", e)
              End Try
          End Get
          Set
              Me(Me.tableQ社員給与情報マスター合計.基本給金額Column) = value
          End Set
      End Property
      
  End Class
  
End Class
