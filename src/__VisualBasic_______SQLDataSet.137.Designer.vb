Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q給与台帳DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q給与台帳Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnチェック = New Global.System.Data.DataColumn("チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnチェック)
            Me.column年度 = New Global.System.Data.DataColumn("年度", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年度)
            Me.column月分 = New Global.System.Data.DataColumn("月分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月分)
            Me.column社員番号 = New Global.System.Data.DataColumn("社員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員番号)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column本籍 = New Global.System.Data.DataColumn("本籍", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本籍)
            Me.column年初居住地 = New Global.System.Data.DataColumn("年初居住地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年初居住地)
            Me.column基本給 = New Global.System.Data.DataColumn("基本給", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給)
            Me.column基本給金額 = New Global.System.Data.DataColumn("基本給金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給金額)
            Me.column手当１ = New Global.System.Data.DataColumn("手当１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１)
            Me.column手当１金額 = New Global.System.Data.DataColumn("手当１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１金額)
            Me.column手当２ = New Global.System.Data.DataColumn("手当２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当２)
            Me.column手当２金額 = New Global.System.Data.DataColumn("手当２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当２金額)
            Me.column手当３ = New Global.System.Data.DataColumn("手当３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当３)
            Me.column手当３金額 = New Global.System.Data.DataColumn("手当３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当３金額)
            Me.column手当４ = New Global.System.Data.DataColumn("手当４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当４)
            Me.column手当４金額 = New Global.System.Data.DataColumn("手当４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当４金額)
            Me.column手当５ = New Global.System.Data.DataColumn("手当５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当５)
            Me.column手当５金額 = New Global.System.Data.DataColumn("手当５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当５金額)
            Me.column手当６ = New Global.System.Data.DataColumn("手当６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当６)
            Me.column手当６金額 = New Global.System.Data.DataColumn("手当６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当６金額)
            Me.column手当７ = New Global.System.Data.DataColumn("手当７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当７)
            Me.column手当７金額 = New Global.System.Data.DataColumn("手当７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当７金額)
            Me.column手当８ = New Global.System.Data.DataColumn("手当８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当８)
            Me.column手当８金額 = New Global.System.Data.DataColumn("手当８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当８金額)
            Me.column手当９ = New Global.System.Data.DataColumn("手当９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当９)
            Me.column手当９金額 = New Global.System.Data.DataColumn("手当９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当９金額)
            Me.column手当１０ = New Global.System.Data.DataColumn("手当１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１０)
            Me.column手当１０金額 = New Global.System.Data.DataColumn("手当１０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１０金額)
            Me.column手当１１ = New Global.System.Data.DataColumn("手当１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１１)
            Me.column手当１１金額 = New Global.System.Data.DataColumn("手当１１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１１金額)
            Me.column手当１２ = New Global.System.Data.DataColumn("手当１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１２)
            Me.column手当１２金額 = New Global.System.Data.DataColumn("手当１２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１２金額)
            Me.column手当１３ = New Global.System.Data.DataColumn("手当１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１３)
            Me.column手当１３金額 = New Global.System.Data.DataColumn("手当１３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１３金額)
            Me.column手当１４ = New Global.System.Data.DataColumn("手当１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１４)
            Me.column手当１４金額 = New Global.System.Data.DataColumn("手当１４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１４金額)
            Me.column手当１５ = New Global.System.Data.DataColumn("手当１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１５)
            Me.column手当１５金額 = New Global.System.Data.DataColumn("手当１５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１５金額)
            Me.column手当１６ = New Global.System.Data.DataColumn("手当１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１６)
            Me.column手当１６金額 = New Global.System.Data.DataColumn("手当１６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１６金額)
            Me.column手当１７ = New Global.System.Data.DataColumn("手当１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１７)
            Me.column手当１７金額 = New Global.System.Data.DataColumn("手当１７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１７金額)
            Me.column手当１８ = New Global.System.Data.DataColumn("手当１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１８)
            Me.column手当１８金額 = New Global.System.Data.DataColumn("手当１８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１８金額)
            Me.column手当１９ = New Global.System.Data.DataColumn("手当１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１９)
            Me.column手当１９金額 = New Global.System.Data.DataColumn("手当１９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当１９金額)
            Me.column手当２０ = New Global.System.Data.DataColumn("手当２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当２０)
            Me.column手当２０金額 = New Global.System.Data.DataColumn("手当２０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手当２０金額)
            Me.column控除１ = New Global.System.Data.DataColumn("控除１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１)
            Me.column控除１金額 = New Global.System.Data.DataColumn("控除１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１金額)
            Me.column控除２ = New Global.System.Data.DataColumn("控除２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除２)
            Me.column控除２金額 = New Global.System.Data.DataColumn("控除２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除２金額)
            Me.column控除３ = New Global.System.Data.DataColumn("控除３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除３)
            Me.column控除３金額 = New Global.System.Data.DataColumn("控除３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除３金額)
            Me.column控除４ = New Global.System.Data.DataColumn("控除４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除４)
            Me.column控除４金額 = New Global.System.Data.DataColumn("控除４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除４金額)
            Me.column控除５ = New Global.System.Data.DataColumn("控除５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除５)
            Me.column控除５金額 = New Global.System.Data.DataColumn("控除５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除５金額)
            Me.column控除６ = New Global.System.Data.DataColumn("控除６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除６)
            Me.column控除６金額 = New Global.System.Data.DataColumn("控除６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除６金額)
            Me.column控除７ = New Global.System.Data.DataColumn("控除７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除７)
            Me.column控除７金額 = New Global.System.Data.DataColumn("控除７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除７金額)
            Me.column控除８ = New Global.System.Data.DataColumn("控除８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除８)
            Me.column控除８金額 = New Global.System.Data.DataColumn("控除８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除８金額)
            Me.column控除９ = New Global.System.Data.DataColumn("控除９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除９)
            Me.column控除９金額 = New Global.System.Data.DataColumn("控除９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除９金額)
            Me.column控除１０ = New Global.System.Data.DataColumn("控除１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１０)
            Me.column控除１０金額 = New Global.System.Data.DataColumn("控除１０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１０金額)
            Me.column控除１１ = New Global.System.Data.DataColumn("控除１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１１)
            Me.column控除１１金額 = New Global.System.Data.DataColumn("控除１１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１１金額)
            Me.column控除１２ = New Global.System.Data.DataColumn("控除１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１２)
            Me.column控除１２金額 = New Global.System.Data.DataColumn("控除１２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１２金額)
            Me.column控除１３ = New Global.System.Data.DataColumn("控除１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１３)
            Me.column控除１３金額 = New Global.System.Data.DataColumn("控除１３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１３金額)
            Me.column控除１４ = New Global.System.Data.DataColumn("控除１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１４)
            Me.column控除１４金額 = New Global.System.Data.DataColumn("控除１４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１４金額)
            Me.column控除１５ = New Global.System.Data.DataColumn("控除１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１５)
            Me.column控除１５金額 = New Global.System.Data.DataColumn("控除１５金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１５金額)
            Me.column控除１６ = New Global.System.Data.DataColumn("控除１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１６)
            Me.column控除１６金額 = New Global.System.Data.DataColumn("控除１６金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１６金額)
            Me.column控除１７ = New Global.System.Data.DataColumn("控除１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１７)
            Me.column控除１７金額 = New Global.System.Data.DataColumn("控除１７金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１７金額)
            Me.column控除１８ = New Global.System.Data.DataColumn("控除１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１８)
            Me.column控除１８金額 = New Global.System.Data.DataColumn("控除１８金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１８金額)
            Me.column控除１９ = New Global.System.Data.DataColumn("控除１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１９)
            Me.column控除１９金額 = New Global.System.Data.DataColumn("控除１９金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除１９金額)
            Me.column控除２０ = New Global.System.Data.DataColumn("控除２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除２０)
            Me.column控除２０金額 = New Global.System.Data.DataColumn("控除２０金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除２０金額)
            Me.column明細コード = New Global.System.Data.DataColumn("明細コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細コード)
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.column月分.MaxLength = 12
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.MaxLength = 6
            Me.column氏名.MaxLength = 50
            Me.columnフリガナ.MaxLength = 50
            Me.column性別.MaxLength = 2
            Me.column本籍.MaxLength = 255
            Me.column年初居住地.MaxLength = 255
            Me.column基本給.MaxLength = 20
            Me.column手当１.MaxLength = 20
            Me.column手当２.MaxLength = 20
            Me.column手当３.MaxLength = 20
            Me.column手当４.MaxLength = 20
            Me.column手当５.MaxLength = 20
            Me.column手当６.MaxLength = 20
            Me.column手当７.MaxLength = 20
            Me.column手当８.MaxLength = 20
            Me.column手当９.MaxLength = 20
            Me.column手当１０.MaxLength = 20
            Me.column手当１１.MaxLength = 20
            Me.column手当１２.MaxLength = 20
            Me.column手当１３.MaxLength = 20
            Me.column手当１４.MaxLength = 20
            Me.column手当１５.MaxLength = 20
            Me.column手当１６.MaxLength = 20
            Me.column手当１７.MaxLength = 20
            Me.column手当１８.MaxLength = 20
            Me.column手当１９.MaxLength = 20
            Me.column手当２０.MaxLength = 20
            Me.column控除１.MaxLength = 20
            Me.column控除２.MaxLength = 20
            Me.column控除３.MaxLength = 20
            Me.column控除４.MaxLength = 20
            Me.column控除５.MaxLength = 20
            Me.column控除６.MaxLength = 20
            Me.column控除７.MaxLength = 20
            Me.column控除８.MaxLength = 20
            Me.column控除９.MaxLength = 20
            Me.column控除１０.MaxLength = 50
            Me.column控除１１.MaxLength = 20
            Me.column控除１２.MaxLength = 20
            Me.column控除１３.MaxLength = 20
            Me.column控除１４.MaxLength = 20
            Me.column控除１５.MaxLength = 20
            Me.column控除１６.MaxLength = 20
            Me.column控除１７.MaxLength = 20
            Me.column控除１８.MaxLength = 20
            Me.column控除１９.MaxLength = 20
            Me.column控除２０.MaxLength = 20
            Me.column明細コード.AllowDBNull = false
            Me.column銀行コード.MaxLength = 4
            Me.column支店コード.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ給与台帳Row() As Q給与台帳Row
            Return CType(Me.NewRow,Q給与台帳Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q給与台帳Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q給与台帳Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q給与台帳RowChangedEvent) Is Nothing) Then
                RaiseEvent Q給与台帳RowChanged(Me, New Q給与台帳RowChangeEvent(CType(e.Row,Q給与台帳Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q給与台帳RowChangingEvent) Is Nothing) Then
                RaiseEvent Q給与台帳RowChanging(Me, New Q給与台帳RowChangeEvent(CType(e.Row,Q給与台帳Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q給与台帳RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q給与台帳RowDeleted(Me, New Q給与台帳RowChangeEvent(CType(e.Row,Q給与台帳Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q給与台帳RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q給与台帳RowDeleting(Me, New Q給与台帳RowChangeEvent(CType(e.Row,Q給与台帳Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ給与台帳Row(ByVal row As Q給与台帳Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As __VisualBasic人事システム_SQLDataSet = New __VisualBasic人事システム_SQLDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q給与台帳DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Tその他コンボDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tその他コンボRow)
        
        Private column連番 As Global.System.Data.DataColumn
        
        Private column健康診断内容 As Global.System.Data.DataColumn
        
        Private column覚え書き項目 As Global.System.Data.DataColumn
        
        Private column人事考課 As Global.System.Data.DataColumn
        
        Private column人事関連書類 As Global.System.Data.DataColumn
        
        Private column続柄 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tその他コンボ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 連番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連番
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 健康診断内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column健康診断内容
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 覚え書き項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column覚え書き項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 人事考課Column() As Global.System.Data.DataColumn
            Get
                Return Me.column人事考課
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 人事関連書類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column人事関連書類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 続柄Column() As Global.System.Data.DataColumn
            Get
                Return Me.column続柄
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tその他コンボRowChanging As Tその他コンボRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tその他コンボRowChanged As Tその他コンボRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tその他コンボRowDeleting As Tその他コンボRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tその他コンボRowDeleted As Tその他コンボRowChangeEventHandler
        
    End Class
    
End Class
