Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTテーブル名 = CType(MyBase.Tables("Tテーブル名"),Tテーブル名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTテーブル名) Is Nothing) Then
                Me.tableTテーブル名.InitVars
            End If
        End If
        Me.tableT覚え書き項目 = CType(MyBase.Tables("T覚え書き項目"),T覚え書き項目DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT覚え書き項目) Is Nothing) Then
                Me.tableT覚え書き項目.InitVars
            End If
        End If
        Me.tableT期日制限 = CType(MyBase.Tables("T期日制限"),T期日制限DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT期日制限) Is Nothing) Then
                Me.tableT期日制限.InitVars
            End If
        End If
        Me.tableT最終学歴マスター = CType(MyBase.Tables("T最終学歴マスター"),T最終学歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT最終学歴マスター) Is Nothing) Then
                Me.tableT最終学歴マスター.InitVars
            End If
        End If
        Me.tableT手紙文 = CType(MyBase.Tables("T手紙文"),T手紙文DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT手紙文) Is Nothing) Then
                Me.tableT手紙文.InitVars
            End If
        End If
        Me.tableT人事考課セキュリティ = CType(MyBase.Tables("T人事考課セキュリティ"),T人事考課セキュリティDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT人事考課セキュリティ) Is Nothing) Then
                Me.tableT人事考課セキュリティ.InitVars
            End If
        End If
        Me.tableT通信文 = CType(MyBase.Tables("T通信文"),T通信文DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT通信文) Is Nothing) Then
                Me.tableT通信文.InitVars
            End If
        End If
        Me.tableT年月 = CType(MyBase.Tables("T年月"),T年月DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT年月) Is Nothing) Then
                Me.tableT年月.InitVars
            End If
        End If
        Me.tableQテーブル名 = CType(MyBase.Tables("Qテーブル名"),Qテーブル名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQテーブル名) Is Nothing) Then
                Me.tableQテーブル名.InitVars
            End If
        End If
        Me.tableQフリガナ = CType(MyBase.Tables("Qフリガナ"),QフリガナDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQフリガナ) Is Nothing) Then
                Me.tableQフリガナ.InitVars
            End If
        End If
        Me.tableQ駅名登録 = CType(MyBase.Tables("Q駅名登録"),Q駅名登録DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ駅名登録) Is Nothing) Then
                Me.tableQ駅名登録.InitVars
            End If
        End If
        Me.tableQ健康診断直近日 = CType(MyBase.Tables("Q健康診断直近日"),Q健康診断直近日DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ健康診断直近日) Is Nothing) Then
                Me.tableQ健康診断直近日.InitVars
            End If
        End If
        Me.tableQ最終学歴マスター = CType(MyBase.Tables("Q最終学歴マスター"),Q最終学歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ最終学歴マスター) Is Nothing) Then
                Me.tableQ最終学歴マスター.InitVars
            End If
        End If
        Me.tableQ氏名 = CType(MyBase.Tables("Q氏名"),Q氏名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ氏名) Is Nothing) Then
                Me.tableQ氏名.InitVars
            End If
        End If
        Me.tableQ氏名2 = CType(MyBase.Tables("Q氏名2"),Q氏名2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ氏名2) Is Nothing) Then
                Me.tableQ氏名2.InitVars
            End If
        End If
        Me.tableQ氏名3 = CType(MyBase.Tables("Q氏名3"),Q氏名3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ氏名3) Is Nothing) Then
                Me.tableQ氏名3.InitVars
            End If
        End If
        Me.tableQ社員マスターツリー = CType(MyBase.Tables("Q社員マスターツリー"),Q社員マスターツリーDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターツリー) Is Nothing) Then
                Me.tableQ社員マスターツリー.InitVars
            End If
        End If
        Me.tableQ社員メール = CType(MyBase.Tables("Q社員メール"),Q社員メールDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員メール) Is Nothing) Then
                Me.tableQ社員メール.InitVars
            End If
        End If
        Me.tableQ社員給与年度クエリ = CType(MyBase.Tables("Q社員給与年度クエリ"),Q社員給与年度クエリDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員給与年度クエリ) Is Nothing) Then
                Me.tableQ社員給与年度クエリ.InitVars
            End If
        End If
        Me.tableQ社員番号 = CType(MyBase.Tables("Q社員番号"),Q社員番号DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員番号) Is Nothing) Then
                Me.tableQ社員番号.InitVars
            End If
        End If
        Me.tableQ社員封筒 = CType(MyBase.Tables("Q社員封筒"),Q社員封筒DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員封筒) Is Nothing) Then
                Me.tableQ社員封筒.InitVars
            End If
        End If
        Me.tableQ車両マスター = CType(MyBase.Tables("Q車両マスター"),Q車両マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ車両マスター) Is Nothing) Then
                Me.tableQ車両マスター.InitVars
            End If
        End If
        Me.tableQ車両マスター２ = CType(MyBase.Tables("Q車両マスター２"),VehicleMasterQuery2Data)
        If (initTable = true) Then
            If (Not (Me.tableQ車両マスター２) Is Nothing) Then
                Me.tableQ車両マスター２.InitVars
            End If
        End If
        Me.tableQ車両履歴 = CType(MyBase.Tables("Q車両履歴"),Q車両履歴DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ車両履歴) Is Nothing) Then
                Me.tableQ車両履歴.InitVars
            End If
        End If
        Me.tableQ手紙文 = CType(MyBase.Tables("Q手紙文"),Q手紙文DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ手紙文) Is Nothing) Then
                Me.tableQ手紙文.InitVars
            End If
        End If
        Me.tableQ住所録 = CType(MyBase.Tables("Q住所録"),Q住所録DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ住所録) Is Nothing) Then
                Me.tableQ住所録.InitVars
            End If
        End If
        Me.tableQ人事考課コンボ = CType(MyBase.Tables("Q人事考課コンボ"),Q人事考課コンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事考課コンボ) Is Nothing) Then
                Me.tableQ人事考課コンボ.InitVars
            End If
        End If
        Me.tableQ等級マスター = CType(MyBase.Tables("Q等級マスター"),Q等級マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ等級マスター) Is Nothing) Then
                Me.tableQ等級マスター.InitVars
            End If
        End If
        Me.tableQ等級マスター２ = CType(MyBase.Tables("Q等級マスター２"),GradeMasterQuery2Data)
        If (initTable = true) Then
            If (Not (Me.tableQ等級マスター２) Is Nothing) Then
                Me.tableQ等級マスター２.InitVars
            End If
        End If
        Me.tableQ年月 = CType(MyBase.Tables("Q年月"),Q年月DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年月) Is Nothing) Then
                Me.tableQ年月.InitVars
            End If
        End If
        Me.tableQ名刺 = CType(MyBase.Tables("Q名刺"),Q名刺DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ名刺) Is Nothing) Then
                Me.tableQ名刺.InitVars
            End If
        End If
        Me.tableQ役職マスター = CType(MyBase.Tables("Q役職マスター"),Q役職マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ役職マスター) Is Nothing) Then
                Me.tableQ役職マスター.InitVars
            End If
        End If
        Me.tableQ役職マスター２ = CType(MyBase.Tables("Q役職マスター２"),PositionMasterQuery2Data)
        If (initTable = true) Then
            If (Not (Me.tableQ役職マスター２) Is Nothing) Then
                Me.tableQ役職マスター２.InitVars
            End If
        End If
        Me.tableQ社員番号件数 = CType(MyBase.Tables("Q社員番号件数"),Q社員番号件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員番号件数) Is Nothing) Then
                Me.tableQ社員番号件数.InitVars
            End If
        End If
        Me.tableQ社員番号最終 = CType(MyBase.Tables("Q社員番号最終"),Q社員番号最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員番号最終) Is Nothing) Then
                Me.tableQ社員番号最終.InitVars
            End If
        End If
        Me.tableT役職マスター = CType(MyBase.Tables("T役職マスター"),T役職マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT役職マスター) Is Nothing) Then
                Me.tableT役職マスター.InitVars
            End If
        End If
        Me.tableT等級マスター = CType(MyBase.Tables("T等級マスター"),T等級マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT等級マスター) Is Nothing) Then
                Me.tableT等級マスター.InitVars
            End If
        End If
        Me.tableT車両マスター = CType(MyBase.Tables("T車両マスター"),T車両マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT車両マスター) Is Nothing) Then
                Me.tableT車両マスター.InitVars
            End If
        End If
        Me.tableT通勤経路 = CType(MyBase.Tables("T通勤経路"),T通勤経路DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT通勤経路) Is Nothing) Then
                Me.tableT通勤経路.InitVars
            End If
        End If
        Me.tableT人事関連書類 = CType(MyBase.Tables("T人事関連書類"),T人事関連書類DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT人事関連書類) Is Nothing) Then
                Me.tableT人事関連書類.InitVars
            End If
        End If
        Me.tableT家族個人情報マスター = CType(MyBase.Tables("T家族個人情報マスター"),T家族個人情報マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT家族個人情報マスター) Is Nothing) Then
                Me.tableT家族個人情報マスター.InitVars
            End If
        End If
        Me.tableQ家族個人情報マスター = CType(MyBase.Tables("Q家族個人情報マスター"),Q家族個人情報マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ家族個人情報マスター) Is Nothing) Then
                Me.tableQ家族個人情報マスター.InitVars
            End If
        End If
        Me.tableQ社内履歴一覧表 = CType(MyBase.Tables("Q社内履歴一覧表"),Q社内履歴一覧表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社内履歴一覧表) Is Nothing) Then
                Me.tableQ社内履歴一覧表.InitVars
            End If
        End If
        Me.tableQ社内履歴最新データ = CType(MyBase.Tables("Q社内履歴最新データ"),Q社内履歴最新データDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社内履歴最新データ) Is Nothing) Then
                Me.tableQ社内履歴最新データ.InitVars
            End If
        End If
        Me.tableT部署マスター = CType(MyBase.Tables("T部署マスター"),T部署マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT部署マスター) Is Nothing) Then
                Me.tableT部署マスター.InitVars
            End If
        End If
        Me.tableT研修マスター = CType(MyBase.Tables("T研修マスター"),T研修マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT研修マスター) Is Nothing) Then
                Me.tableT研修マスター.InitVars
            End If
        End If
        Me.tableT賞罰マスター = CType(MyBase.Tables("T賞罰マスター"),T賞罰マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT賞罰マスター) Is Nothing) Then
                Me.tableT賞罰マスター.InitVars
            End If
        End If
        Me.tableT資格免許マスター = CType(MyBase.Tables("T資格免許マスター"),T資格免許マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT資格免許マスター) Is Nothing) Then
                Me.tableT資格免許マスター.InitVars
            End If
        End If
        Me.tableT資格免許明細マスター = CType(MyBase.Tables("T資格免許明細マスター"),T資格免許明細マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT資格免許明細マスター) Is Nothing) Then
                Me.tableT資格免許明細マスター.InitVars
            End If
        End If
        Me.tableQ資格免許明細一覧表 = CType(MyBase.Tables("Q資格免許明細一覧表"),Q資格免許明細一覧表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ資格免許明細一覧表) Is Nothing) Then
                Me.tableQ資格免許明細一覧表.InitVars
            End If
        End If
        Me.tableQ資格免許明細一覧表作業途中 = CType(MyBase.Tables("Q資格免許明細一覧表作業途中"),Q資格免許明細一覧表作業途中DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ資格免許明細一覧表作業途中) Is Nothing) Then
                Me.tableQ資格免許明細一覧表作業途中.InitVars
            End If
        End If
        Me.tableQ研修履歴マスター = CType(MyBase.Tables("Q研修履歴マスター"),Q研修履歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ研修履歴マスター) Is Nothing) Then
                Me.tableQ研修履歴マスター.InitVars
            End If
        End If
        Me.tableT社内履歴マスター = CType(MyBase.Tables("T社内履歴マスター"),T社内履歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT社内履歴マスター) Is Nothing) Then
                Me.tableT社内履歴マスター.InitVars
            End If
        End If
        Me.tableT研修履歴マスター = CType(MyBase.Tables("T研修履歴マスター"),T研修履歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT研修履歴マスター) Is Nothing) Then
                Me.tableT研修履歴マスター.InitVars
            End If
        End If
        Me.tableT賞罰履歴マスター = CType(MyBase.Tables("T賞罰履歴マスター"),T賞罰履歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT賞罰履歴マスター) Is Nothing) Then
                Me.tableT賞罰履歴マスター.InitVars
            End If
        End If
        Me.tableT健康診断履歴マスター = CType(MyBase.Tables("T健康診断履歴マスター"),T健康診断履歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT健康診断履歴マスター) Is Nothing) Then
                Me.tableT健康診断履歴マスター.InitVars
            End If
        End If
        Me.tableT覚え書き = CType(MyBase.Tables("T覚え書き"),T覚え書きDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT覚え書き) Is Nothing) Then
                Me.tableT覚え書き.InitVars
            End If
        End If
        Me.tableT年次有給休暇 = CType(MyBase.Tables("T年次有給休暇"),T年次有給休暇DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT年次有給休暇) Is Nothing) Then
                Me.tableT年次有給休暇.InitVars
            End If
        End If
        Me.tableT車両履歴 = CType(MyBase.Tables("T車両履歴"),T車両履歴DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT車両履歴) Is Nothing) Then
                Me.tableT車両履歴.InitVars
            End If
        End If
        Me.tableQ賞罰履歴マスター = CType(MyBase.Tables("Q賞罰履歴マスター"),Q賞罰履歴マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ賞罰履歴マスター) Is Nothing) Then
                Me.tableQ賞罰履歴マスター.InitVars
            End If
        End If
        Me.tableQ資格免許マスター = CType(MyBase.Tables("Q資格免許マスター"),Q資格免許マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ資格免許マスター) Is Nothing) Then
                Me.tableQ資格免許マスター.InitVars
            End If
        End If
        Me.tableQ通勤経路 = CType(MyBase.Tables("Q通勤経路"),Q通勤経路DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通勤経路) Is Nothing) Then
                Me.tableQ通勤経路.InitVars
            End If
        End If
        Me.tableQ部署マスター = CType(MyBase.Tables("Q部署マスター"),Q部署マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ部署マスター) Is Nothing) Then
                Me.tableQ部署マスター.InitVars
            End If
        End If
        Me.tableQ部署マスター２ = CType(MyBase.Tables("Q部署マスター２"),Q部署マスター２DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ部署マスター２) Is Nothing) Then
                Me.tableQ部署マスター２.InitVars
            End If
        End If
        Me.tableQ駅名 = CType(MyBase.Tables("Q駅名"),Q駅名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ駅名) Is Nothing) Then
                Me.tableQ駅名.InitVars
            End If
        End If
        Me.tableQ駅名検索 = CType(MyBase.Tables("Q駅名検索"),Q駅名検索DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ駅名検索) Is Nothing) Then
                Me.tableQ駅名検索.InitVars
            End If
        End If
        Me.tableQ駅名件数 = CType(MyBase.Tables("Q駅名件数"),Q駅名件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ駅名件数) Is Nothing) Then
                Me.tableQ駅名件数.InitVars
            End If
        End If
        Me.tableQ鉄道件数 = CType(MyBase.Tables("Q鉄道件数"),Q鉄道件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ鉄道件数) Is Nothing) Then
                Me.tableQ鉄道件数.InitVars
            End If
        End If
        Me.tableQ駅名コンボボックス = CType(MyBase.Tables("Q駅名コンボボックス"),Q駅名コンボボックスDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ駅名コンボボックス) Is Nothing) Then
                Me.tableQ駅名コンボボックス.InitVars
            End If
        End If
        Me.tableQ鉄道コンボボックス = CType(MyBase.Tables("Q鉄道コンボボックス"),Q鉄道コンボボックスDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ鉄道コンボボックス) Is Nothing) Then
                Me.tableQ鉄道コンボボックス.InitVars
            End If
        End If
        Me.tableQ通勤費合計 = CType(MyBase.Tables("Q通勤費合計"),Q通勤費合計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通勤費合計) Is Nothing) Then
                Me.tableQ通勤費合計.InitVars
            End If
        End If
        Me.tableQ通勤費合計抽出 = CType(MyBase.Tables("Q通勤費合計抽出"),Q通勤費合計抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通勤費合計抽出) Is Nothing) Then
                Me.tableQ通勤費合計抽出.InitVars
            End If
        End If
        Me.tableQ健康診断履歴 = CType(MyBase.Tables("Q健康診断履歴"),Q健康診断履歴DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ健康診断履歴) Is Nothing) Then
                Me.tableQ健康診断履歴.InitVars
            End If
        End If
        Me.tableQ年次有給休暇合計 = CType(MyBase.Tables("Q年次有給休暇合計"),Q年次有給休暇合計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇合計) Is Nothing) Then
                Me.tableQ年次有給休暇合計.InitVars
            End If
        End If
        Me.tableQ残業時間合計 = CType(MyBase.Tables("Q残業時間合計"),Q残業時間合計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ残業時間合計) Is Nothing) Then
                Me.tableQ残業時間合計.InitVars
            End If
        End If
        Me.tableQ残業時間合計抽出 = CType(MyBase.Tables("Q残業時間合計抽出"),Q残業時間合計抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ残業時間合計抽出) Is Nothing) Then
                Me.tableQ残業時間合計抽出.InitVars
            End If
        End If
        Me.tableQ残業集計 = CType(MyBase.Tables("Q残業集計"),Q残業集計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ残業集計) Is Nothing) Then
                Me.tableQ残業集計.InitVars
            End If
        End If
        Me.tableT残業集計マスター = CType(MyBase.Tables("T残業集計マスター"),T残業集計マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT残業集計マスター) Is Nothing) Then
                Me.tableT残業集計マスター.InitVars
            End If
        End If
        Me.tableQ車両履歴２ = CType(MyBase.Tables("Q車両履歴２"),Q車両履歴２DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ車両履歴２) Is Nothing) Then
                Me.tableQ車両履歴２.InitVars
            End If
        End If
        Me.tableQ人事関連書類 = CType(MyBase.Tables("Q人事関連書類"),Q人事関連書類DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事関連書類) Is Nothing) Then
                Me.tableQ人事関連書類.InitVars
            End If
        End If
        Me.tableT会社情報 = CType(MyBase.Tables("T会社情報"),T会社情報DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT会社情報) Is Nothing) Then
                Me.tableT会社情報.InitVars
            End If
        End If
        Me.tableQ手紙文件数 = CType(MyBase.Tables("Q手紙文件数"),Q手紙文件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ手紙文件数) Is Nothing) Then
                Me.tableQ手紙文件数.InitVars
            End If
        End If
        Me.tableQ手紙文最終 = CType(MyBase.Tables("Q手紙文最終"),Q手紙文最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ手紙文最終) Is Nothing) Then
                Me.tableQ手紙文最終.InitVars
            End If
        End If
        Me.tableQ給与情報件数 = CType(MyBase.Tables("Q給与情報件数"),Q給与情報件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ給与情報件数) Is Nothing) Then
                Me.tableQ給与情報件数.InitVars
            End If
        End If
        Me.tableQ給与情報最終 = CType(MyBase.Tables("Q給与情報最終"),Q給与情報最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ給与情報最終) Is Nothing) Then
                Me.tableQ給与情報最終.InitVars
            End If
        End If
        Me.tableQ家族個人情報マスター扶養有合計サブ = CType(MyBase.Tables("Q家族個人情報マスター扶養有合計サブ"),Q家族個人情報マスター扶養有合計サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ家族個人情報マスター扶養有合計サブ) Is Nothing) Then
                Me.tableQ家族個人情報マスター扶養有合計サブ.InitVars
            End If
        End If
        Me.tableQGINKOU件数 = CType(MyBase.Tables("QGINKOU件数"),QGINKOU件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQGINKOU件数) Is Nothing) Then
                Me.tableQGINKOU件数.InitVars
            End If
        End If
        Me.tableQSITEN件数 = CType(MyBase.Tables("QSITEN件数"),QSITEN件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQSITEN件数) Is Nothing) Then
                Me.tableQSITEN件数.InitVars
            End If
        End If
        Me.tableQ社員給与情報マスター累積 = CType(MyBase.Tables("Q社員給与情報マスター累積"),Q社員給与情報マスター累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員給与情報マスター累積) Is Nothing) Then
                Me.tableQ社員給与情報マスター累積.InitVars
            End If
        End If
        Me.tableT社員給与マスター = CType(MyBase.Tables("T社員給与マスター"),T社員給与マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT社員給与マスター) Is Nothing) Then
                Me.tableT社員給与マスター.InitVars
            End If
        End If
        Me._tableQ人事考課_個人別_ = CType(MyBase.Tables("Q人事考課（個人別）"),_Q人事考課_個人別_DataTable)
        If (initTable = true) Then
            If (Not (Me._tableQ人事考課_個人別_) Is Nothing) Then
                Me._tableQ人事考課_個人別_.InitVars
            End If
        End If
        Me.tableQ人事考課年月日 = CType(MyBase.Tables("Q人事考課年月日"),Q人事考課年月日DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事考課年月日) Is Nothing) Then
                Me.tableQ人事考課年月日.InitVars
            End If
        End If
        Me.tableQ人事考課件数 = CType(MyBase.Tables("Q人事考課件数"),Q人事考課件数DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事考課件数) Is Nothing) Then
                Me.tableQ人事考課件数.InitVars
            End If
        End If
        Me.tableT人事考課 = CType(MyBase.Tables("T人事考課"),T人事考課DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT人事考課) Is Nothing) Then
                Me.tableT人事考課.InitVars
            End If
        End If
        Me.tableQ人事考課 = CType(MyBase.Tables("Q人事考課"),Q人事考課DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事考課) Is Nothing) Then
                Me.tableQ人事考課.InitVars
            End If
        End If
        Me.tableQ人事考課最終 = CType(MyBase.Tables("Q人事考課最終"),Q人事考課最終DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事考課最終) Is Nothing) Then
                Me.tableQ人事考課最終.InitVars
            End If
        End If
        Me.tableQ健康診断予定日管理表 = CType(MyBase.Tables("Q健康診断予定日管理表"),Q健康診断予定日管理表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ健康診断予定日管理表) Is Nothing) Then
                Me.tableQ健康診断予定日管理表.InitVars
            End If
        End If
        Me.tableQ健康診断予定日管理表２ = CType(MyBase.Tables("Q健康診断予定日管理表２"),Q健康診断予定日管理表２DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ健康診断予定日管理表２) Is Nothing) Then
                Me.tableQ健康診断予定日管理表２.InitVars
            End If
        End If
        Me.tableQ健康診断予定日管理表３ = CType(MyBase.Tables("Q健康診断予定日管理表３"),Q健康診断予定日管理表３DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ健康診断予定日管理表３) Is Nothing) Then
                Me.tableQ健康診断予定日管理表３.InitVars
            End If
        End If
        Me.tableQ覚え書き = CType(MyBase.Tables("Q覚え書き"),Q覚え書きDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ覚え書き) Is Nothing) Then
                Me.tableQ覚え書き.InitVars
            End If
        End If
        Me.tableQ給与台帳月分 = CType(MyBase.Tables("Q給与台帳月分"),Q給与台帳月分DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ給与台帳月分) Is Nothing) Then
                Me.tableQ給与台帳月分.InitVars
            End If
        End If
        Me.tableQ給与台帳年度 = CType(MyBase.Tables("Q給与台帳年度"),Q給与台帳年度DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ給与台帳年度) Is Nothing) Then
                Me.tableQ給与台帳年度.InitVars
            End If
        End If
        Me.tableQ振込データ = CType(MyBase.Tables("Q振込データ"),Q振込データDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ振込データ) Is Nothing) Then
                Me.tableQ振込データ.InitVars
            End If
        End If
        Me.tableQ残業集計年月 = CType(MyBase.Tables("Q残業集計年月"),Q残業集計年月DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ残業集計年月) Is Nothing) Then
                Me.tableQ残業集計年月.InitVars
            End If
        End If
        Me.tableQ社員カード = CType(MyBase.Tables("Q社員カード"),Q社員カードDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員カード) Is Nothing) Then
                Me.tableQ社員カード.InitVars
            End If
        End If
        Me.tableQ年次有給休暇年月 = CType(MyBase.Tables("Q年次有給休暇年月"),Q年次有給休暇年月DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇年月) Is Nothing) Then
                Me.tableQ年次有給休暇年月.InitVars
            End If
        End If
        Me.tableQ年次有給休暇累積 = CType(MyBase.Tables("Q年次有給休暇累積"),Q年次有給休暇累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇累積) Is Nothing) Then
                Me.tableQ年次有給休暇累積.InitVars
            End If
        End If
        Me.tableQ残業集計累積 = CType(MyBase.Tables("Q残業集計累積"),Q残業集計累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ残業集計累積) Is Nothing) Then
                Me.tableQ残業集計累積.InitVars
            End If
        End If
        Me.tableQ年度自 = CType(MyBase.Tables("Q年度自"),Q年度自DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年度自) Is Nothing) Then
                Me.tableQ年度自.InitVars
            End If
        End If
        Me.tableQ年度至 = CType(MyBase.Tables("Q年度至"),Q年度至DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年度至) Is Nothing) Then
                Me.tableQ年度至.InitVars
            End If
        End If
        Me.tableQ年度自２ = CType(MyBase.Tables("Q年度自２"),FiscalYearFrom2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年度自２) Is Nothing) Then
                Me.tableQ年度自２.InitVars
            End If
        End If
        Me.tableQ年度至２ = CType(MyBase.Tables("Q年度至２"),FiscalYearTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年度至２) Is Nothing) Then
                Me.tableQ年度至２.InitVars
            End If
        End If
        Me.tableTセキュリティ起動時 = CType(MyBase.Tables("Tセキュリティ起動時"),Tセキュリティ起動時DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTセキュリティ起動時) Is Nothing) Then
                Me.tableTセキュリティ起動時.InitVars
            End If
        End If
        Me.tableTセキュリティアクセス保護 = CType(MyBase.Tables("Tセキュリティアクセス保護"),Tセキュリティアクセス保護DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTセキュリティアクセス保護) Is Nothing) Then
                Me.tableTセキュリティアクセス保護.InitVars
            End If
        End If
        Me.tableQ家族個人情報マスターサブ = CType(MyBase.Tables("Q家族個人情報マスターサブ"),Q家族個人情報マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ家族個人情報マスターサブ) Is Nothing) Then
                Me.tableQ家族個人情報マスターサブ.InitVars
            End If
        End If
        Me.tableQ資格免許明細マスターサブ = CType(MyBase.Tables("Q資格免許明細マスターサブ"),Q資格免許明細マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ資格免許明細マスターサブ) Is Nothing) Then
                Me.tableQ資格免許明細マスターサブ.InitVars
            End If
        End If
        Me.tableQ社内履歴マスターサブ = CType(MyBase.Tables("Q社内履歴マスターサブ"),Q社内履歴マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社内履歴マスターサブ) Is Nothing) Then
                Me.tableQ社内履歴マスターサブ.InitVars
            End If
        End If
        Me.tableQ研修履歴マスターサブ = CType(MyBase.Tables("Q研修履歴マスターサブ"),Q研修履歴マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ研修履歴マスターサブ) Is Nothing) Then
                Me.tableQ研修履歴マスターサブ.InitVars
            End If
        End If
        Me.tableQ賞罰履歴マスターサブ = CType(MyBase.Tables("Q賞罰履歴マスターサブ"),Q賞罰履歴マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ賞罰履歴マスターサブ) Is Nothing) Then
                Me.tableQ賞罰履歴マスターサブ.InitVars
            End If
        End If
        Me.tableQ通勤経路サブ = CType(MyBase.Tables("Q通勤経路サブ"),Q通勤経路サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ通勤経路サブ) Is Nothing) Then
                Me.tableQ通勤経路サブ.InitVars
            End If
        End If
        Me.tableQ健康診断履歴マスターサブ = CType(MyBase.Tables("Q健康診断履歴マスターサブ"),Q健康診断履歴マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ健康診断履歴マスターサブ) Is Nothing) Then
                Me.tableQ健康診断履歴マスターサブ.InitVars
            End If
        End If
        Me.tableQ社内履歴最新サブ = CType(MyBase.Tables("Q社内履歴最新サブ"),Q社内履歴最新サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社内履歴最新サブ) Is Nothing) Then
                Me.tableQ社内履歴最新サブ.InitVars
            End If
        End If
        Me.tableQ覚え書きサブ = CType(MyBase.Tables("Q覚え書きサブ"),Q覚え書きサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ覚え書きサブ) Is Nothing) Then
                Me.tableQ覚え書きサブ.InitVars
            End If
        End If
        Me.tableQ人事考課サブ = CType(MyBase.Tables("Q人事考課サブ"),Q人事考課サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事考課サブ) Is Nothing) Then
                Me.tableQ人事考課サブ.InitVars
            End If
        End If
        Me.tableQ人事関連書類サブ = CType(MyBase.Tables("Q人事関連書類サブ"),Q人事関連書類サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ人事関連書類サブ) Is Nothing) Then
                Me.tableQ人事関連書類サブ.InitVars
            End If
        End If
        Me.tableQ残業集計マスターサブ = CType(MyBase.Tables("Q残業集計マスターサブ"),Q残業集計マスターサブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ残業集計マスターサブ) Is Nothing) Then
                Me.tableQ残業集計マスターサブ.InitVars
            End If
        End If
        Me.tableQ年次有給休暇サブ = CType(MyBase.Tables("Q年次有給休暇サブ"),Q年次有給休暇サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇サブ) Is Nothing) Then
                Me.tableQ年次有給休暇サブ.InitVars
            End If
        End If
        Me.tableQ車両履歴サブ = CType(MyBase.Tables("Q車両履歴サブ"),Q車両履歴サブDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ車両履歴サブ) Is Nothing) Then
                Me.tableQ車両履歴サブ.InitVars
            End If
        End If
        Me.tableQ駅名抽出 = CType(MyBase.Tables("Q駅名抽出"),Q駅名抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ駅名抽出) Is Nothing) Then
                Me.tableQ駅名抽出.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン = CType(MyBase.Tables("Q社員マスターメイン"),Q社員マスターメインDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン) Is Nothing) Then
                Me.tableQ社員マスターメイン.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン２ = CType(MyBase.Tables("Q社員マスターメイン２"),EmployeeMasterTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン２) Is Nothing) Then
                Me.tableQ社員マスターメイン２.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン３ = CType(MyBase.Tables("Q社員マスターメイン３"),Q社員マスターメイン３DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン３) Is Nothing) Then
                Me.tableQ社員マスターメイン３.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン４ = CType(MyBase.Tables("Q社員マスターメイン４"),EmployeeMaster4Table)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン４) Is Nothing) Then
                Me.tableQ社員マスターメイン４.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン５ = CType(MyBase.Tables("Q社員マスターメイン５"),EmployeeMaster5Table)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン５) Is Nothing) Then
                Me.tableQ社員マスターメイン５.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン６ = CType(MyBase.Tables("Q社員マスターメイン６"),Q社員マスターメイン６DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン６) Is Nothing) Then
                Me.tableQ社員マスターメイン６.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン７ = CType(MyBase.Tables("Q社員マスターメイン７"),Q社員マスターメイン７DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン７) Is Nothing) Then
                Me.tableQ社員マスターメイン７.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン８ = CType(MyBase.Tables("Q社員マスターメイン８"),Q社員マスターメイン８DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン８) Is Nothing) Then
                Me.tableQ社員マスターメイン８.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン９ = CType(MyBase.Tables("Q社員マスターメイン９"),EmployeeMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン９) Is Nothing) Then
                Me.tableQ社員マスターメイン９.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン１０ = CType(MyBase.Tables("Q社員マスターメイン１０"),Q社員マスターメイン１０DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン１０) Is Nothing) Then
                Me.tableQ社員マスターメイン１０.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン１１ = CType(MyBase.Tables("Q社員マスターメイン１１"),EmployeeDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン１１) Is Nothing) Then
                Me.tableQ社員マスターメイン１１.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン１２ = CType(MyBase.Tables("Q社員マスターメイン１２"),EmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン１２) Is Nothing) Then
                Me.tableQ社員マスターメイン１２.InitVars
            End If
        End If
        Me.tableQ社員マスターメイン１３ = CType(MyBase.Tables("Q社員マスターメイン１３"),Q社員マスターメイン１３DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターメイン１３) Is Nothing) Then
                Me.tableQ社員マスターメイン１３.InitVars
            End If
        End If
        Me.tableT駅名 = CType(MyBase.Tables("T駅名"),T駅名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT駅名) Is Nothing) Then
                Me.tableT駅名.InitVars
            End If
        End If
        Me.tableT鉄道 = CType(MyBase.Tables("T鉄道"),T鉄道DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT鉄道) Is Nothing) Then
                Me.tableT鉄道.InitVars
            End If
        End If
        Me.tableGINKOU = CType(MyBase.Tables("GINKOU"),GINKOUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGINKOU) Is Nothing) Then
                Me.tableGINKOU.InitVars
            End If
        End If
        Me.tableSITEN = CType(MyBase.Tables("SITEN"),SITENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSITEN) Is Nothing) Then
                Me.tableSITEN.InitVars
            End If
        End If
        Me.tableGINKOUクエリ = CType(MyBase.Tables("GINKOUクエリ"),GINKOUクエリDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGINKOUクエリ) Is Nothing) Then
                Me.tableGINKOUクエリ.InitVars
            End If
        End If
        Me.tableQ銀行支店 = CType(MyBase.Tables("Q銀行支店"),Q銀行支店DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ銀行支店) Is Nothing) Then
                Me.tableQ銀行支店.InitVars
            End If
        End If
        Me.tableSITENクエリ = CType(MyBase.Tables("SITENクエリ"),SITENクエリDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSITENクエリ) Is Nothing) Then
                Me.tableSITENクエリ.InitVars
            End If
        End If
        Me.tableQ支店抽出 = CType(MyBase.Tables("Q支店抽出"),Q支店抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ支店抽出) Is Nothing) Then
                Me.tableQ支店抽出.InitVars
            End If
        End If
        Me.tableT人事考課セキュリティ２ = CType(MyBase.Tables("T人事考課セキュリティ２"),PersonnelEvaluationSecurityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT人事考課セキュリティ２) Is Nothing) Then
                Me.tableT人事考課セキュリティ２.InitVars
            End If
        End If
        Me.tableQ社員マスターコンボ = CType(MyBase.Tables("Q社員マスターコンボ"),Q社員マスターコンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスターコンボ) Is Nothing) Then
                Me.tableQ社員マスターコンボ.InitVars
            End If
        End If
        Me.tableT社員マスター = CType(MyBase.Tables("T社員マスター"),T社員マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT社員マスター) Is Nothing) Then
                Me.tableT社員マスター.InitVars
            End If
        End If
        Me.tableQ社員マスター = CType(MyBase.Tables("Q社員マスター"),Q社員マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員マスター) Is Nothing) Then
                Me.tableQ社員マスター.InitVars
            End If
        End If
        Me.tableQ年次有給休暇集計 = CType(MyBase.Tables("Q年次有給休暇集計"),Q年次有給休暇集計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇集計) Is Nothing) Then
                Me.tableQ年次有給休暇集計.InitVars
            End If
        End If
        Me.tableQ年次有給休暇 = CType(MyBase.Tables("Q年次有給休暇"),Q年次有給休暇DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇) Is Nothing) Then
                Me.tableQ年次有給休暇.InitVars
            End If
        End If
        Me.tableQ年次有給休暇合計抽出 = CType(MyBase.Tables("Q年次有給休暇合計抽出"),Q年次有給休暇合計抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇合計抽出) Is Nothing) Then
                Me.tableQ年次有給休暇合計抽出.InitVars
            End If
        End If
        Me.tableQ年次有給休暇次年度繰越 = CType(MyBase.Tables("Q年次有給休暇次年度繰越"),Q年次有給休暇次年度繰越DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇次年度繰越) Is Nothing) Then
                Me.tableQ年次有給休暇次年度繰越.InitVars
            End If
        End If
        Me.tableQ年次有給休暇次年度繰越抽出 = CType(MyBase.Tables("Q年次有給休暇次年度繰越抽出"),Q年次有給休暇次年度繰越抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ年次有給休暇次年度繰越抽出) Is Nothing) Then
                Me.tableQ年次有給休暇次年度繰越抽出.InitVars
            End If
        End If
        Me.tableT社員給与情報マスター = CType(MyBase.Tables("T社員給与情報マスター"),T社員給与情報マスターDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT社員給与情報マスター) Is Nothing) Then
                Me.tableT社員給与情報マスター.InitVars
            End If
        End If
        Me.tableT社員給与情報マスター累積 = CType(MyBase.Tables("T社員給与情報マスター累積"),T社員給与情報マスター累積DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT社員給与情報マスター累積) Is Nothing) Then
                Me.tableT社員給与情報マスター累積.InitVars
            End If
        End If
        Me.tableQ社員給与情報マスター合計 = CType(MyBase.Tables("Q社員給与情報マスター合計"),Q社員給与情報マスター合計DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員給与情報マスター合計) Is Nothing) Then
                Me.tableQ社員給与情報マスター合計.InitVars
            End If
        End If
        Me.tableQ社員給与情報マスター合計抽出 = CType(MyBase.Tables("Q社員給与情報マスター合計抽出"),Q社員給与情報マスター合計抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員給与情報マスター合計抽出) Is Nothing) Then
                Me.tableQ社員給与情報マスター合計抽出.InitVars
            End If
        End If
        Me.tableQ社員給与情報マスタークエリ = CType(MyBase.Tables("Q社員給与情報マスタークエリ"),Q社員給与情報マスタークエリDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ社員給与情報マスタークエリ) Is Nothing) Then
                Me.tableQ社員給与情報マスタークエリ.InitVars
            End If
        End If
        Me.tableQ給与一覧表 = CType(MyBase.Tables("Q給与一覧表"),Q給与一覧表DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ給与一覧表) Is Nothing) Then
                Me.tableQ給与一覧表.InitVars
            End If
        End If
        Me.tableQ給与台帳 = CType(MyBase.Tables("Q給与台帳"),Q給与台帳DataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ給与台帳) Is Nothing) Then
                Me.tableQ給与台帳.InitVars
            End If
        End If
        Me.tableTその他コンボ = CType(MyBase.Tables("Tその他コンボ"),Tその他コンボDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTその他コンボ) Is Nothing) Then
                Me.tableTその他コンボ.InitVars
            End If
        End If
        Me.tableT大学名 = CType(MyBase.Tables("T大学名"),T大学名DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT大学名) Is Nothing) Then
                Me.tableT大学名.InitVars
            End If
        End If
        Me.tableT抽出 = CType(MyBase.Tables("T抽出"),T抽出DataTable)
        If (initTable = true) Then
            If (Not (Me.tableT抽出) Is Nothing) Then
                Me.tableT抽出.InitVars
            End If
        End If
        Me._relationT資格_免許明細マスター_FK01 = Me.Relations("T資格・免許明細マスター_FK01")
        Me.relationT社内履歴マスター_FK00 = Me.Relations("T社内履歴マスター_FK00")
        Me.relationT社内履歴マスター_FK01 = Me.Relations("T社内履歴マスター_FK01")
        Me.relationT社内履歴マスター_FK02 = Me.Relations("T社内履歴マスター_FK02")
        Me.relationT研修履歴マスター_FK01 = Me.Relations("T研修履歴マスター_FK01")
        Me.relationT賞罰履歴マスター_FK00 = Me.Relations("T賞罰履歴マスター_FK00")
        Me.relationT車両履歴_FK01 = Me.Relations("T車両履歴_FK01")
        Me.relationT駅名_FK00 = Me.Relations("T駅名_FK00")
        Me.relationSITEN_FK00 = Me.Relations("SITEN_FK00")
        Me.relationFK_T通勤経路_T社員マスター = Me.Relations("FK_T通勤経路_T社員マスター")
        Me._relationFK_T家族_個人情報マスター_T社員マスター = Me.Relations("FK_T家族・個人情報マスター_T社員マスター")
        Me._relationFK_T資格_免許明細マスター_T社員マスター = Me.Relations("FK_T資格・免許明細マスター_T社員マスター")
        Me.relationFK_T社内履歴マスター_T社員マスター = Me.Relations("FK_T社内履歴マスター_T社員マスター")
        Me.relationFK_T研修履歴マスター_T社員マスター = Me.Relations("FK_T研修履歴マスター_T社員マスター")
        Me.relationFK_T賞罰履歴マスター_T社員マスター = Me.Relations("FK_T賞罰履歴マスター_T社員マスター")
        Me.relationFK_T健康診断履歴マスター_T社員マスター = Me.Relations("FK_T健康診断履歴マスター_T社員マスター")
        Me.relationFK_T覚え書き_T社員マスター = Me.Relations("FK_T覚え書き_T社員マスター")
        Me.relationFK_T年次有給休暇_T社員マスター = Me.Relations("FK_T年次有給休暇_T社員マスター")
        Me.relationFK_T車両履歴_T社員マスター = Me.Relations("FK_T車両履歴_T社員マスター")
        Me.relationFK_T人事考課_T社員マスター = Me.Relations("FK_T人事考課_T社員マスター")
        Me.relationＴ社員給与情報マスター累積_FK00 = Me.Relations("Ｔ社員給与情報マスター累積_FK00")
        Me.relationT残業集計マスター_T社員マスター = Me.Relations("T残業集計マスター_T社員マスター")
        Me.relationT社員給与情報マスター_T社員マスター = Me.Relations("T社員給与情報マスター_T社員マスター")
        Me.relationFK_T残業集計マスター_T社員マスター = Me.Relations("FK_T残業集計マスター_T社員マスター")
        Me.relationFK_T社員給与情報マスター_T社員マスター = Me.Relations("FK_T社員給与情報マスター_T社員マスター")
    End Sub
    
End Class
