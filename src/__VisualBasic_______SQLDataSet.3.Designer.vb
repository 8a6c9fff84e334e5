Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tテーブル名")) Is Nothing) Then
                MyBase.Tables.Add(New Tテーブル名DataTable(ds.Tables("Tテーブル名")))
            End If
            If (Not (ds.Tables("T覚え書き項目")) Is Nothing) Then
                MyBase.Tables.Add(New T覚え書き項目DataTable(ds.Tables("T覚え書き項目")))
            End If
            If (Not (ds.Tables("T期日制限")) Is Nothing) Then
                MyBase.Tables.Add(New T期日制限DataTable(ds.Tables("T期日制限")))
            End If
            If (Not (ds.Tables("T最終学歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T最終学歴マスターDataTable(ds.Tables("T最終学歴マスター")))
            End If
            If (Not (ds.Tables("T手紙文")) Is Nothing) Then
                MyBase.Tables.Add(New T手紙文DataTable(ds.Tables("T手紙文")))
            End If
            If (Not (ds.Tables("T人事考課セキュリティ")) Is Nothing) Then
                MyBase.Tables.Add(New T人事考課セキュリティDataTable(ds.Tables("T人事考課セキュリティ")))
            End If
            If (Not (ds.Tables("T通信文")) Is Nothing) Then
                MyBase.Tables.Add(New T通信文DataTable(ds.Tables("T通信文")))
            End If
            If (Not (ds.Tables("T年月")) Is Nothing) Then
                MyBase.Tables.Add(New T年月DataTable(ds.Tables("T年月")))
            End If
            If (Not (ds.Tables("Qテーブル名")) Is Nothing) Then
                MyBase.Tables.Add(New Qテーブル名DataTable(ds.Tables("Qテーブル名")))
            End If
            If (Not (ds.Tables("Qフリガナ")) Is Nothing) Then
                MyBase.Tables.Add(New QフリガナDataTable(ds.Tables("Qフリガナ")))
            End If
            If (Not (ds.Tables("Q駅名登録")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名登録DataTable(ds.Tables("Q駅名登録")))
            End If
            If (Not (ds.Tables("Q健康診断直近日")) Is Nothing) Then
                MyBase.Tables.Add(New Q健康診断直近日DataTable(ds.Tables("Q健康診断直近日")))
            End If
            If (Not (ds.Tables("Q最終学歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q最終学歴マスターDataTable(ds.Tables("Q最終学歴マスター")))
            End If
            If (Not (ds.Tables("Q氏名")) Is Nothing) Then
                MyBase.Tables.Add(New Q氏名DataTable(ds.Tables("Q氏名")))
            End If
            If (Not (ds.Tables("Q氏名2")) Is Nothing) Then
                MyBase.Tables.Add(New Q氏名2DataTable(ds.Tables("Q氏名2")))
            End If
            If (Not (ds.Tables("Q氏名3")) Is Nothing) Then
                MyBase.Tables.Add(New Q氏名3DataTable(ds.Tables("Q氏名3")))
            End If
            If (Not (ds.Tables("Q社員マスターツリー")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターツリーDataTable(ds.Tables("Q社員マスターツリー")))
            End If
            If (Not (ds.Tables("Q社員メール")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員メールDataTable(ds.Tables("Q社員メール")))
            End If
            If (Not (ds.Tables("Q社員給与年度クエリ")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員給与年度クエリDataTable(ds.Tables("Q社員給与年度クエリ")))
            End If
            If (Not (ds.Tables("Q社員番号")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員番号DataTable(ds.Tables("Q社員番号")))
            End If
            If (Not (ds.Tables("Q社員封筒")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員封筒DataTable(ds.Tables("Q社員封筒")))
            End If
            If (Not (ds.Tables("Q車両マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q車両マスターDataTable(ds.Tables("Q車両マスター")))
            End If
            If (Not (ds.Tables("Q車両マスター２")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleMasterQuery2Data(ds.Tables("Q車両マスター２")))
            End If
            If (Not (ds.Tables("Q車両履歴")) Is Nothing) Then
                MyBase.Tables.Add(New Q車両履歴DataTable(ds.Tables("Q車両履歴")))
            End If
            If (Not (ds.Tables("Q手紙文")) Is Nothing) Then
                MyBase.Tables.Add(New Q手紙文DataTable(ds.Tables("Q手紙文")))
            End If
            If (Not (ds.Tables("Q住所録")) Is Nothing) Then
                MyBase.Tables.Add(New Q住所録DataTable(ds.Tables("Q住所録")))
            End If
            If (Not (ds.Tables("Q人事考課コンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事考課コンボDataTable(ds.Tables("Q人事考課コンボ")))
            End If
            If (Not (ds.Tables("Q等級マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q等級マスターDataTable(ds.Tables("Q等級マスター")))
            End If
            If (Not (ds.Tables("Q等級マスター２")) Is Nothing) Then
                MyBase.Tables.Add(New GradeMasterQuery2Data(ds.Tables("Q等級マスター２")))
            End If
            If (Not (ds.Tables("Q年月")) Is Nothing) Then
                MyBase.Tables.Add(New Q年月DataTable(ds.Tables("Q年月")))
            End If
            If (Not (ds.Tables("Q名刺")) Is Nothing) Then
                MyBase.Tables.Add(New Q名刺DataTable(ds.Tables("Q名刺")))
            End If
            If (Not (ds.Tables("Q役職マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q役職マスターDataTable(ds.Tables("Q役職マスター")))
            End If
            If (Not (ds.Tables("Q役職マスター２")) Is Nothing) Then
                MyBase.Tables.Add(New PositionMasterQuery2Data(ds.Tables("Q役職マスター２")))
            End If
            If (Not (ds.Tables("Q社員番号件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員番号件数DataTable(ds.Tables("Q社員番号件数")))
            End If
            If (Not (ds.Tables("Q社員番号最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員番号最終DataTable(ds.Tables("Q社員番号最終")))
            End If
            If (Not (ds.Tables("T役職マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T役職マスターDataTable(ds.Tables("T役職マスター")))
            End If
            If (Not (ds.Tables("T等級マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T等級マスターDataTable(ds.Tables("T等級マスター")))
            End If
            If (Not (ds.Tables("T車両マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T車両マスターDataTable(ds.Tables("T車両マスター")))
            End If
            If (Not (ds.Tables("T通勤経路")) Is Nothing) Then
                MyBase.Tables.Add(New T通勤経路DataTable(ds.Tables("T通勤経路")))
            End If
            If (Not (ds.Tables("T人事関連書類")) Is Nothing) Then
                MyBase.Tables.Add(New T人事関連書類DataTable(ds.Tables("T人事関連書類")))
            End If
            If (Not (ds.Tables("T家族個人情報マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T家族個人情報マスターDataTable(ds.Tables("T家族個人情報マスター")))
            End If
            If (Not (ds.Tables("Q家族個人情報マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q家族個人情報マスターDataTable(ds.Tables("Q家族個人情報マスター")))
            End If
            If (Not (ds.Tables("Q社内履歴一覧表")) Is Nothing) Then
                MyBase.Tables.Add(New Q社内履歴一覧表DataTable(ds.Tables("Q社内履歴一覧表")))
            End If
            If (Not (ds.Tables("Q社内履歴最新データ")) Is Nothing) Then
                MyBase.Tables.Add(New Q社内履歴最新データDataTable(ds.Tables("Q社内履歴最新データ")))
            End If
            If (Not (ds.Tables("T部署マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T部署マスターDataTable(ds.Tables("T部署マスター")))
            End If
            If (Not (ds.Tables("T研修マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T研修マスターDataTable(ds.Tables("T研修マスター")))
            End If
            If (Not (ds.Tables("T賞罰マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T賞罰マスターDataTable(ds.Tables("T賞罰マスター")))
            End If
            If (Not (ds.Tables("T資格免許マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T資格免許マスターDataTable(ds.Tables("T資格免許マスター")))
            End If
            If (Not (ds.Tables("T資格免許明細マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T資格免許明細マスターDataTable(ds.Tables("T資格免許明細マスター")))
            End If
            If (Not (ds.Tables("Q資格免許明細一覧表")) Is Nothing) Then
                MyBase.Tables.Add(New Q資格免許明細一覧表DataTable(ds.Tables("Q資格免許明細一覧表")))
            End If
            If (Not (ds.Tables("Q資格免許明細一覧表作業途中")) Is Nothing) Then
                MyBase.Tables.Add(New Q資格免許明細一覧表作業途中DataTable(ds.Tables("Q資格免許明細一覧表作業途中")))
            End If
            If (Not (ds.Tables("Q研修履歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q研修履歴マスターDataTable(ds.Tables("Q研修履歴マスター")))
            End If
            If (Not (ds.Tables("T社内履歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T社内履歴マスターDataTable(ds.Tables("T社内履歴マスター")))
            End If
            If (Not (ds.Tables("T研修履歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T研修履歴マスターDataTable(ds.Tables("T研修履歴マスター")))
            End If
            If (Not (ds.Tables("T賞罰履歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T賞罰履歴マスターDataTable(ds.Tables("T賞罰履歴マスター")))
            End If
            If (Not (ds.Tables("T健康診断履歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T健康診断履歴マスターDataTable(ds.Tables("T健康診断履歴マスター")))
            End If
            If (Not (ds.Tables("T覚え書き")) Is Nothing) Then
                MyBase.Tables.Add(New T覚え書きDataTable(ds.Tables("T覚え書き")))
            End If
            If (Not (ds.Tables("T年次有給休暇")) Is Nothing) Then
                MyBase.Tables.Add(New T年次有給休暇DataTable(ds.Tables("T年次有給休暇")))
            End If
            If (Not (ds.Tables("T車両履歴")) Is Nothing) Then
                MyBase.Tables.Add(New T車両履歴DataTable(ds.Tables("T車両履歴")))
            End If
            If (Not (ds.Tables("Q賞罰履歴マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q賞罰履歴マスターDataTable(ds.Tables("Q賞罰履歴マスター")))
            End If
            If (Not (ds.Tables("Q資格免許マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q資格免許マスターDataTable(ds.Tables("Q資格免許マスター")))
            End If
            If (Not (ds.Tables("Q通勤経路")) Is Nothing) Then
                MyBase.Tables.Add(New Q通勤経路DataTable(ds.Tables("Q通勤経路")))
            End If
            If (Not (ds.Tables("Q部署マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q部署マスターDataTable(ds.Tables("Q部署マスター")))
            End If
            If (Not (ds.Tables("Q部署マスター２")) Is Nothing) Then
                MyBase.Tables.Add(New Q部署マスター２DataTable(ds.Tables("Q部署マスター２")))
            End If
            If (Not (ds.Tables("Q駅名")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名DataTable(ds.Tables("Q駅名")))
            End If
            If (Not (ds.Tables("Q駅名検索")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名検索DataTable(ds.Tables("Q駅名検索")))
            End If
            If (Not (ds.Tables("Q駅名件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名件数DataTable(ds.Tables("Q駅名件数")))
            End If
            If (Not (ds.Tables("Q鉄道件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q鉄道件数DataTable(ds.Tables("Q鉄道件数")))
            End If
            If (Not (ds.Tables("Q駅名コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名コンボボックスDataTable(ds.Tables("Q駅名コンボボックス")))
            End If
            If (Not (ds.Tables("Q鉄道コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q鉄道コンボボックスDataTable(ds.Tables("Q鉄道コンボボックス")))
            End If
            If (Not (ds.Tables("Q通勤費合計")) Is Nothing) Then
                MyBase.Tables.Add(New Q通勤費合計DataTable(ds.Tables("Q通勤費合計")))
            End If
            If (Not (ds.Tables("Q通勤費合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q通勤費合計抽出DataTable(ds.Tables("Q通勤費合計抽出")))
            End If
            If (Not (ds.Tables("Q健康診断履歴")) Is Nothing) Then
                MyBase.Tables.Add(New Q健康診断履歴DataTable(ds.Tables("Q健康診断履歴")))
            End If
            If (Not (ds.Tables("Q年次有給休暇合計")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇合計DataTable(ds.Tables("Q年次有給休暇合計")))
            End If
            If (Not (ds.Tables("Q残業時間合計")) Is Nothing) Then
                MyBase.Tables.Add(New Q残業時間合計DataTable(ds.Tables("Q残業時間合計")))
            End If
            If (Not (ds.Tables("Q残業時間合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q残業時間合計抽出DataTable(ds.Tables("Q残業時間合計抽出")))
            End If
            If (Not (ds.Tables("Q残業集計")) Is Nothing) Then
                MyBase.Tables.Add(New Q残業集計DataTable(ds.Tables("Q残業集計")))
            End If
            If (Not (ds.Tables("T残業集計マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T残業集計マスターDataTable(ds.Tables("T残業集計マスター")))
            End If
            If (Not (ds.Tables("Q車両履歴２")) Is Nothing) Then
                MyBase.Tables.Add(New Q車両履歴２DataTable(ds.Tables("Q車両履歴２")))
            End If
            If (Not (ds.Tables("Q人事関連書類")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事関連書類DataTable(ds.Tables("Q人事関連書類")))
            End If
            If (Not (ds.Tables("T会社情報")) Is Nothing) Then
                MyBase.Tables.Add(New T会社情報DataTable(ds.Tables("T会社情報")))
            End If
            If (Not (ds.Tables("Q手紙文件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q手紙文件数DataTable(ds.Tables("Q手紙文件数")))
            End If
            If (Not (ds.Tables("Q手紙文最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q手紙文最終DataTable(ds.Tables("Q手紙文最終")))
            End If
            If (Not (ds.Tables("Q給与情報件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q給与情報件数DataTable(ds.Tables("Q給与情報件数")))
            End If
            If (Not (ds.Tables("Q給与情報最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q給与情報最終DataTable(ds.Tables("Q給与情報最終")))
            End If
            If (Not (ds.Tables("Q家族個人情報マスター扶養有合計サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q家族個人情報マスター扶養有合計サブDataTable(ds.Tables("Q家族個人情報マスター扶養有合計サブ")))
            End If
            If (Not (ds.Tables("QGINKOU件数")) Is Nothing) Then
                MyBase.Tables.Add(New QGINKOU件数DataTable(ds.Tables("QGINKOU件数")))
            End If
            If (Not (ds.Tables("QSITEN件数")) Is Nothing) Then
                MyBase.Tables.Add(New QSITEN件数DataTable(ds.Tables("QSITEN件数")))
            End If
            If (Not (ds.Tables("Q社員給与情報マスター累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員給与情報マスター累積DataTable(ds.Tables("Q社員給与情報マスター累積")))
            End If
            If (Not (ds.Tables("T社員給与マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T社員給与マスターDataTable(ds.Tables("T社員給与マスター")))
            End If
            If (Not (ds.Tables("Q人事考課（個人別）")) Is Nothing) Then
                MyBase.Tables.Add(New _Q人事考課_個人別_DataTable(ds.Tables("Q人事考課（個人別）")))
            End If
            If (Not (ds.Tables("Q人事考課年月日")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事考課年月日DataTable(ds.Tables("Q人事考課年月日")))
            End If
            If (Not (ds.Tables("Q人事考課件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事考課件数DataTable(ds.Tables("Q人事考課件数")))
            End If
            If (Not (ds.Tables("T人事考課")) Is Nothing) Then
                MyBase.Tables.Add(New T人事考課DataTable(ds.Tables("T人事考課")))
            End If
            If (Not (ds.Tables("Q人事考課")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事考課DataTable(ds.Tables("Q人事考課")))
            End If
            If (Not (ds.Tables("Q人事考課最終")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事考課最終DataTable(ds.Tables("Q人事考課最終")))
            End If
            If (Not (ds.Tables("Q健康診断予定日管理表")) Is Nothing) Then
                MyBase.Tables.Add(New Q健康診断予定日管理表DataTable(ds.Tables("Q健康診断予定日管理表")))
            End If
            If (Not (ds.Tables("Q健康診断予定日管理表２")) Is Nothing) Then
                MyBase.Tables.Add(New Q健康診断予定日管理表２DataTable(ds.Tables("Q健康診断予定日管理表２")))
            End If
            If (Not (ds.Tables("Q健康診断予定日管理表３")) Is Nothing) Then
                MyBase.Tables.Add(New Q健康診断予定日管理表３DataTable(ds.Tables("Q健康診断予定日管理表３")))
            End If
            If (Not (ds.Tables("Q覚え書き")) Is Nothing) Then
                MyBase.Tables.Add(New Q覚え書きDataTable(ds.Tables("Q覚え書き")))
            End If
            If (Not (ds.Tables("Q給与台帳月分")) Is Nothing) Then
                MyBase.Tables.Add(New Q給与台帳月分DataTable(ds.Tables("Q給与台帳月分")))
            End If
            If (Not (ds.Tables("Q給与台帳年度")) Is Nothing) Then
                MyBase.Tables.Add(New Q給与台帳年度DataTable(ds.Tables("Q給与台帳年度")))
            End If
            If (Not (ds.Tables("Q振込データ")) Is Nothing) Then
                MyBase.Tables.Add(New Q振込データDataTable(ds.Tables("Q振込データ")))
            End If
            If (Not (ds.Tables("Q残業集計年月")) Is Nothing) Then
                MyBase.Tables.Add(New Q残業集計年月DataTable(ds.Tables("Q残業集計年月")))
            End If
            If (Not (ds.Tables("Q社員カード")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員カードDataTable(ds.Tables("Q社員カード")))
            End If
            If (Not (ds.Tables("Q年次有給休暇年月")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇年月DataTable(ds.Tables("Q年次有給休暇年月")))
            End If
            If (Not (ds.Tables("Q年次有給休暇累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇累積DataTable(ds.Tables("Q年次有給休暇累積")))
            End If
            If (Not (ds.Tables("Q残業集計累積")) Is Nothing) Then
                MyBase.Tables.Add(New Q残業集計累積DataTable(ds.Tables("Q残業集計累積")))
            End If
            If (Not (ds.Tables("Q年度自")) Is Nothing) Then
                MyBase.Tables.Add(New Q年度自DataTable(ds.Tables("Q年度自")))
            End If
            If (Not (ds.Tables("Q年度至")) Is Nothing) Then
                MyBase.Tables.Add(New Q年度至DataTable(ds.Tables("Q年度至")))
            End If
            If (Not (ds.Tables("Q年度自２")) Is Nothing) Then
                MyBase.Tables.Add(New FiscalYearFrom2DataTable(ds.Tables("Q年度自２")))
            End If
            If (Not (ds.Tables("Q年度至２")) Is Nothing) Then
                MyBase.Tables.Add(New FiscalYearTable(ds.Tables("Q年度至２")))
            End If
            If (Not (ds.Tables("Tセキュリティ起動時")) Is Nothing) Then
                MyBase.Tables.Add(New Tセキュリティ起動時DataTable(ds.Tables("Tセキュリティ起動時")))
            End If
            If (Not (ds.Tables("Tセキュリティアクセス保護")) Is Nothing) Then
                MyBase.Tables.Add(New Tセキュリティアクセス保護DataTable(ds.Tables("Tセキュリティアクセス保護")))
            End If
            If (Not (ds.Tables("Q家族個人情報マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q家族個人情報マスターサブDataTable(ds.Tables("Q家族個人情報マスターサブ")))
            End If
            If (Not (ds.Tables("Q資格免許明細マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q資格免許明細マスターサブDataTable(ds.Tables("Q資格免許明細マスターサブ")))
            End If
            If (Not (ds.Tables("Q社内履歴マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q社内履歴マスターサブDataTable(ds.Tables("Q社内履歴マスターサブ")))
            End If
            If (Not (ds.Tables("Q研修履歴マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q研修履歴マスターサブDataTable(ds.Tables("Q研修履歴マスターサブ")))
            End If
            If (Not (ds.Tables("Q賞罰履歴マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q賞罰履歴マスターサブDataTable(ds.Tables("Q賞罰履歴マスターサブ")))
            End If
            If (Not (ds.Tables("Q通勤経路サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q通勤経路サブDataTable(ds.Tables("Q通勤経路サブ")))
            End If
            If (Not (ds.Tables("Q健康診断履歴マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q健康診断履歴マスターサブDataTable(ds.Tables("Q健康診断履歴マスターサブ")))
            End If
            If (Not (ds.Tables("Q社内履歴最新サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q社内履歴最新サブDataTable(ds.Tables("Q社内履歴最新サブ")))
            End If
            If (Not (ds.Tables("Q覚え書きサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q覚え書きサブDataTable(ds.Tables("Q覚え書きサブ")))
            End If
            If (Not (ds.Tables("Q人事考課サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事考課サブDataTable(ds.Tables("Q人事考課サブ")))
            End If
            If (Not (ds.Tables("Q人事関連書類サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q人事関連書類サブDataTable(ds.Tables("Q人事関連書類サブ")))
            End If
            If (Not (ds.Tables("Q残業集計マスターサブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q残業集計マスターサブDataTable(ds.Tables("Q残業集計マスターサブ")))
            End If
            If (Not (ds.Tables("Q年次有給休暇サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇サブDataTable(ds.Tables("Q年次有給休暇サブ")))
            End If
            If (Not (ds.Tables("Q車両履歴サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q車両履歴サブDataTable(ds.Tables("Q車両履歴サブ")))
            End If
            If (Not (ds.Tables("Q駅名抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名抽出DataTable(ds.Tables("Q駅名抽出")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメインDataTable(ds.Tables("Q社員マスターメイン")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン２")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeMasterTable(ds.Tables("Q社員マスターメイン２")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン３")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメイン３DataTable(ds.Tables("Q社員マスターメイン３")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン４")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeMaster4Table(ds.Tables("Q社員マスターメイン４")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン５")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeMaster5Table(ds.Tables("Q社員マスターメイン５")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン６")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメイン６DataTable(ds.Tables("Q社員マスターメイン６")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン７")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメイン７DataTable(ds.Tables("Q社員マスターメイン７")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン８")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメイン８DataTable(ds.Tables("Q社員マスターメイン８")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン９")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeMasterDataTable(ds.Tables("Q社員マスターメイン９")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン１０")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメイン１０DataTable(ds.Tables("Q社員マスターメイン１０")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン１１")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDetailDataTable(ds.Tables("Q社員マスターメイン１１")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン１２")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDataTable(ds.Tables("Q社員マスターメイン１２")))
            End If
            If (Not (ds.Tables("Q社員マスターメイン１３")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターメイン１３DataTable(ds.Tables("Q社員マスターメイン１３")))
            End If
            If (Not (ds.Tables("T駅名")) Is Nothing) Then
                MyBase.Tables.Add(New T駅名DataTable(ds.Tables("T駅名")))
            End If
            If (Not (ds.Tables("T鉄道")) Is Nothing) Then
                MyBase.Tables.Add(New T鉄道DataTable(ds.Tables("T鉄道")))
            End If
            If (Not (ds.Tables("GINKOU")) Is Nothing) Then
                MyBase.Tables.Add(New GINKOUDataTable(ds.Tables("GINKOU")))
            End If
            If (Not (ds.Tables("SITEN")) Is Nothing) Then
                MyBase.Tables.Add(New SITENDataTable(ds.Tables("SITEN")))
            End If
            If (Not (ds.Tables("GINKOUクエリ")) Is Nothing) Then
                MyBase.Tables.Add(New GINKOUクエリDataTable(ds.Tables("GINKOUクエリ")))
            End If
            If (Not (ds.Tables("Q銀行支店")) Is Nothing) Then
                MyBase.Tables.Add(New Q銀行支店DataTable(ds.Tables("Q銀行支店")))
            End If
            If (Not (ds.Tables("SITENクエリ")) Is Nothing) Then
                MyBase.Tables.Add(New SITENクエリDataTable(ds.Tables("SITENクエリ")))
            End If
            If (Not (ds.Tables("Q支店抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q支店抽出DataTable(ds.Tables("Q支店抽出")))
            End If
            If (Not (ds.Tables("T人事考課セキュリティ２")) Is Nothing) Then
                MyBase.Tables.Add(New PersonnelEvaluationSecurityDataTable(ds.Tables("T人事考課セキュリティ２")))
            End If
            If (Not (ds.Tables("Q社員マスターコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターコンボDataTable(ds.Tables("Q社員マスターコンボ")))
            End If
            If (Not (ds.Tables("T社員マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T社員マスターDataTable(ds.Tables("T社員マスター")))
            End If
            If (Not (ds.Tables("Q社員マスター")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員マスターDataTable(ds.Tables("Q社員マスター")))
            End If
            If (Not (ds.Tables("Q年次有給休暇集計")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇集計DataTable(ds.Tables("Q年次有給休暇集計")))
            End If
            If (Not (ds.Tables("Q年次有給休暇")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇DataTable(ds.Tables("Q年次有給休暇")))
            End If
            If (Not (ds.Tables("Q年次有給休暇合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇合計抽出DataTable(ds.Tables("Q年次有給休暇合計抽出")))
            End If
            If (Not (ds.Tables("Q年次有給休暇次年度繰越")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇次年度繰越DataTable(ds.Tables("Q年次有給休暇次年度繰越")))
            End If
            If (Not (ds.Tables("Q年次有給休暇次年度繰越抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q年次有給休暇次年度繰越抽出DataTable(ds.Tables("Q年次有給休暇次年度繰越抽出")))
            End If
            If (Not (ds.Tables("T社員給与情報マスター")) Is Nothing) Then
                MyBase.Tables.Add(New T社員給与情報マスターDataTable(ds.Tables("T社員給与情報マスター")))
            End If
            If (Not (ds.Tables("T社員給与情報マスター累積")) Is Nothing) Then
                MyBase.Tables.Add(New T社員給与情報マスター累積DataTable(ds.Tables("T社員給与情報マスター累積")))
            End If
            If (Not (ds.Tables("Q社員給与情報マスター合計")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員給与情報マスター合計DataTable(ds.Tables("Q社員給与情報マスター合計")))
            End If
            If (Not (ds.Tables("Q社員給与情報マスター合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員給与情報マスター合計抽出DataTable(ds.Tables("Q社員給与情報マスター合計抽出")))
            End If
            If (Not (ds.Tables("Q社員給与情報マスタークエリ")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員給与情報マスタークエリDataTable(ds.Tables("Q社員給与情報マスタークエリ")))
            End If
            If (Not (ds.Tables("Q給与一覧表")) Is Nothing) Then
                MyBase.Tables.Add(New Q給与一覧表DataTable(ds.Tables("Q給与一覧表")))
            End If
            If (Not (ds.Tables("Q給与台帳")) Is Nothing) Then
                MyBase.Tables.Add(New Q給与台帳DataTable(ds.Tables("Q給与台帳")))
            End If
            If (Not (ds.Tables("Tその他コンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Tその他コンボDataTable(ds.Tables("Tその他コンボ")))
            End If
            If (Not (ds.Tables("T大学名")) Is Nothing) Then
                MyBase.Tables.Add(New T大学名DataTable(ds.Tables("T大学名")))
            End If
            If (Not (ds.Tables("T抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T抽出DataTable(ds.Tables("T抽出")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
