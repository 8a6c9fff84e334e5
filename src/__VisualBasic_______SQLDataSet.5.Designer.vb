Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/__VisualBasic人事システム_SQLDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTテーブル名 = New Tテーブル名DataTable()
        MyBase.Tables.Add(Me.tableTテーブル名)
        Me.tableT覚え書き項目 = New T覚え書き項目DataTable()
        MyBase.Tables.Add(Me.tableT覚え書き項目)
        Me.tableT期日制限 = New T期日制限DataTable()
        MyBase.Tables.Add(Me.tableT期日制限)
        Me.tableT最終学歴マスター = New T最終学歴マスターDataTable()
        MyBase.Tables.Add(Me.tableT最終学歴マスター)
        Me.tableT手紙文 = New T手紙文DataTable()
        MyBase.Tables.Add(Me.tableT手紙文)
        Me.tableT人事考課セキュリティ = New T人事考課セキュリティDataTable()
        MyBase.Tables.Add(Me.tableT人事考課セキュリティ)
        Me.tableT通信文 = New T通信文DataTable()
        MyBase.Tables.Add(Me.tableT通信文)
        Me.tableT年月 = New T年月DataTable()
        MyBase.Tables.Add(Me.tableT年月)
        Me.tableQテーブル名 = New Qテーブル名DataTable()
        MyBase.Tables.Add(Me.tableQテーブル名)
        Me.tableQフリガナ = New QフリガナDataTable()
        MyBase.Tables.Add(Me.tableQフリガナ)
        Me.tableQ駅名登録 = New Q駅名登録DataTable()
        MyBase.Tables.Add(Me.tableQ駅名登録)
        Me.tableQ健康診断直近日 = New Q健康診断直近日DataTable()
        MyBase.Tables.Add(Me.tableQ健康診断直近日)
        Me.tableQ最終学歴マスター = New Q最終学歴マスターDataTable()
        MyBase.Tables.Add(Me.tableQ最終学歴マスター)
        Me.tableQ氏名 = New Q氏名DataTable()
        MyBase.Tables.Add(Me.tableQ氏名)
        Me.tableQ氏名2 = New Q氏名2DataTable()
        MyBase.Tables.Add(Me.tableQ氏名2)
        Me.tableQ氏名3 = New Q氏名3DataTable()
        MyBase.Tables.Add(Me.tableQ氏名3)
        Me.tableQ社員マスターツリー = New Q社員マスターツリーDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターツリー)
        Me.tableQ社員メール = New Q社員メールDataTable()
        MyBase.Tables.Add(Me.tableQ社員メール)
        Me.tableQ社員給与年度クエリ = New Q社員給与年度クエリDataTable()
        MyBase.Tables.Add(Me.tableQ社員給与年度クエリ)
        Me.tableQ社員番号 = New Q社員番号DataTable()
        MyBase.Tables.Add(Me.tableQ社員番号)
        Me.tableQ社員封筒 = New Q社員封筒DataTable()
        MyBase.Tables.Add(Me.tableQ社員封筒)
        Me.tableQ車両マスター = New Q車両マスターDataTable()
        MyBase.Tables.Add(Me.tableQ車両マスター)
        Me.tableQ車両マスター２ = New VehicleMasterQuery2Data()
        MyBase.Tables.Add(Me.tableQ車両マスター２)
        Me.tableQ車両履歴 = New Q車両履歴DataTable()
        MyBase.Tables.Add(Me.tableQ車両履歴)
        Me.tableQ手紙文 = New Q手紙文DataTable()
        MyBase.Tables.Add(Me.tableQ手紙文)
        Me.tableQ住所録 = New Q住所録DataTable()
        MyBase.Tables.Add(Me.tableQ住所録)
        Me.tableQ人事考課コンボ = New Q人事考課コンボDataTable()
        MyBase.Tables.Add(Me.tableQ人事考課コンボ)
        Me.tableQ等級マスター = New Q等級マスターDataTable()
        MyBase.Tables.Add(Me.tableQ等級マスター)
        Me.tableQ等級マスター２ = New GradeMasterQuery2Data()
        MyBase.Tables.Add(Me.tableQ等級マスター２)
        Me.tableQ年月 = New Q年月DataTable()
        MyBase.Tables.Add(Me.tableQ年月)
        Me.tableQ名刺 = New Q名刺DataTable()
        MyBase.Tables.Add(Me.tableQ名刺)
        Me.tableQ役職マスター = New Q役職マスターDataTable()
        MyBase.Tables.Add(Me.tableQ役職マスター)
        Me.tableQ役職マスター２ = New PositionMasterQuery2Data()
        MyBase.Tables.Add(Me.tableQ役職マスター２)
        Me.tableQ社員番号件数 = New Q社員番号件数DataTable()
        MyBase.Tables.Add(Me.tableQ社員番号件数)
        Me.tableQ社員番号最終 = New Q社員番号最終DataTable()
        MyBase.Tables.Add(Me.tableQ社員番号最終)
        Me.tableT役職マスター = New T役職マスターDataTable()
        MyBase.Tables.Add(Me.tableT役職マスター)
        Me.tableT等級マスター = New T等級マスターDataTable()
        MyBase.Tables.Add(Me.tableT等級マスター)
        Me.tableT車両マスター = New T車両マスターDataTable()
        MyBase.Tables.Add(Me.tableT車両マスター)
        Me.tableT通勤経路 = New T通勤経路DataTable()
        MyBase.Tables.Add(Me.tableT通勤経路)
        Me.tableT人事関連書類 = New T人事関連書類DataTable()
        MyBase.Tables.Add(Me.tableT人事関連書類)
        Me.tableT家族個人情報マスター = New T家族個人情報マスターDataTable()
        MyBase.Tables.Add(Me.tableT家族個人情報マスター)
        Me.tableQ家族個人情報マスター = New Q家族個人情報マスターDataTable()
        MyBase.Tables.Add(Me.tableQ家族個人情報マスター)
        Me.tableQ社内履歴一覧表 = New Q社内履歴一覧表DataTable()
        MyBase.Tables.Add(Me.tableQ社内履歴一覧表)
        Me.tableQ社内履歴最新データ = New Q社内履歴最新データDataTable()
        MyBase.Tables.Add(Me.tableQ社内履歴最新データ)
        Me.tableT部署マスター = New T部署マスターDataTable()
        MyBase.Tables.Add(Me.tableT部署マスター)
        Me.tableT研修マスター = New T研修マスターDataTable()
        MyBase.Tables.Add(Me.tableT研修マスター)
        Me.tableT賞罰マスター = New T賞罰マスターDataTable()
        MyBase.Tables.Add(Me.tableT賞罰マスター)
        Me.tableT資格免許マスター = New T資格免許マスターDataTable()
        MyBase.Tables.Add(Me.tableT資格免許マスター)
        Me.tableT資格免許明細マスター = New T資格免許明細マスターDataTable()
        MyBase.Tables.Add(Me.tableT資格免許明細マスター)
        Me.tableQ資格免許明細一覧表 = New Q資格免許明細一覧表DataTable()
        MyBase.Tables.Add(Me.tableQ資格免許明細一覧表)
        Me.tableQ資格免許明細一覧表作業途中 = New Q資格免許明細一覧表作業途中DataTable()
        MyBase.Tables.Add(Me.tableQ資格免許明細一覧表作業途中)
        Me.tableQ研修履歴マスター = New Q研修履歴マスターDataTable()
        MyBase.Tables.Add(Me.tableQ研修履歴マスター)
        Me.tableT社内履歴マスター = New T社内履歴マスターDataTable()
        MyBase.Tables.Add(Me.tableT社内履歴マスター)
        Me.tableT研修履歴マスター = New T研修履歴マスターDataTable()
        MyBase.Tables.Add(Me.tableT研修履歴マスター)
        Me.tableT賞罰履歴マスター = New T賞罰履歴マスターDataTable()
        MyBase.Tables.Add(Me.tableT賞罰履歴マスター)
        Me.tableT健康診断履歴マスター = New T健康診断履歴マスターDataTable()
        MyBase.Tables.Add(Me.tableT健康診断履歴マスター)
        Me.tableT覚え書き = New T覚え書きDataTable()
        MyBase.Tables.Add(Me.tableT覚え書き)
        Me.tableT年次有給休暇 = New T年次有給休暇DataTable()
        MyBase.Tables.Add(Me.tableT年次有給休暇)
        Me.tableT車両履歴 = New T車両履歴DataTable()
        MyBase.Tables.Add(Me.tableT車両履歴)
        Me.tableQ賞罰履歴マスター = New Q賞罰履歴マスターDataTable()
        MyBase.Tables.Add(Me.tableQ賞罰履歴マスター)
        Me.tableQ資格免許マスター = New Q資格免許マスターDataTable()
        MyBase.Tables.Add(Me.tableQ資格免許マスター)
        Me.tableQ通勤経路 = New Q通勤経路DataTable()
        MyBase.Tables.Add(Me.tableQ通勤経路)
        Me.tableQ部署マスター = New Q部署マスターDataTable()
        MyBase.Tables.Add(Me.tableQ部署マスター)
        Me.tableQ部署マスター２ = New Q部署マスター２DataTable()
        MyBase.Tables.Add(Me.tableQ部署マスター２)
        Me.tableQ駅名 = New Q駅名DataTable()
        MyBase.Tables.Add(Me.tableQ駅名)
        Me.tableQ駅名検索 = New Q駅名検索DataTable()
        MyBase.Tables.Add(Me.tableQ駅名検索)
        Me.tableQ駅名件数 = New Q駅名件数DataTable()
        MyBase.Tables.Add(Me.tableQ駅名件数)
        Me.tableQ鉄道件数 = New Q鉄道件数DataTable()
        MyBase.Tables.Add(Me.tableQ鉄道件数)
        Me.tableQ駅名コンボボックス = New Q駅名コンボボックスDataTable()
        MyBase.Tables.Add(Me.tableQ駅名コンボボックス)
        Me.tableQ鉄道コンボボックス = New Q鉄道コンボボックスDataTable()
        MyBase.Tables.Add(Me.tableQ鉄道コンボボックス)
        Me.tableQ通勤費合計 = New Q通勤費合計DataTable()
        MyBase.Tables.Add(Me.tableQ通勤費合計)
        Me.tableQ通勤費合計抽出 = New Q通勤費合計抽出DataTable()
        MyBase.Tables.Add(Me.tableQ通勤費合計抽出)
        Me.tableQ健康診断履歴 = New Q健康診断履歴DataTable()
        MyBase.Tables.Add(Me.tableQ健康診断履歴)
        Me.tableQ年次有給休暇合計 = New Q年次有給休暇合計DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇合計)
        Me.tableQ残業時間合計 = New Q残業時間合計DataTable()
        MyBase.Tables.Add(Me.tableQ残業時間合計)
        Me.tableQ残業時間合計抽出 = New Q残業時間合計抽出DataTable()
        MyBase.Tables.Add(Me.tableQ残業時間合計抽出)
        Me.tableQ残業集計 = New Q残業集計DataTable()
        MyBase.Tables.Add(Me.tableQ残業集計)
        Me.tableT残業集計マスター = New T残業集計マスターDataTable()
        MyBase.Tables.Add(Me.tableT残業集計マスター)
        Me.tableQ車両履歴２ = New Q車両履歴２DataTable()
        MyBase.Tables.Add(Me.tableQ車両履歴２)
        Me.tableQ人事関連書類 = New Q人事関連書類DataTable()
        MyBase.Tables.Add(Me.tableQ人事関連書類)
        Me.tableT会社情報 = New T会社情報DataTable()
        MyBase.Tables.Add(Me.tableT会社情報)
        Me.tableQ手紙文件数 = New Q手紙文件数DataTable()
        MyBase.Tables.Add(Me.tableQ手紙文件数)
        Me.tableQ手紙文最終 = New Q手紙文最終DataTable()
        MyBase.Tables.Add(Me.tableQ手紙文最終)
        Me.tableQ給与情報件数 = New Q給与情報件数DataTable()
        MyBase.Tables.Add(Me.tableQ給与情報件数)
        Me.tableQ給与情報最終 = New Q給与情報最終DataTable()
        MyBase.Tables.Add(Me.tableQ給与情報最終)
        Me.tableQ家族個人情報マスター扶養有合計サブ = New Q家族個人情報マスター扶養有合計サブDataTable()
        MyBase.Tables.Add(Me.tableQ家族個人情報マスター扶養有合計サブ)
        Me.tableQGINKOU件数 = New QGINKOU件数DataTable()
        MyBase.Tables.Add(Me.tableQGINKOU件数)
        Me.tableQSITEN件数 = New QSITEN件数DataTable()
        MyBase.Tables.Add(Me.tableQSITEN件数)
        Me.tableQ社員給与情報マスター累積 = New Q社員給与情報マスター累積DataTable()
        MyBase.Tables.Add(Me.tableQ社員給与情報マスター累積)
        Me.tableT社員給与マスター = New T社員給与マスターDataTable()
        MyBase.Tables.Add(Me.tableT社員給与マスター)
        Me._tableQ人事考課_個人別_ = New _Q人事考課_個人別_DataTable()
        MyBase.Tables.Add(Me._tableQ人事考課_個人別_)
        Me.tableQ人事考課年月日 = New Q人事考課年月日DataTable()
        MyBase.Tables.Add(Me.tableQ人事考課年月日)
        Me.tableQ人事考課件数 = New Q人事考課件数DataTable()
        MyBase.Tables.Add(Me.tableQ人事考課件数)
        Me.tableT人事考課 = New T人事考課DataTable()
        MyBase.Tables.Add(Me.tableT人事考課)
        Me.tableQ人事考課 = New Q人事考課DataTable()
        MyBase.Tables.Add(Me.tableQ人事考課)
        Me.tableQ人事考課最終 = New Q人事考課最終DataTable()
        MyBase.Tables.Add(Me.tableQ人事考課最終)
        Me.tableQ健康診断予定日管理表 = New Q健康診断予定日管理表DataTable()
        MyBase.Tables.Add(Me.tableQ健康診断予定日管理表)
        Me.tableQ健康診断予定日管理表２ = New Q健康診断予定日管理表２DataTable()
        MyBase.Tables.Add(Me.tableQ健康診断予定日管理表２)
        Me.tableQ健康診断予定日管理表３ = New Q健康診断予定日管理表３DataTable()
        MyBase.Tables.Add(Me.tableQ健康診断予定日管理表３)
        Me.tableQ覚え書き = New Q覚え書きDataTable()
        MyBase.Tables.Add(Me.tableQ覚え書き)
        Me.tableQ給与台帳月分 = New Q給与台帳月分DataTable()
        MyBase.Tables.Add(Me.tableQ給与台帳月分)
        Me.tableQ給与台帳年度 = New Q給与台帳年度DataTable()
        MyBase.Tables.Add(Me.tableQ給与台帳年度)
        Me.tableQ振込データ = New Q振込データDataTable()
        MyBase.Tables.Add(Me.tableQ振込データ)
        Me.tableQ残業集計年月 = New Q残業集計年月DataTable()
        MyBase.Tables.Add(Me.tableQ残業集計年月)
        Me.tableQ社員カード = New Q社員カードDataTable()
        MyBase.Tables.Add(Me.tableQ社員カード)
        Me.tableQ年次有給休暇年月 = New Q年次有給休暇年月DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇年月)
        Me.tableQ年次有給休暇累積 = New Q年次有給休暇累積DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇累積)
        Me.tableQ残業集計累積 = New Q残業集計累積DataTable()
        MyBase.Tables.Add(Me.tableQ残業集計累積)
        Me.tableQ年度自 = New Q年度自DataTable()
        MyBase.Tables.Add(Me.tableQ年度自)
        Me.tableQ年度至 = New Q年度至DataTable()
        MyBase.Tables.Add(Me.tableQ年度至)
        Me.tableQ年度自２ = New FiscalYearFrom2DataTable()
        MyBase.Tables.Add(Me.tableQ年度自２)
        Me.tableQ年度至２ = New FiscalYearTable()
        MyBase.Tables.Add(Me.tableQ年度至２)
        Me.tableTセキュリティ起動時 = New Tセキュリティ起動時DataTable()
        MyBase.Tables.Add(Me.tableTセキュリティ起動時)
        Me.tableTセキュリティアクセス保護 = New Tセキュリティアクセス保護DataTable()
        MyBase.Tables.Add(Me.tableTセキュリティアクセス保護)
        Me.tableQ家族個人情報マスターサブ = New Q家族個人情報マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ家族個人情報マスターサブ)
        Me.tableQ資格免許明細マスターサブ = New Q資格免許明細マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ資格免許明細マスターサブ)
        Me.tableQ社内履歴マスターサブ = New Q社内履歴マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ社内履歴マスターサブ)
        Me.tableQ研修履歴マスターサブ = New Q研修履歴マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ研修履歴マスターサブ)
        Me.tableQ賞罰履歴マスターサブ = New Q賞罰履歴マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ賞罰履歴マスターサブ)
        Me.tableQ通勤経路サブ = New Q通勤経路サブDataTable()
        MyBase.Tables.Add(Me.tableQ通勤経路サブ)
        Me.tableQ健康診断履歴マスターサブ = New Q健康診断履歴マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ健康診断履歴マスターサブ)
        Me.tableQ社内履歴最新サブ = New Q社内履歴最新サブDataTable()
        MyBase.Tables.Add(Me.tableQ社内履歴最新サブ)
        Me.tableQ覚え書きサブ = New Q覚え書きサブDataTable()
        MyBase.Tables.Add(Me.tableQ覚え書きサブ)
        Me.tableQ人事考課サブ = New Q人事考課サブDataTable()
        MyBase.Tables.Add(Me.tableQ人事考課サブ)
        Me.tableQ人事関連書類サブ = New Q人事関連書類サブDataTable()
        MyBase.Tables.Add(Me.tableQ人事関連書類サブ)
        Me.tableQ残業集計マスターサブ = New Q残業集計マスターサブDataTable()
        MyBase.Tables.Add(Me.tableQ残業集計マスターサブ)
        Me.tableQ年次有給休暇サブ = New Q年次有給休暇サブDataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇サブ)
        Me.tableQ車両履歴サブ = New Q車両履歴サブDataTable()
        MyBase.Tables.Add(Me.tableQ車両履歴サブ)
        Me.tableQ駅名抽出 = New Q駅名抽出DataTable()
        MyBase.Tables.Add(Me.tableQ駅名抽出)
        Me.tableQ社員マスターメイン = New Q社員マスターメインDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン)
        Me.tableQ社員マスターメイン２ = New EmployeeMasterTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン２)
        Me.tableQ社員マスターメイン３ = New Q社員マスターメイン３DataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン３)
        Me.tableQ社員マスターメイン４ = New EmployeeMaster4Table()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン４)
        Me.tableQ社員マスターメイン５ = New EmployeeMaster5Table()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン５)
        Me.tableQ社員マスターメイン６ = New Q社員マスターメイン６DataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン６)
        Me.tableQ社員マスターメイン７ = New Q社員マスターメイン７DataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン７)
        Me.tableQ社員マスターメイン８ = New Q社員マスターメイン８DataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン８)
        Me.tableQ社員マスターメイン９ = New EmployeeMasterDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン９)
        Me.tableQ社員マスターメイン１０ = New Q社員マスターメイン１０DataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン１０)
        Me.tableQ社員マスターメイン１１ = New EmployeeDetailDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン１１)
        Me.tableQ社員マスターメイン１２ = New EmployeeDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン１２)
        Me.tableQ社員マスターメイン１３ = New Q社員マスターメイン１３DataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターメイン１３)
        Me.tableT駅名 = New T駅名DataTable()
        MyBase.Tables.Add(Me.tableT駅名)
        Me.tableT鉄道 = New T鉄道DataTable()
        MyBase.Tables.Add(Me.tableT鉄道)
        Me.tableGINKOU = New GINKOUDataTable()
        MyBase.Tables.Add(Me.tableGINKOU)
        Me.tableSITEN = New SITENDataTable()
        MyBase.Tables.Add(Me.tableSITEN)
        Me.tableGINKOUクエリ = New GINKOUクエリDataTable()
        MyBase.Tables.Add(Me.tableGINKOUクエリ)
        Me.tableQ銀行支店 = New Q銀行支店DataTable()
        MyBase.Tables.Add(Me.tableQ銀行支店)
        Me.tableSITENクエリ = New SITENクエリDataTable()
        MyBase.Tables.Add(Me.tableSITENクエリ)
        Me.tableQ支店抽出 = New Q支店抽出DataTable()
        MyBase.Tables.Add(Me.tableQ支店抽出)
        Me.tableT人事考課セキュリティ２ = New PersonnelEvaluationSecurityDataTable()
        MyBase.Tables.Add(Me.tableT人事考課セキュリティ２)
        Me.tableQ社員マスターコンボ = New Q社員マスターコンボDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスターコンボ)
        Me.tableT社員マスター = New T社員マスターDataTable()
        MyBase.Tables.Add(Me.tableT社員マスター)
        Me.tableQ社員マスター = New Q社員マスターDataTable()
        MyBase.Tables.Add(Me.tableQ社員マスター)
        Me.tableQ年次有給休暇集計 = New Q年次有給休暇集計DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇集計)
        Me.tableQ年次有給休暇 = New Q年次有給休暇DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇)
        Me.tableQ年次有給休暇合計抽出 = New Q年次有給休暇合計抽出DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇合計抽出)
        Me.tableQ年次有給休暇次年度繰越 = New Q年次有給休暇次年度繰越DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇次年度繰越)
        Me.tableQ年次有給休暇次年度繰越抽出 = New Q年次有給休暇次年度繰越抽出DataTable()
        MyBase.Tables.Add(Me.tableQ年次有給休暇次年度繰越抽出)
        Me.tableT社員給与情報マスター = New T社員給与情報マスターDataTable()
        MyBase.Tables.Add(Me.tableT社員給与情報マスター)
        Me.tableT社員給与情報マスター累積 = New T社員給与情報マスター累積DataTable()
        MyBase.Tables.Add(Me.tableT社員給与情報マスター累積)
        Me.tableQ社員給与情報マスター合計 = New Q社員給与情報マスター合計DataTable()
        MyBase.Tables.Add(Me.tableQ社員給与情報マスター合計)
        Me.tableQ社員給与情報マスター合計抽出 = New Q社員給与情報マスター合計抽出DataTable()
        MyBase.Tables.Add(Me.tableQ社員給与情報マスター合計抽出)
        Me.tableQ社員給与情報マスタークエリ = New Q社員給与情報マスタークエリDataTable()
        MyBase.Tables.Add(Me.tableQ社員給与情報マスタークエリ)
        Me.tableQ給与一覧表 = New Q給与一覧表DataTable()
        MyBase.Tables.Add(Me.tableQ給与一覧表)
        Me.tableQ給与台帳 = New Q給与台帳DataTable()
        MyBase.Tables.Add(Me.tableQ給与台帳)
        Me.tableTその他コンボ = New Tその他コンボDataTable()
        MyBase.Tables.Add(Me.tableTその他コンボ)
        Me.tableT大学名 = New T大学名DataTable()
        MyBase.Tables.Add(Me.tableT大学名)
        Me.tableT抽出 = New T抽出DataTable()
        MyBase.Tables.Add(Me.tableT抽出)
        Me._relationT資格_免許明細マスター_FK01 = New Global.System.Data.DataRelation("T資格・免許明細マスター_FK01", New Global.System.Data.DataColumn() {Me.tableT資格免許マスター.資格免許コードColumn}, New Global.System.Data.DataColumn() {Me.tableT資格免許明細マスター.資格免許コードColumn}, false)
        Me.Relations.Add(Me._relationT資格_免許明細マスター_FK01)
        Me.relationT社内履歴マスター_FK00 = New Global.System.Data.DataRelation("T社内履歴マスター_FK00", New Global.System.Data.DataColumn() {Me.tableT等級マスター.等級コードColumn}, New Global.System.Data.DataColumn() {Me.tableT社内履歴マスター.等級コードColumn}, false)
        Me.Relations.Add(Me.relationT社内履歴マスター_FK00)
        Me.relationT社内履歴マスター_FK01 = New Global.System.Data.DataRelation("T社内履歴マスター_FK01", New Global.System.Data.DataColumn() {Me.tableT部署マスター.部署コードColumn}, New Global.System.Data.DataColumn() {Me.tableT社内履歴マスター.部署コードColumn}, false)
        Me.Relations.Add(Me.relationT社内履歴マスター_FK01)
        Me.relationT社内履歴マスター_FK02 = New Global.System.Data.DataRelation("T社内履歴マスター_FK02", New Global.System.Data.DataColumn() {Me.tableT役職マスター.役職コードColumn}, New Global.System.Data.DataColumn() {Me.tableT社内履歴マスター.役職コードColumn}, false)
        Me.Relations.Add(Me.relationT社内履歴マスター_FK02)
        Me.relationT研修履歴マスター_FK01 = New Global.System.Data.DataRelation("T研修履歴マスター_FK01", New Global.System.Data.DataColumn() {Me.tableT研修マスター.研修コードColumn}, New Global.System.Data.DataColumn() {Me.tableT研修履歴マスター.研修コードColumn}, false)
        Me.Relations.Add(Me.relationT研修履歴マスター_FK01)
        Me.relationT賞罰履歴マスター_FK00 = New Global.System.Data.DataRelation("T賞罰履歴マスター_FK00", New Global.System.Data.DataColumn() {Me.tableT賞罰マスター.賞罰コードColumn}, New Global.System.Data.DataColumn() {Me.tableT賞罰履歴マスター.賞罰コードColumn}, false)
        Me.Relations.Add(Me.relationT賞罰履歴マスター_FK00)
        Me.relationT車両履歴_FK01 = New Global.System.Data.DataRelation("T車両履歴_FK01", New Global.System.Data.DataColumn() {Me.tableT車両マスター.車両コードColumn}, New Global.System.Data.DataColumn() {Me.tableT車両履歴.車両コードColumn}, false)
        Me.Relations.Add(Me.relationT車両履歴_FK01)
        Me.relationT駅名_FK00 = New Global.System.Data.DataRelation("T駅名_FK00", New Global.System.Data.DataColumn() {Me.tableT鉄道.鉄道コードColumn}, New Global.System.Data.DataColumn() {Me.tableT駅名.鉄道コードColumn}, false)
        Me.Relations.Add(Me.relationT駅名_FK00)
        Me.relationSITEN_FK00 = New Global.System.Data.DataRelation("SITEN_FK00", New Global.System.Data.DataColumn() {Me.tableGINKOU.銀行コードColumn}, New Global.System.Data.DataColumn() {Me.tableSITEN.銀行コードColumn}, false)
        Me.Relations.Add(Me.relationSITEN_FK00)
        Me.relationFK_T通勤経路_T社員マスター = New Global.System.Data.DataRelation("FK_T通勤経路_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT通勤経路.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T通勤経路_T社員マスター)
        Me._relationFK_T家族_個人情報マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T家族・個人情報マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT家族個人情報マスター.社員番号Column}, false)
        Me.Relations.Add(Me._relationFK_T家族_個人情報マスター_T社員マスター)
        Me._relationFK_T資格_免許明細マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T資格・免許明細マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT資格免許明細マスター.社員番号Column}, false)
        Me.Relations.Add(Me._relationFK_T資格_免許明細マスター_T社員マスター)
        Me.relationFK_T社内履歴マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T社内履歴マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT社内履歴マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T社内履歴マスター_T社員マスター)
        Me.relationFK_T研修履歴マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T研修履歴マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT研修履歴マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T研修履歴マスター_T社員マスター)
        Me.relationFK_T賞罰履歴マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T賞罰履歴マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT賞罰履歴マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T賞罰履歴マスター_T社員マスター)
        Me.relationFK_T健康診断履歴マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T健康診断履歴マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT健康診断履歴マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T健康診断履歴マスター_T社員マスター)
        Me.relationFK_T覚え書き_T社員マスター = New Global.System.Data.DataRelation("FK_T覚え書き_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT覚え書き.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T覚え書き_T社員マスター)
        Me.relationFK_T年次有給休暇_T社員マスター = New Global.System.Data.DataRelation("FK_T年次有給休暇_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT年次有給休暇.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T年次有給休暇_T社員マスター)
        Me.relationFK_T車両履歴_T社員マスター = New Global.System.Data.DataRelation("FK_T車両履歴_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT車両履歴.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T車両履歴_T社員マスター)
        Me.relationFK_T人事考課_T社員マスター = New Global.System.Data.DataRelation("FK_T人事考課_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT人事考課.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T人事考課_T社員マスター)
        Me.relationＴ社員給与情報マスター累積_FK00 = New Global.System.Data.DataRelation("Ｔ社員給与情報マスター累積_FK00", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT社員給与情報マスター累積.社員番号Column}, false)
        Me.Relations.Add(Me.relationＴ社員給与情報マスター累積_FK00)
        Me.relationT残業集計マスター_T社員マスター = New Global.System.Data.DataRelation("T残業集計マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT残業集計マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationT残業集計マスター_T社員マスター)
        Me.relationT社員給与情報マスター_T社員マスター = New Global.System.Data.DataRelation("T社員給与情報マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員給与情報マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationT社員給与情報マスター_T社員マスター)
        Me.relationFK_T残業集計マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T残業集計マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT残業集計マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T残業集計マスター_T社員マスター)
        Me.relationFK_T社員給与情報マスター_T社員マスター = New Global.System.Data.DataRelation("FK_T社員給与情報マスター_T社員マスター", New Global.System.Data.DataColumn() {Me.tableT社員マスター.社員番号Column}, New Global.System.Data.DataColumn() {Me.tableT社員給与情報マスター.社員番号Column}, false)
        Me.Relations.Add(Me.relationFK_T社員給与情報マスター_T社員マスター)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Tテーブル名RowChangeEventHandler(ByVal sender As Object, ByVal e As Tテーブル名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T覚え書き項目RowChangeEventHandler(ByVal sender As Object, ByVal e As T覚え書き項目RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T期日制限RowChangeEventHandler(ByVal sender As Object, ByVal e As T期日制限RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T最終学歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T最終学歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T手紙文RowChangeEventHandler(ByVal sender As Object, ByVal e As T手紙文RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T人事考課セキュリティRowChangeEventHandler(ByVal sender As Object, ByVal e As T人事考課セキュリティRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T通信文RowChangeEventHandler(ByVal sender As Object, ByVal e As T通信文RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T年月RowChangeEventHandler(ByVal sender As Object, ByVal e As T年月RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Qテーブル名RowChangeEventHandler(ByVal sender As Object, ByVal e As Qテーブル名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q駅名登録RowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名登録RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q健康診断直近日RowChangeEventHandler(ByVal sender As Object, ByVal e As Q健康診断直近日RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q最終学歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q最終学歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q氏名RowChangeEventHandler(ByVal sender As Object, ByVal e As Q氏名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q氏名2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q氏名2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q氏名3RowChangeEventHandler(ByVal sender As Object, ByVal e As Q氏名3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターツリーRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターツリーRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員メールRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員メールRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員給与年度クエリRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員給与年度クエリRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員番号RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員番号RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員封筒RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員封筒RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q車両マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q車両マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub VehicleMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleMasterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q車両履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As Q車両履歴RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q手紙文RowChangeEventHandler(ByVal sender As Object, ByVal e As Q手紙文RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q住所録RowChangeEventHandler(ByVal sender As Object, ByVal e As Q住所録RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事考課コンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事考課コンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q等級マスター２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q等級マスター２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年月RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年月RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q名刺RowChangeEventHandler(ByVal sender As Object, ByVal e As Q名刺RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q役職マスター２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q役職マスター２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員番号件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員番号件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T役職マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T役職マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T等級マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T等級マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T車両マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T車両マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T通勤経路RowChangeEventHandler(ByVal sender As Object, ByVal e As T通勤経路RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T人事関連書類RowChangeEventHandler(ByVal sender As Object, ByVal e As T人事関連書類RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T家族個人情報マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T家族個人情報マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q家族個人情報マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q家族個人情報マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社内履歴一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社内履歴一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社内履歴最新データRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社内履歴最新データRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T部署マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T部署マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T研修マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T研修マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T賞罰マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T賞罰マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T資格免許マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T資格免許マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T資格免許明細マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T資格免許明細マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q資格免許明細一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q資格免許明細一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q資格免許明細一覧表作業途中RowChangeEventHandler(ByVal sender As Object, ByVal e As Q資格免許明細一覧表作業途中RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q研修履歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q研修履歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T社内履歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T社内履歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T研修履歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T研修履歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T賞罰履歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T賞罰履歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T健康診断履歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T健康診断履歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T覚え書きRowChangeEventHandler(ByVal sender As Object, ByVal e As T覚え書きRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T年次有給休暇RowChangeEventHandler(ByVal sender As Object, ByVal e As T年次有給休暇RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T車両履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As T車両履歴RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q賞罰履歴マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q賞罰履歴マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q資格免許マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q資格免許マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q通勤経路RowChangeEventHandler(ByVal sender As Object, ByVal e As Q通勤経路RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q部署マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q部署マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q部署マスター２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q部署マスター２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q駅名RowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q駅名検索RowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名検索RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q駅名コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q鉄道コンボボックスRowChangeEventHandler(ByVal sender As Object, ByVal e As Q鉄道コンボボックスRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q健康診断履歴RowChangeEventHandler(ByVal sender As Object, ByVal e As Q健康診断履歴RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇合計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇合計RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q残業時間合計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q残業時間合計RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q残業時間合計抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q残業時間合計抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q残業集計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q残業集計RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T残業集計マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T残業集計マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q車両履歴２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q車両履歴２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事関連書類RowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事関連書類RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T会社情報RowChangeEventHandler(ByVal sender As Object, ByVal e As T会社情報RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q手紙文件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q手紙文件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q手紙文最終RowChangeEventHandler(ByVal sender As Object, ByVal e As Q手紙文最終RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q給与情報件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q給与情報件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q給与情報最終RowChangeEventHandler(ByVal sender As Object, ByVal e As Q給与情報最終RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q家族個人情報マスター扶養有合計サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q家族個人情報マスター扶養有合計サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員給与情報マスター累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員給与情報マスター累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T社員給与マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T社員給与マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事考課年月日RowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事考課年月日RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事考課件数RowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事考課件数RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T人事考課RowChangeEventHandler(ByVal sender As Object, ByVal e As T人事考課RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事考課RowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事考課RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q健康診断予定日管理表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q健康診断予定日管理表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q健康診断予定日管理表２RowChangeEventHandler(ByVal sender As Object, ByVal e As Q健康診断予定日管理表２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q健康診断予定日管理表３RowChangeEventHandler(ByVal sender As Object, ByVal e As Q健康診断予定日管理表３RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q覚え書きRowChangeEventHandler(ByVal sender As Object, ByVal e As Q覚え書きRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q給与台帳月分RowChangeEventHandler(ByVal sender As Object, ByVal e As Q給与台帳月分RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q給与台帳年度RowChangeEventHandler(ByVal sender As Object, ByVal e As Q給与台帳年度RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q振込データRowChangeEventHandler(ByVal sender As Object, ByVal e As Q振込データRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q残業集計年月RowChangeEventHandler(ByVal sender As Object, ByVal e As Q残業集計年月RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員カードRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員カードRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇年月RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇年月RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q残業集計累積RowChangeEventHandler(ByVal sender As Object, ByVal e As Q残業集計累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年度自RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年度自RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年度至RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年度至RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FiscalYearFrom2RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年度自２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FiscalYearRowChangeEventHandler(ByVal sender As Object, ByVal e As FiscalYearRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Tセキュリティ起動時RowChangeEventHandler(ByVal sender As Object, ByVal e As Tセキュリティ起動時RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Tセキュリティアクセス保護RowChangeEventHandler(ByVal sender As Object, ByVal e As Tセキュリティアクセス保護RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q家族個人情報マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q家族個人情報マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q資格免許明細マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q資格免許明細マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社内履歴マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社内履歴マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q研修履歴マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q研修履歴マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q賞罰履歴マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q賞罰履歴マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q通勤経路サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q通勤経路サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q健康診断履歴マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q健康診断履歴マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社内履歴最新サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社内履歴最新サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q覚え書きサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q覚え書きサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事考課サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事考課サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q人事関連書類サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q人事関連書類サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q残業集計マスターサブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q残業集計マスターサブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q車両履歴サブRowChangeEventHandler(ByVal sender As Object, ByVal e As Q車両履歴サブRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q駅名抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q駅名抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメインRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメインRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmployeeMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメイン３RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン３RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmployeeMaster4RowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeeMaster4RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmployeeMaster5RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン５RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメイン６RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン６RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメイン７RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン７RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメイン８RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン８RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmployeeMasterRowChangeEventHandler2(ByVal sender As Object, ByVal e As Q社員マスターメイン９RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメイン１０RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン１０RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmployeeMasterMainRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeeMasterMainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub EmployeeMasterSubRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン１２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターメイン１３RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターメイン１３RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T駅名RowChangeEventHandler(ByVal sender As Object, ByVal e As T駅名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T鉄道RowChangeEventHandler(ByVal sender As Object, ByVal e As T鉄道RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub GINKOURowChangeEventHandler(ByVal sender As Object, ByVal e As GINKOURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SITENRowChangeEventHandler(ByVal sender As Object, ByVal e As SITENRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub GINKOUクエリRowChangeEventHandler(ByVal sender As Object, ByVal e As GINKOUクエリRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q銀行支店RowChangeEventHandler(ByVal sender As Object, ByVal e As Q銀行支店RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SITENクエリRowChangeEventHandler(ByVal sender As Object, ByVal e As SITENクエリRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q支店抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q支店抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T人事考課セキュリティ２RowChangeEventHandler(ByVal sender As Object, ByVal e As T人事考課セキュリティ２RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターコンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターコンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T社員マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T社員マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇集計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇集計RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇合計抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇合計抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇次年度繰越RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇次年度繰越RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q年次有給休暇次年度繰越抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q年次有給休暇次年度繰越抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T社員給与情報マスターRowChangeEventHandler(ByVal sender As Object, ByVal e As T社員給与情報マスターRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T社員給与情報マスター累積RowChangeEventHandler(ByVal sender As Object, ByVal e As T社員給与情報マスター累積RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員給与情報マスター合計RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員給与情報マスター合計RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員給与情報マスター合計抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員給与情報マスター合計抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q社員給与情報マスタークエリRowChangeEventHandler(ByVal sender As Object, ByVal e As Q社員給与情報マスタークエリRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q給与一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As Q給与一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Q給与台帳RowChangeEventHandler(ByVal sender As Object, ByVal e As Q給与台帳RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Tその他コンボRowChangeEventHandler(ByVal sender As Object, ByVal e As Tその他コンボRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T大学名RowChangeEventHandler(ByVal sender As Object, ByVal e As T大学名RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T抽出RowChangeEventHandler(ByVal sender As Object, ByVal e As T抽出RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Q人事考課_個人別_RowChangeEventHandler(ByVal sender As Object, ByVal e As _Q人事考課_個人別_RowChangeEvent)
    
End Class
