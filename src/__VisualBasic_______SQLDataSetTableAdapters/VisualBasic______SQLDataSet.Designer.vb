Option Strict Off
Option Explicit On

Imports System.Data.SqlClient

Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員給与情報マスター累積TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T社員給与情報マスター累積"
            tableMapping.ColumnMappings.Add("明細コード", "明細コード")
            tableMapping.ColumnMappings.Add("チェック", "チェック")
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("年度", "年度")
            tableMapping.ColumnMappings.Add("月分", "月分")
            tableMapping.ColumnMappings.Add("基本給", "基本給")
            tableMapping.ColumnMappings.Add("基本給金額", "基本給金額")
            tableMapping.ColumnMappings.Add("手当１", "手当１")
            tableMapping.ColumnMappings.Add("手当１金額", "手当１金額")
            tableMapping.ColumnMappings.Add("手当２", "手当２")
            tableMapping.ColumnMappings.Add("手当２金額", "手当２金額")
            tableMapping.ColumnMappings.Add("手当３", "手当３")
            tableMapping.ColumnMappings.Add("手当３金額", "手当３金額")
            tableMapping.ColumnMappings.Add("手当４", "手当４")
            tableMapping.ColumnMappings.Add("手当４金額", "手当４金額")
            tableMapping.ColumnMappings.Add("手当５", "手当５")
            tableMapping.ColumnMappings.Add("手当５金額", "手当５金額")
            tableMapping.ColumnMappings.Add("手当６", "手当６")
            tableMapping.ColumnMappings.Add("手当６金額", "手当６金額")
            tableMapping.ColumnMappings.Add("手当７", "手当７")
            tableMapping.ColumnMappings.Add("手当７金額", "手当７金額")
            tableMapping.ColumnMappings.Add("手当８", "手当８")
            tableMapping.ColumnMappings.Add("手当８金額", "手当８金額")
            tableMapping.ColumnMappings.Add("手当９", "手当９")
            tableMapping.ColumnMappings.Add("手当９金額", "手当９金額")
            tableMapping.ColumnMappings.Add("手当１０", "手当１０")
            tableMapping.ColumnMappings.Add("手当１０金額", "手当１０金額")
            tableMapping.ColumnMappings.Add("手当１１", "手当１１")
            tableMapping.ColumnMappings.Add("手当１１金額", "手当１１金額")
            tableMapping.ColumnMappings.Add("手当１２", "手当１２")
            tableMapping.ColumnMappings.Add("手当１２金額", "手当１２金額")
            tableMapping.ColumnMappings.Add("手当１３", "手当１３")
            tableMapping.ColumnMappings.Add("手当１３金額", "手当１３金額")
            tableMapping.ColumnMappings.Add("手当１４", "手当１４")
            tableMapping.ColumnMappings.Add("手当１４金額", "手当１４金額")
            tableMapping.ColumnMappings.Add("手当１５", "手当１５")
            tableMapping.ColumnMappings.Add("手当１５金額", "手当１５金額")
            tableMapping.ColumnMappings.Add("手当１６", "手当１６")
            tableMapping.ColumnMappings.Add("手当１６金額", "手当１６金額")
            tableMapping.ColumnMappings.Add("手当１７", "手当１７")
            tableMapping.ColumnMappings.Add("手当１７金額", "手当１７金額")
            tableMapping.ColumnMappings.Add("手当１８", "手当１８")
            tableMapping.ColumnMappings.Add("手当１８金額", "手当１８金額")
            tableMapping.ColumnMappings.Add("手当１９", "手当１９")
            tableMapping.ColumnMappings.Add("手当１９金額", "手当１９金額")
            tableMapping.ColumnMappings.Add("手当２０", "手当２０")
            tableMapping.ColumnMappings.Add("手当２０金額", "手当２０金額")
            tableMapping.ColumnMappings.Add("控除１", "控除１")
            tableMapping.ColumnMappings.Add("控除１金額", "控除１金額")
            tableMapping.ColumnMappings.Add("控除２", "控除２")
            tableMapping.ColumnMappings.Add("控除２金額", "控除２金額")
            tableMapping.ColumnMappings.Add("控除３", "控除３")
            tableMapping.ColumnMappings.Add("控除３金額", "控除３金額")
            tableMapping.ColumnMappings.Add("控除４", "控除４")
            tableMapping.ColumnMappings.Add("控除４金額", "控除４金額")
            tableMapping.ColumnMappings.Add("控除５", "控除５")
            tableMapping.ColumnMappings.Add("控除５金額", "控除５金額")
            tableMapping.ColumnMappings.Add("控除６", "控除６")
            tableMapping.ColumnMappings.Add("控除６金額", "控除６金額")
            tableMapping.ColumnMappings.Add("控除７", "控除７")
            tableMapping.ColumnMappings.Add("控除７金額", "控除７金額")
            tableMapping.ColumnMappings.Add("控除８", "控除８")
            tableMapping.ColumnMappings.Add("控除８金額", "控除８金額")
            tableMapping.ColumnMappings.Add("控除９", "控除９")
            tableMapping.ColumnMappings.Add("控除９金額", "控除９金額")
            tableMapping.ColumnMappings.Add("控除１０", "控除１０")
            tableMapping.ColumnMappings.Add("控除１０金額", "控除１０金額")
            tableMapping.ColumnMappings.Add("控除１１", "控除１１")
            tableMapping.ColumnMappings.Add("控除１１金額", "控除１１金額")
            tableMapping.ColumnMappings.Add("控除１２", "控除１２")
            tableMapping.ColumnMappings.Add("控除１２金額", "控除１２金額")
            tableMapping.ColumnMappings.Add("控除１３", "控除１３")
            tableMapping.ColumnMappings.Add("控除１３金額", "控除１３金額")
            tableMapping.ColumnMappings.Add("控除１４", "控除１４")
            tableMapping.ColumnMappings.Add("控除１４金額", "控除１４金額")
            tableMapping.ColumnMappings.Add("控除１５", "控除１５")
            tableMapping.ColumnMappings.Add("控除１５金額", "控除１５金額")
            tableMapping.ColumnMappings.Add("控除１６", "控除１６")
            tableMapping.ColumnMappings.Add("控除１６金額", "控除１６金額")
            tableMapping.ColumnMappings.Add("控除１７", "控除１７")
            tableMapping.ColumnMappings.Add("控除１７金額", "控除１７金額")
            tableMapping.ColumnMappings.Add("控除１８", "控除１８")
            tableMapping.ColumnMappings.Add("控除１８金額", "控除１８金額")
            tableMapping.ColumnMappings.Add("控除１９", "控除１９")
            tableMapping.ColumnMappings.Add("控除１９金額", "控除１９金額")
            tableMapping.ColumnMappings.Add("控除２０", "控除２０")
            tableMapping.ColumnMappings.Add("控除２０金額", "控除２０金額")
            tableMapping.ColumnMappings.Add("銀行コード", "銀行コード")
            tableMapping.ColumnMappings.Add("支店コード", "支店コード")
            tableMapping.ColumnMappings.Add("銀行支店コード代入用", "銀行支店コード代入用")
            tableMapping.ColumnMappings.Add("支店名代入用", "支店名代入用")
            tableMapping.ColumnMappings.Add("種", "種")
            tableMapping.ColumnMappings.Add("口座番号", "口座番号")
            tableMapping.ColumnMappings.Add("電話番号", "電話番号")
            tableMapping.ColumnMappings.Add("口座名義", "口座名義")
            tableMapping.ColumnMappings.Add("入力日", "入力日")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T社員給与情報マスター累積] WHERE (([明細コード] = @Original_明細コード) " & _
                "AND ((@IsNull_チェック = 1 AND [チェック] IS NULL) OR ([チェック] = @Original_チェック)) " & _
                "AND ((@IsNull_社員番号 = 1 AND [社員番号] IS NULL) OR ([社員番号] = @Original_社員番号)) " & _
                "AND ((@IsNull_年度 = 1 AND [年度] IS NULL) OR ([年度] = @Original_年度)) " & _
                "AND ((@IsNull_月分 = 1 AND [月分] IS NULL) OR ([月分] = @Original_月分)) " & _
                "AND ((@IsNull_基本給 = 1 AND [基本給] IS NULL) OR ([基本給] = @Original_基本給)) " & _
                "AND ((@IsNull_基本給金額 = 1 AND [基本給金額] IS NULL) OR ([基本給金額] = @Original_基本給金額)) " & _
                "AND ((@IsNull_手当１ = 1 AND [手当１] IS NULL) OR ([手当１] = @Original_手当１)) " & _
                "AND ((@IsNull_手当１金額 = 1 AND [手当１金額] IS NULL) OR ([手当１金額] = @Original_手当１金額)) " & _
                "AND ((@IsNull_手当２ = 1 AND [手当２] IS NULL) OR ([手当２] = @Original_手当２)) " & _
                "AND ((@IsNull_手当２金額 = 1 AND [手当２金額] IS NULL) OR ([手当２金額] = @Original_手当２金額)) " & _
                "AND ((@IsNull_手当３ = 1 AND [手当３] IS NULL) OR ([手当３] = @Original_手当３)) " & _
                "AND ((@IsNull_手当３金額 = 1 AND [手当３金額] IS NULL) OR ([手当３金額] = @Original_手当３金額)) " & _
                "AND ((@IsNull_手当４ = 1 AND [手当４] IS NULL) OR ([手当４] = @Original_手当４)) " & _
                "AND ((@IsNull_手当４金額 = 1 AND [手当４金額] IS NULL) OR ([手当４金額] = @Original_手当４金額)) " & _
                "AND ((@IsNull_手当５ = 1 AND [手当５] IS NULL) OR ([手当５] = @Original_手当５)) " & _
                "AND ((@IsNull_手当５金額 = 1 AND [手当５金額] IS NULL) OR ([手当５金額] = @Original_手当５金額)) " & _
                "AND ((@IsNull_手当６ = 1 AND [手当６] IS NULL) OR ([手当６] = @Original_手当６)) " & _
                "AND ((@IsNull_手当６金額 = 1 AND [手当６金額] IS NULL) OR ([手当６金額] = @Original_手当６金額)) " & _
                "AND ((@IsNull_手当７ = 1 AND [手当７] IS NULL) OR ([手当７] = @Original_手当７)) " & _
                "AND ((@IsNull_手当７金額 = 1 AND [手当７金額] IS NULL) OR ([手当７金額] = @Original_手当７金額)) " & _
                "AND ((@IsNull_手当８ = 1 AND [手当８] IS NULL) OR ([手当８] = @Original_手当８)) " & _
                "AND ((@IsNull_手当８金額 = 1 AND [手当８金額] IS NULL) OR ([手当８金額] = @Original_手当８金額)) " & _
                "AND ((@IsNull_手当９ = 1 AND [手当９] IS NULL) OR ([手当９] = @Original_手当９)) " & _
                "AND ((@IsNull_手当９金額 = 1 AND [手当９金額] IS NULL) OR ([手当９金額] = @Original_手当９金額)) " & _
                "AND ((@IsNull_手当１０ = 1 AND [手当１０] IS NULL) OR ([手当１０] = @Original_手当１０)) " & _
                "AND ((@IsNull_手当１０金額 = 1 AND [手当１０金額] IS NULL) OR ([手当１０金額] = @Original_手当１０金額)) " & _
                "AND ((@IsNull_手当１１ = 1 AND [手当１１] IS NULL) OR ([手当１１] = @Original_手当１１)) " & _
                "AND ((@IsNull_手当１１金額 = 1 AND [手当１１金額] IS NULL) OR ([手当１１金額] = @Original_手当１１金額)) " & _
                "AND ((@IsNull_手当１２ = 1 AND [手当１２] IS NULL) OR ([手当１２] = @Original_手当１２)) " & _
                "AND ((@IsNull_手当１２金額 = 1 AND [手当１２金額] IS NULL) OR ([手当１２金額] = @Original_手当１２金額)) " & _
                "AND ((@IsNull_手当１３ = 1 AND [手当１３] IS NULL) OR ([手当１３] = @Original_手当１３)) " & _
                "AND ((@IsNull_手当１３金額 = 1 AND [手当１３金額] IS NULL) OR ([手当１３金額] = @Original_手当１３金額)) " & _
                "AND ((@IsNull_手当１４ = 1 AND [手当１４] IS NULL) OR ([手当１４] = @Original_手当１４)) " & _
                "AND ((@IsNull_手当１４金額 = 1 AND [手当１４金額] IS NULL) OR ([手当１４金額] = @Original_手当１４金額)) " & _
                "AND ((@IsNull_手当１５ = 1 AND [手当１５] IS NULL) OR ([手当１５] = @Original_手当１５)) " & _
                "AND ((@IsNull_手当１５金額 = 1 AND [手当１５金額] IS NULL) OR ([手当１５金額] = @Original_手当１５金額)) " & _
                "AND ((@IsNull_手当１６ = 1 AND [手当１６] IS NULL) OR ([手当１６] = @Original_手当１６)) " & _
                "AND ((@IsNull_手当１６金額 = 1 AND [手当１６金額] IS NULL) OR ([手当１６金額] = @Original_手当１６金額)) " & _
                "AND ((@IsNull_手当１７ = 1 AND [手当１７] IS NULL) OR ([手当１７] = @Original_手当１７)) " & _
                "AND ((@IsNull_手当１７金額 = 1 AND [手当１７金額] IS NULL) OR ([手当１７金額] = @Original_手当１７金額)) " & _
                "AND ((@IsNull_手当１８ = 1 AND [手当１８] IS NULL) OR ([手当１８] = @Original_手当１８)) " & _
                "AND ((@IsNull_手当１８金額 = 1 AND [手当１８金額] IS NULL) OR ([手当１８金額] = @Original_手当１８金額)) " & _
                "AND ((@IsNull_手当１９ = 1 AND [手当１９] IS NULL) OR ([手当１９] = @Original_手当１９)) " & _
                "AND ((@IsNull_手当１９金額 = 1 AND [手当１９金額] IS NULL) OR ([手当１９金額] = @Original_手当１９金額)) " & _
                "AND ((@IsNull_手当２０ = 1 AND [手当２０] IS NULL) OR ([手当２０] = @Original_手当２０)) " & _
                "AND ((@IsNull_手当２０金額 = 1 AND [手当２０金額] IS NULL) OR ([手当２０金額] = @Original_手当２０金額)) " & _
                "AND ((@IsNull_控除１ = 1 AND [控除１] IS NULL) OR ([控除１] = @Original_控除１)) " & _
                "AND ((@IsNull_控除１金額 = 1 AND [控除１金額] IS NULL) OR ([控除１金額] = @Original_控除１金額)) " & _
                "AND ((@IsNull_控除２ = 1 AND [控除２] IS NULL) OR ([控除２] = @Original_控除２)) " & _
                "AND ((@IsNull_控除２金額 = 1 AND [控除２金額] IS NULL) OR ([控除２金額] = @Original_控除２金額)) " & _
                "AND ((@IsNull_控除３ = 1 AND [控除３] IS NULL) OR ([控除３] = @Original_控除３)) " & _
                "AND ((@IsNull_控除３金額 = 1 AND [控除３金額] IS NULL) OR ([控除３金額] = @Original_控除３金額)) " & _
                "AND ((@IsNull_控除４ = 1 AND [控除４] IS NULL) OR ([控除４] = @Original_控除４)) " & _
                "AND ((@IsNull_控除４金額 = 1 AND [控除４金額] IS NULL) OR ([控除４金額] = @Original_控除４金額)) " & _
                "AND ((@IsNull_控除５ = 1 AND [控除５] IS NULL) OR ([控除５] = @Original_控除５)) " & _
                "AND ((@IsNull_控除５金額 = 1 AND [控除５金額] IS NULL) OR ([控除５金額] = @Original_控除５金額)) " & _
                "AND ((@IsNull_控除６ = 1 AND [控除６] IS NULL) OR ([控除６] = @Original_控除６)) " & _
                "AND ((@IsNull_控除６金額 = 1 AND [控除６金額] IS NULL) OR ([控除６金額] = @Original_控除６金額)) " & _
                "AND ((@IsNull_控除７ = 1 AND [控除７] IS NULL) OR ([控除７] = @Original_控除７)) " & _
                "AND ((@IsNull_控除７金額 = 1 AND [控除７金額] IS NULL) OR ([控除７金額] = @Original_控除７金額)) " & _
                "AND ((@IsNull_控除８ = 1 AND [控除８] IS NULL) OR ([控除８] = @Original_控除８)) " & _
                "AND ((@IsNull_控除８金額 = 1 AND [控除８金額] IS NULL) OR ([控除８金額] = @Original_控除８金額)) " & _
                "AND ((@IsNull_控除９ = 1 AND [控除９] IS NULL) OR ([控除９] = @Original_控除９)) " & _
                "AND ((@IsNull_控除９金額 = 1 AND [控除９金額] IS NULL) OR ([控除９金額] = @Original_控除９金額)) " & _
                "AND ((@IsNull_控除１０ = 1 AND [控除１０] IS NULL) OR ([控除１０] = @Original_控除１０)) " & _
                "AND ((@IsNull_控除１０金額 = 1 AND [控除１０金額] IS NULL) OR ([控除１０金額] = @Original_控除１０金額)) " & _
                "AND ((@IsNull_控除１１ = 1 AND [控除１１] IS NULL) OR ([控除１１] = @Original_控除１１)) " & _
                "AND ((@IsNull_控除１１金額 = 1 AND [控除１１金額] IS NULL) OR ([控除１１金額] = @Original_控除１１金額)) " & _
                "AND ((@IsNull_控除１２ = 1 AND [控除１２] IS NULL) OR ([控除１２] = @Original_控除１２)) " & _
                "AND ((@IsNull_控除１２金額 = 1 AND [控除１２金額] IS NULL) OR ([控除１２金額] = @Original_控除１２金額)) " & _
                "AND ((@IsNull_控除１３ = 1 AND [控除１３] IS NULL) OR ([控除１３] = @Original_控除１３)) " & _
                "AND ((@IsNull_控除１３金額 = 1 AND [控除１３金額] IS NULL) OR ([控除１３金額] = @Original_控除１３金額)) " & _
                "AND ((@IsNull_控除１４ = 1 AND [控除１４] IS NULL) OR ([控除１４] = @Original_控除１４)) " & _
                "AND ((@IsNull_控除１４金額 = 1 AND [控除１４金額] IS NULL) OR ([控除１４金額] = @Original_控除１４金額)) " & _
                "AND ((@IsNull_控除１５ = 1 AND [控除１５] IS NULL) OR ([控除１５] = @Original_控除１５)) " & _
                "AND ((@IsNull_控除１５金額 = 1 AND [控除１５金額] IS NULL) OR ([控除１５金額] = @Original_控除１５金額)) " & _
                "AND ((@IsNull_控除１６ = 1 AND [控除１６] IS NULL) OR ([控除１６] = @Original_控除１６)) " & _
                "AND ((@IsNull_控除１６金額 = 1 AND [控除１６金額] IS NULL) OR ([控除１６金額] = @Original_控除１６金額)) " & _
                "AND ((@IsNull_控除１７ = 1 AND [控除１７] IS NULL) OR ([控除１７] = @Original_控除１７)) " & _
                "AND ((@IsNull_控除１７金額 = 1 AND [控除１７金額] IS NULL) OR ([控除１７金額] = @Original_控除１７金額)) " & _
                "AND ((@IsNull_控除１８ = 1 AND [控除１８] IS NULL) OR ([控除１８] = @Original_控除１８)) " & _
                "AND ((@IsNull_控除１８金額 = 1 AND [控除１８金額] IS NULL) OR ([控除１８金額] = @Original_控除１８金額)) " & _
                "AND ((@IsNull_控除１９ = 1 AND [控除１９] IS NULL) OR ([控除１９] = @Original_控除１９)) " & _
                "AND ((@IsNull_控除１９金額 = 1 AND [控除１９金額] IS NULL) OR ([控除１９金額] = @Original_控除１９金額)) " & _
                "AND ((@IsNull_控除２０ = 1 AND [控除２０] IS NULL) OR ([控除２０] = @Original_控除２０)) " & _
                "AND ((@IsNull_控除２０金額 = 1 AND [控除２０金額] IS NULL) OR ([控除２０金額] = @Original_控除２０金額)) " & _
                "AND ((@IsNull_銀行コード = 1 AND [銀行コード] IS NULL) OR ([銀行コード] = @Original_銀行コード)) " & _
                "AND ((@IsNull_支店コード = 1 AND [支店コード] IS NULL) OR ([支店コード] = @Original_支店コード)) " & _
                "AND ((@IsNull_銀行支店コード代入用 = 1 AND [銀行支店コード代入用] IS NULL) OR ([銀行支店コード代入用] = @Original_銀行支店コード代入用)) " & _
                "AND ((@IsNull_支店名代入用 = 1 AND [支店名代入用] IS NULL) OR ([支店名代入用] = @Original_支店名代入用)) " & _
                "AND ((@IsNull_種 = 1 AND [種] IS NULL) OR ([種] = @Original_種)) " & _
                "AND ((@IsNull_口座番号 = 1 AND [口座番号] IS NULL) OR ([口座番号] = @Original_口座番号)) " & _
                "AND ((@IsNull_電話番号 = 1 AND [電話番号] IS NULL) OR ([電話番号] = @Original_電話番号)) " & _
                "AND ((@IsNull_口座名義 = 1 AND [口座名義] IS NULL) OR ([口座名義] = @Original_口座名義)) " & _
                "AND ((@IsNull_入力日 = 1 AND [入力日] IS NULL) OR ([入力日] = @Original_入力日)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_明細コード", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "明細コード", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_チェック", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "チェック", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_チェック", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "チェック", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_社員番号", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "社員番号", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_社員番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "社員番号", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_年度", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "年度", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_年度", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "年度", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_月分", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "月分", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_月分", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "月分", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_基本給", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_基本給", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_基本給金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_基本給金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_銀行コード", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行コード", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_銀行コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行コード", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_支店コード", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "支店コード", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_支店コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店コード", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_銀行支店コード代入用", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_銀行支店コード代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_支店名代入用", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_支店名代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_種", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "種", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_種", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "種", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_口座番号", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "口座番号", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_口座番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座番号", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_電話番号", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "電話番号", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_電話番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "電話番号", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_口座名義", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "口座名義", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_口座名義", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座名義", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_入力日", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "入力日", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_入力日", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "入力日", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T社員給与情報マスター累積] ([チェック], [社員番号], [年度], [月分], [基本給], [基本給金額], " & _
                "[手当１], [手当１金額], [手当２], [手当２金額], [手当３], [手当３金額], [手当４], [手当４金額], [手当５], [手当５金額], " & _
                "[手当６], [手当６金額], [手当７], [手当７金額], [手当８], [手当８金額], [手当９], [手当９金額], [手当１０], [手当１０金額], " & _
                "[手当１１], [手当１１金額], [手当１２], [手当１２金額], [手当１３], [手当１３金額], [手当１４], [手当１４金額], [手当１５], [手当１５金額], " & _
                "[手当１６], [手当１６金額], [手当１７], [手当１７金額], [手当１８], [手当１８金額], [手当１９], [手当１９金額], [手当２０], [手当２０金額], " & _
                "[控除１], [控除１金額], [控除２], [控除２金額], [控除３], [控除３金額], [控除４], [控除４金額], [控除５], [控除５金額], " & _
                "[控除６], [控除６金額], [控除７], [控除７金額], [控除８], [控除８金額], [控除９], [控除９金額], [控除１０], [控除１０金額], " & _
                "[控除１１], [控除１１金額], [控除１２], [控除１２金額], [控除１３], [控除１３金額], [控除１４], [控除１４金額], [控除１５], [控除１５金額], " & _
                "[控除１６], [控除１６金額], [控除１７], [控除１７金額], [控除１８], [控除１８金額], [控除１９], [控除１９金額], [控除２０], [控除２０金額], " & _
                "[銀行コード], [支店コード], [銀行支店コード代入用], [支店名代入用], [種], [口座番号], [電話番号], [口座名義], [入力日]) " & _
                "VALUES (@チェック, @社員番号, @年度, @月分, @基本給, @基本給金額, " & _
                "@手当１, @手当１金額, @手当２, @手当２金額, @手当３, @手当３金額, @手当４, @手当４金額, @手当５, @手当５金額, " & _
                "@手当６, @手当６金額, @手当７, @手当７金額, @手当８, @手当８金額, @手当９, @手当９金額, @手当１０, @手当１０金額, " & _
                "@手当１１, @手当１１金額, @手当１２, @手当１２金額, @手当１３, @手当１３金額, @手当１４, @手当１４金額, @手当１５, @手当１５金額, " & _
                "@手当１６, @手当１６金額, @手当１７, @手当１７金額, @手当１８, @手当１８金額, @手当１９, @手当１９金額, @手当２０, @手当２０金額, " & _
                "@控除１, @控除１金額, @控除２, @控除２金額, @控除３, @控除３金額, @控除４, @控除４金額, @控除５, @控除５金額, " & _
                "@控除６, @控除６金額, @控除７, @控除７金額, @控除８, @控除８金額, @控除９, @控除９金額, @控除１０, @控除１０金額, " & _
                "@控除１１, @控除１１金額, @控除１２, @控除１２金額, @控除１３, @控除１３金額, @控除１４, @控除１４金額, @控除１５, @控除１５金額, " & _
                "@控除１６, @控除１６金額, @控除１７, @控除１７金額, @控除１８, @控除１８金額, @控除１９, @控除１９金額, @控除２０, @控除２０金額, " & _
                "@銀行コード, @支店コード, @銀行支店コード代入用, @支店名代入用, @種, @口座番号, @電話番号, @口座名義, @入力日);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "SELECT 明細コード, チェック, 社員番号, 年度, 月分, 基本給, 基本給金額, " & _
                "手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, " & _
                "手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, " & _
                "手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, " & _
                "手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, " & _
                "控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, " & _
                "控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, " & _
                "控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, " & _
                "控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, " & _
                "銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, 電話番号, 口座名義, 入力日 " & _
                "FROM T社員給与情報マスター累積 WHERE (明細コード = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@チェック", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "チェック", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@社員番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "社員番号", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@年度", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "年度", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@月分", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "月分", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@基本給", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@基本給金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@銀行コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行コード", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@支店コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店コード", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@銀行支店コード代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@支店名代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@種", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "種", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@口座番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座番号", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@電話番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "電話番号", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@口座名義", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座名義", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@入力日", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "入力日", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T社員給与情報マスター累積] SET [チェック] = @チェック, [社員番号] = @社員番号, [年度] = @年度, [月分] = @月分, [基本給] = @基本給, [基本給金額] = @基本給金額, " & _
                "[手当１] = @手当１, [手当１金額] = @手当１金額, [手当２] = @手当２, [手当２金額] = @手当２金額, [手当３] = @手当３, [手当３金額] = @手当３金額, [手当４] = @手当４, [手当４金額] = @手当４金額, [手当５] = @手当５, [手当５金額] = @手当５金額, " & _
                "[手当６] = @手当６, [手当６金額] = @手当６金額, [手当７] = @手当７, [手当７金額] = @手当７金額, [手当８] = @手当８, [手当８金額] = @手当８金額, [手当９] = @手当９, [手当９金額] = @手当９金額, [手当１０] = @手当１０, [手当１０金額] = @手当１０金額, " & _
                "[手当１１] = @手当１１, [手当１１金額] = @手当１１金額, [手当１２] = @手当１２, [手当１２金額] = @手当１２金額, [手当１３] = @手当１３, [手当１３金額] = @手当１３金額, [手当１４] = @手当１４, [手当１４金額] = @手当１４金額, [手当１５] = @手当１５, [手当１５金額] = @手当１５金額, " & _
                "[手当１６] = @手当１６, [手当１６金額] = @手当１６金額, [手当１７] = @手当１７, [手当１７金額] = @手当１７金額, [手当１８] = @手当１８, [手当１８金額] = @手当１８金額, [手当１９] = @手当１９, [手当１９金額] = @手当１９金額, [手当２０] = @手当２０, [手当２０金額] = @手当２０金額, " & _
                "[控除１] = @控除１, [控除１金額] = @控除１金額, [控除２] = @控除２, [控除２金額] = @控除２金額, [控除３] = @控除３, [控除３金額] = @控除３金額, [控除４] = @控除４, [控除４金額] = @控除４金額, [控除５] = @控除５, [控除５金額] = @控除５金額, " & _
                "[控除６] = @控除６, [控除６金額] = @控除６金額, [控除７] = @控除７, [控除７金額] = @控除７金額, [控除８] = @控除８, [控除８金額] = @控除８金額, [控除９] = @控除９, [控除９金額] = @控除９金額, [控除１０] = @控除１０, [控除１０金額] = @控除１０金額, " & _
                "[控除１１] = @控除１１, [控除１１金額] = @控除１１金額, [控除１２] = @控除１２, [控除１２金額] = @控除１２金額, [控除１３] = @控除１３, [控除１３金額] = @控除１３金額, [控除１４] = @控除１４, [控除１４金額] = @控除１４金額, [控除１５] = @控除１５, [控除１５金額] = @控除１５金額, " & _
                "[控除１６] = @控除１６, [控除１６金額] = @控除１６金額, [控除１７] = @控除１７, [控除１７金額] = @控除１７金額, [控除１８] = @控除１８, [控除１８金額] = @控除１８金額, [控除１９] = @控除１９, [控除１９金額] = @控除１９金額, [控除２０] = @控除２０, [控除２０金額] = @控除２０金額, " & _
                "[銀行コード] = @銀行コード, [支店コード] = @支店コード, [銀行支店コード代入用] = @銀行支店コード代入用, [支店名代入用] = @支店名代入用, [種] = @種, [口座番号] = @口座番号, [電話番号] = @電話番号, [口座名義] = @口座名義, [入力日] = @入力日 " & _
                "WHERE (([明細コード] = @Original_明細コード) " & _
                "AND ((@IsNull_チェック = 1 AND [チェック] IS NULL) OR ([チェック] = @Original_チェック)) " & _
                "AND ((@IsNull_社員番号 = 1 AND [社員番号] IS NULL) OR ([社員番号] = @Original_社員番号)) " & _
                "AND ((@IsNull_年度 = 1 AND [年度] IS NULL) OR ([年度] = @Original_年度)) " & _
                "AND ((@IsNull_月分 = 1 AND [月分] IS NULL) OR ([月分] = @Original_月分)) " & _
                "AND ((@IsNull_基本給 = 1 AND [基本給] IS NULL) OR ([基本給] = @Original_基本給)) " & _
                "AND ((@IsNull_基本給金額 = 1 AND [基本給金額] IS NULL) OR ([基本給金額] = @Original_基本給金額)) " & _
                "AND ((@IsNull_手当１ = 1 AND [手当１] IS NULL) OR ([手当１] = @Original_手当１)) " & _
                "AND ((@IsNull_手当１金額 = 1 AND [手当１金額] IS NULL) OR ([手当１金額] = @Original_手当１金額)) " & _
                "AND ((@IsNull_手当２ = 1 AND [手当２] IS NULL) OR ([手当２] = @Original_手当２)) " & _
                "AND ((@IsNull_手当２金額 = 1 AND [手当２金額] IS NULL) OR ([手当２金額] = @Original_手当２金額)) " & _
                "AND ((@IsNull_手当３ = 1 AND [手当３] IS NULL) OR ([手当３] = @Original_手当３)) " & _
                "AND ((@IsNull_手当３金額 = 1 AND [手当３金額] IS NULL) OR ([手当３金額] = @Original_手当３金額)) " & _
                "AND ((@IsNull_手当４ = 1 AND [手当４] IS NULL) OR ([手当４] = @Original_手当４)) " & _
                "AND ((@IsNull_手当４金額 = 1 AND [手当４金額] IS NULL) OR ([手当４金額] = @Original_手当４金額)) " & _
                "AND ((@IsNull_手当５ = 1 AND [手当５] IS NULL) OR ([手当５] = @Original_手当５)) " & _
                "AND ((@IsNull_手当５金額 = 1 AND [手当５金額] IS NULL) OR ([手当５金額] = @Original_手当５金額)) " & _
                "AND ((@IsNull_手当６ = 1 AND [手当６] IS NULL) OR ([手当６] = @Original_手当６)) " & _
                "AND ((@IsNull_手当６金額 = 1 AND [手当６金額] IS NULL) OR ([手当６金額] = @Original_手当６金額)) " & _
                "AND ((@IsNull_手当７ = 1 AND [手当７] IS NULL) OR ([手当７] = @Original_手当７)) " & _
                "AND ((@IsNull_手当７金額 = 1 AND [手当７金額] IS NULL) OR ([手当７金額] = @Original_手当７金額)) " & _
                "AND ((@IsNull_手当８ = 1 AND [手当８] IS NULL) OR ([手当８] = @Original_手当８)) " & _
                "AND ((@IsNull_手当８金額 = 1 AND [手当８金額] IS NULL) OR ([手当８金額] = @Original_手当８金額)) " & _
                "AND ((@IsNull_手当９ = 1 AND [手当９] IS NULL) OR ([手当９] = @Original_手当９)) " & _
                "AND ((@IsNull_手当９金額 = 1 AND [手当９金額] IS NULL) OR ([手当９金額] = @Original_手当９金額)) " & _
                "AND ((@IsNull_手当１０ = 1 AND [手当１０] IS NULL) OR ([手当１０] = @Original_手当１０)) " & _
                "AND ((@IsNull_手当１０金額 = 1 AND [手当１０金額] IS NULL) OR ([手当１０金額] = @Original_手当１０金額)) " & _
                "AND ((@IsNull_手当１１ = 1 AND [手当１１] IS NULL) OR ([手当１１] = @Original_手当１１)) " & _
                "AND ((@IsNull_手当１１金額 = 1 AND [手当１１金額] IS NULL) OR ([手当１１金額] = @Original_手当１１金額)) " & _
                "AND ((@IsNull_手当１２ = 1 AND [手当１２] IS NULL) OR ([手当１２] = @Original_手当１２)) " & _
                "AND ((@IsNull_手当１２金額 = 1 AND [手当１２金額] IS NULL) OR ([手当１２金額] = @Original_手当１２金額)) " & _
                "AND ((@IsNull_手当１３ = 1 AND [手当１３] IS NULL) OR ([手当１３] = @Original_手当１３)) " & _
                "AND ((@IsNull_手当１３金額 = 1 AND [手当１３金額] IS NULL) OR ([手当１３金額] = @Original_手当１３金額)) " & _
                "AND ((@IsNull_手当１４ = 1 AND [手当１４] IS NULL) OR ([手当１４] = @Original_手当１４)) " & _
                "AND ((@IsNull_手当１４金額 = 1 AND [手当１４金額] IS NULL) OR ([手当１４金額] = @Original_手当１４金額)) " & _
                "AND ((@IsNull_手当１５ = 1 AND [手当１５] IS NULL) OR ([手当１５] = @Original_手当１５)) " & _
                "AND ((@IsNull_手当１５金額 = 1 AND [手当１５金額] IS NULL) OR ([手当１５金額] = @Original_手当１５金額)) " & _
                "AND ((@IsNull_手当１６ = 1 AND [手当１６] IS NULL) OR ([手当１６] = @Original_手当１６)) " & _
                "AND ((@IsNull_手当１６金額 = 1 AND [手当１６金額] IS NULL) OR ([手当１６金額] = @Original_手当１６金額)) " & _
                "AND ((@IsNull_手当１７ = 1 AND [手当１７] IS NULL) OR ([手当１７] = @Original_手当１７)) " & _
                "AND ((@IsNull_手当１７金額 = 1 AND [手当１７金額] IS NULL) OR ([手当１７金額] = @Original_手当１７金額)) " & _
                "AND ((@IsNull_手当１８ = 1 AND [手当１８] IS NULL) OR ([手当１８] = @Original_手当１８)) " & _
                "AND ((@IsNull_手当１８金額 = 1 AND [手当１８金額] IS NULL) OR ([手当１８金額] = @Original_手当１８金額)) " & _
                "AND ((@IsNull_手当１９ = 1 AND [手当１９] IS NULL) OR ([手当１９] = @Original_手当１９)) " & _
                "AND ((@IsNull_手当１９金額 = 1 AND [手当１９金額] IS NULL) OR ([手当１９金額] = @Original_手当１９金額)) " & _
                "AND ((@IsNull_手当２０ = 1 AND [手当２０] IS NULL) OR ([手当２０] = @Original_手当２０)) " & _
                "AND ((@IsNull_手当２０金額 = 1 AND [手当２０金額] IS NULL) OR ([手当２０金額] = @Original_手当２０金額)) " & _
                "AND ((@IsNull_控除１ = 1 AND [控除１] IS NULL) OR ([控除１] = @Original_控除１)) " & _
                "AND ((@IsNull_控除１金額 = 1 AND [控除１金額] IS NULL) OR ([控除１金額] = @Original_控除１金額)) " & _
                "AND ((@IsNull_控除２ = 1 AND [控除２] IS NULL) OR ([控除２] = @Original_控除２)) " & _
                "AND ((@IsNull_控除２金額 = 1 AND [控除２金額] IS NULL) OR ([控除２金額] = @Original_控除２金額)) " & _
                "AND ((@IsNull_控除３ = 1 AND [控除３] IS NULL) OR ([控除３] = @Original_控除３)) " & _
                "AND ((@IsNull_控除３金額 = 1 AND [控除３金額] IS NULL) OR ([控除３金額] = @Original_控除３金額)) " & _
                "AND ((@IsNull_控除４ = 1 AND [控除４] IS NULL) OR ([控除４] = @Original_控除４)) " & _
                "AND ((@IsNull_控除４金額 = 1 AND [控除４金額] IS NULL) OR ([控除４金額] = @Original_控除４金額)) " & _
                "AND ((@IsNull_控除５ = 1 AND [控除５] IS NULL) OR ([控除５] = @Original_控除５)) " & _
                "AND ((@IsNull_控除５金額 = 1 AND [控除５金額] IS NULL) OR ([控除５金額] = @Original_控除５金額)) " & _
                "AND ((@IsNull_控除６ = 1 AND [控除６] IS NULL) OR ([控除６] = @Original_控除６)) " & _
                "AND ((@IsNull_控除６金額 = 1 AND [控除６金額] IS NULL) OR ([控除６金額] = @Original_控除６金額)) " & _
                "AND ((@IsNull_控除７ = 1 AND [控除７] IS NULL) OR ([控除７] = @Original_控除７)) " & _
                "AND ((@IsNull_控除７金額 = 1 AND [控除７金額] IS NULL) OR ([控除７金額] = @Original_控除７金額)) " & _
                "AND ((@IsNull_控除８ = 1 AND [控除８] IS NULL) OR ([控除８] = @Original_控除８)) " & _
                "AND ((@IsNull_控除８金額 = 1 AND [控除８金額] IS NULL) OR ([控除８金額] = @Original_控除８金額)) " & _
                "AND ((@IsNull_控除９ = 1 AND [控除９] IS NULL) OR ([控除９] = @Original_控除９)) " & _
                "AND ((@IsNull_控除９金額 = 1 AND [控除９金額] IS NULL) OR ([控除９金額] = @Original_控除９金額)) " & _
                "AND ((@IsNull_控除１０ = 1 AND [控除１０] IS NULL) OR ([控除１０] = @Original_控除１０)) " & _
                "AND ((@IsNull_控除１０金額 = 1 AND [控除１０金額] IS NULL) OR ([控除１０金額] = @Original_控除１０金額)) " & _
                "AND ((@IsNull_控除１１ = 1 AND [控除１１] IS NULL) OR ([控除１１] = @Original_控除１１)) " & _
                "AND ((@IsNull_控除１１金額 = 1 AND [控除１１金額] IS NULL) OR ([控除１１金額] = @Original_控除１１金額)) " & _
                "AND ((@IsNull_控除１２ = 1 AND [控除１２] IS NULL) OR ([控除１２] = @Original_控除１２)) " & _
                "AND ((@IsNull_控除１２金額 = 1 AND [控除１２金額] IS NULL) OR ([控除１２金額] = @Original_控除１２金額)) " & _
                "AND ((@IsNull_控除１３ = 1 AND [控除１３] IS NULL) OR ([控除１３] = @Original_控除１３)) " & _
                "AND ((@IsNull_控除１３金額 = 1 AND [控除１３金額] IS NULL) OR ([控除１３金額] = @Original_控除１３金額)) " & _
                "AND ((@IsNull_控除１４ = 1 AND [控除１４] IS NULL) OR ([控除１４] = @Original_控除１４)) " & _
                "AND ((@IsNull_控除１４金額 = 1 AND [控除１４金額] IS NULL) OR ([控除１４金額] = @Original_控除１４金額)) " & _
                "AND ((@IsNull_控除１５ = 1 AND [控除１５] IS NULL) OR ([控除１５] = @Original_控除１５)) " & _
                "AND ((@IsNull_控除１５金額 = 1 AND [控除１５金額] IS NULL) OR ([控除１５金額] = @Original_控除１５金額)) " & _
                "AND ((@IsNull_控除１６ = 1 AND [控除１６] IS NULL) OR ([控除１６] = @Original_控除１６)) " & _
                "AND ((@IsNull_控除１６金額 = 1 AND [控除１６金額] IS NULL) OR ([控除１６金額] = @Original_控除１６金額)) " & _
                "AND ((@IsNull_控除１７ = 1 AND [控除１７] IS NULL) OR ([控除１７] = @Original_控除１７)) " & _
                "AND ((@IsNull_控除１７金額 = 1 AND [控除１７金額] IS NULL) OR ([控除１７金額] = @Original_控除１７金額)) " & _
                "AND ((@IsNull_控除１８ = 1 AND [控除１８] IS NULL) OR ([控除１８] = @Original_控除１８)) " & _
                "AND ((@IsNull_控除１８金額 = 1 AND [控除１８金額] IS NULL) OR ([控除１８金額] = @Original_控除１８金額)) " & _
                "AND ((@IsNull_控除１９ = 1 AND [控除１９] IS NULL) OR ([控除１９] = @Original_控除１９)) " & _
                "AND ((@IsNull_控除１９金額 = 1 AND [控除１９金額] IS NULL) OR ([控除１９金額] = @Original_控除１９金額)) " & _
                "AND ((@IsNull_控除２０ = 1 AND [控除２０] IS NULL) OR ([控除２０] = @Original_控除２０)) " & _
                "AND ((@IsNull_控除２０金額 = 1 AND [控除２０金額] IS NULL) OR ([控除２０金額] = @Original_控除２０金額)) " & _
                "AND ((@IsNull_銀行コード = 1 AND [銀行コード] IS NULL) OR ([銀行コード] = @Original_銀行コード)) " & _
                "AND ((@IsNull_支店コード = 1 AND [支店コード] IS NULL) OR ([支店コード] = @Original_支店コード)) " & _
                "AND ((@IsNull_銀行支店コード代入用 = 1 AND [銀行支店コード代入用] IS NULL) OR ([銀行支店コード代入用] = @Original_銀行支店コード代入用)) " & _
                "AND ((@IsNull_支店名代入用 = 1 AND [支店名代入用] IS NULL) OR ([支店名代入用] = @Original_支店名代入用)) " & _
                "AND ((@IsNull_種 = 1 AND [種] IS NULL) OR ([種] = @Original_種)) " & _
                "AND ((@IsNull_口座番号 = 1 AND [口座番号] IS NULL) OR ([口座番号] = @Original_口座番号)) " & _
                "AND ((@IsNull_電話番号 = 1 AND [電話番号] IS NULL) OR ([電話番号] = @Original_電話番号)) " & _
                "AND ((@IsNull_口座名義 = 1 AND [口座名義] IS NULL) OR ([口座名義] = @Original_口座名義)) " & _
                "AND ((@IsNull_入力日 = 1 AND [入力日] IS NULL) OR ([入力日] = @Original_入力日)));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "SELECT 明細コード, チェック, 社員番号, 年度, 月分, 基本給, 基本給金額, " & _
                "手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, " & _
                "手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, " & _
                "手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, " & _
                "手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, " & _
                "控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, " & _
                "控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, " & _
                "控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, " & _
                "控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, " & _
                "銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, 電話番号, 口座名義, 入力日 " & _
                "FROM T社員給与情報マスター累積 WHERE (明細コード = @明細コード)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@チェック", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "チェック", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@社員番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "社員番号", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@年度", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "年度", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@月分", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "月分", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@基本給", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@基本給金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@手当２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@控除２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@銀行コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行コード", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@支店コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店コード", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@銀行支店コード代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@支店名代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@種", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "種", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@口座番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座番号", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@電話番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "電話番号", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@口座名義", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座名義", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@入力日", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "入力日", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_明細コード", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "明細コード", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_チェック", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "チェック", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_チェック", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "チェック", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_社員番号", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "社員番号", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_社員番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "社員番号", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_年度", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "年度", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_年度", System.Data.SqlDbType.SmallInt, 0, System.Data.ParameterDirection.Input, 0, 0, "年度", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_月分", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "月分", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_月分", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "月分", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_基本給", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_基本給", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_基本給金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_基本給金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "基本給金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_手当２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_手当２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１１", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１１", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１１金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１２", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１２", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１２金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１３", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１３", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１３金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１４", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１４", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１４金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１５", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１５", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１５金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１６", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１６", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１６金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１７", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１７", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１７金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１８", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１８", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１８金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１９", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１９", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除１９金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２０", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２０", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_控除２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_控除２０金額", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_銀行コード", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行コード", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_銀行コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行コード", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_支店コード", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "支店コード", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_支店コード", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店コード", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_銀行支店コード代入用", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_銀行支店コード代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_支店名代入用", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_支店名代入用", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_種", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "種", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_種", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "種", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_口座番号", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "口座番号", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_口座番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座番号", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_電話番号", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "電話番号", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_電話番号", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "電話番号", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_口座名義", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "口座名義", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_口座名義", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "口座名義", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_入力日", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "入力日", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_入力日", System.Data.SqlDbType.DateTime, 0, System.Data.ParameterDirection.Input, 0, 0, "入力日", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@明細コード", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "明細コード", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
