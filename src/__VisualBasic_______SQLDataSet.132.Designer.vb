Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員給与情報マスタークエリDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q社員給与情報マスタークエリRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column部署名 = MyBase.Columns("部署名")
            Me.column役職名 = MyBase.Columns("役職名")
            Me.column等級名 = MyBase.Columns("等級名")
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
            Me.column銀行コード = MyBase.Columns("銀行コード")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column銀行名カナ = MyBase.Columns("銀行名カナ")
            Me.column支店コード = MyBase.Columns("支店コード")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column支店名カナ = MyBase.Columns("支店名カナ")
            Me.column種 = MyBase.Columns("種")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.column月分 = MyBase.Columns("月分")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.column年度 = MyBase.Columns("年度")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column年齢 = MyBase.Columns("年齢")
            Me.column入社年月日 = MyBase.Columns("入社年月日")
            Me.column勤続１ = MyBase.Columns("勤続１")
            Me.column退職年月日 = MyBase.Columns("退職年月日")
            Me.column勤続２ = MyBase.Columns("勤続２")
            Me.column銀行支店コード代入用 = MyBase.Columns("銀行支店コード代入用")
            Me.column支店名代入用 = MyBase.Columns("支店名代入用")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column社員番号 = New Global.System.Data.DataColumn("社員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員番号)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column部署名 = New Global.System.Data.DataColumn("部署名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部署名)
            Me.column役職名 = New Global.System.Data.DataColumn("役職名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職名)
            Me.column等級名 = New Global.System.Data.DataColumn("等級名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級名)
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
            Me.column銀行コード = New Global.System.Data.DataColumn("銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行コード)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.column銀行名カナ = New Global.System.Data.DataColumn("銀行名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名カナ)
            Me.column支店コード = New Global.System.Data.DataColumn("支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店コード)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column支店名カナ = New Global.System.Data.DataColumn("支店名カナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名カナ)
            Me.column種 = New Global.System.Data.DataColumn("種", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column電話番号 = New Global.System.Data.DataColumn("電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話番号)
            Me.column月分 = New Global.System.Data.DataColumn("月分", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column月分)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.column年度 = New Global.System.Data.DataColumn("年度", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年度)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column年齢 = New Global.System.Data.DataColumn("年齢", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢)
            Me.column入社年月日 = New Global.System.Data.DataColumn("入社年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入社年月日)
            Me.column勤続１ = New Global.System.Data.DataColumn("勤続１", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤続１)
            Me.column退職年月日 = New Global.System.Data.DataColumn("退職年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職年月日)
            Me.column勤続２ = New Global.System.Data.DataColumn("勤続２", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤続２)
            Me.column銀行支店コード代入用 = New Global.System.Data.DataColumn("銀行支店コード代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行支店コード代入用)
            Me.column支店名代入用 = New Global.System.Data.DataColumn("支店名代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名代入用)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column社員番号}, true))
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.Unique = true
            Me.column社員番号.MaxLength = 6
            Me.column氏名.MaxLength = 50
            Me.columnフリガナ.MaxLength = 50
            Me.column部署名.MaxLength = 20
            Me.column役職名.MaxLength = 20
            Me.column等級名.MaxLength = 10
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
            Me.column控除１０.MaxLength = 20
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
            Me.column銀行コード.MaxLength = 4
            Me.column銀行名.MaxLength = 255
            Me.column銀行名カナ.MaxLength = 255
            Me.column支店コード.MaxLength = 3
            Me.column支店名.MaxLength = 255
            Me.column支店名カナ.MaxLength = 255
            Me.column種.MaxLength = 4
            Me.column口座番号.MaxLength = 10
            Me.column電話番号.MaxLength = 12
            Me.column月分.MaxLength = 12
            Me.column口座名義.MaxLength = 30
            Me.column年齢.ReadOnly = true
            Me.column勤続１.ReadOnly = true
            Me.column勤続２.ReadOnly = true
            Me.column銀行支店コード代入用.MaxLength = 8
            Me.column支店名代入用.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ社員給与情報マスタークエリRow() As Q社員給与情報マスタークエリRow
            Return CType(Me.NewRow,Q社員給与情報マスタークエリRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q社員給与情報マスタークエリRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q社員給与情報マスタークエリRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q社員給与情報マスタークエリRowChangedEvent) Is Nothing) Then
                RaiseEvent Q社員給与情報マスタークエリRowChanged(Me, New Q社員給与情報マスタークエリRowChangeEvent(CType(e.Row,Q社員給与情報マスタークエリRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q社員給与情報マスタークエリRowChangingEvent) Is Nothing) Then
                RaiseEvent Q社員給与情報マスタークエリRowChanging(Me, New Q社員給与情報マスタークエリRowChangeEvent(CType(e.Row,Q社員給与情報マスタークエリRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q社員給与情報マスタークエリRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q社員給与情報マスタークエリRowDeleted(Me, New Q社員給与情報マスタークエリRowChangeEvent(CType(e.Row,Q社員給与情報マスタークエリRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
