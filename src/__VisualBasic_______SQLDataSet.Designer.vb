Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("__VisualBasic人事システム_SQLDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTテーブル名 As Tテーブル名DataTable
    
    Private tableT覚え書き項目 As T覚え書き項目DataTable
    
    Private tableT期日制限 As T期日制限DataTable
    
    Private tableT最終学歴マスター As T最終学歴マスターDataTable
    
    Private tableT手紙文 As T手紙文DataTable
    
    Private tableT人事考課セキュリティ As T人事考課セキュリティDataTable
    
    Private tableT通信文 As T通信文DataTable
    
    Private tableT年月 As T年月DataTable
    
    Private tableQテーブル名 As Qテーブル名DataTable
    
    Private tableQフリガナ As QフリガナDataTable
    
    Private tableQ駅名登録 As Q駅名登録DataTable
    
    Private tableQ健康診断直近日 As Q健康診断直近日DataTable
    
    Private tableQ最終学歴マスター As Q最終学歴マスターDataTable
    
    Private tableQ氏名 As Q氏名DataTable
    
    Private tableQ氏名2 As Q氏名2DataTable
    
    Private tableQ氏名3 As Q氏名3DataTable
    
    Private tableQ社員マスターツリー As Q社員マスターツリーDataTable
    
    Private tableQ社員メール As Q社員メールDataTable
    
    Private tableQ社員給与年度クエリ As Q社員給与年度クエリDataTable
    
    Private tableQ社員番号 As Q社員番号DataTable
    
    Private tableQ社員封筒 As Q社員封筒DataTable
    
    Private tableQ車両マスター As Q車両マスターDataTable
    
    Private tableQ車両マスター２ As VehicleMasterQuery2Data
    
    Private tableQ車両履歴 As Q車両履歴DataTable
    
    Private tableQ手紙文 As Q手紙文DataTable
    
    Private tableQ住所録 As Q住所録DataTable
    
    Private tableQ人事考課コンボ As Q人事考課コンボDataTable
    
    Private tableQ等級マスター As Q等級マスターDataTable
    
    Private tableQ等級マスター２ As GradeMasterQuery2Data
    
    Private tableQ年月 As Q年月DataTable
    
    Private tableQ名刺 As Q名刺DataTable
    
    Private tableQ役職マスター As Q役職マスターDataTable
    
    Private tableQ役職マスター２ As PositionMasterQuery2Data
    
    Private tableQ社員番号件数 As Q社員番号件数DataTable
    
    Private tableQ社員番号最終 As Q社員番号最終DataTable
    
    Private tableT役職マスター As T役職マスターDataTable
    
    Private tableT等級マスター As T等級マスターDataTable
    
    Private tableT車両マスター As T車両マスターDataTable
    
    Private tableT通勤経路 As T通勤経路DataTable
    
    Private tableT人事関連書類 As T人事関連書類DataTable
    
    Private tableT家族個人情報マスター As T家族個人情報マスターDataTable
    
    Private tableQ家族個人情報マスター As Q家族個人情報マスターDataTable
    
    Private tableQ社内履歴一覧表 As Q社内履歴一覧表DataTable
    
    Private tableQ社内履歴最新データ As Q社内履歴最新データDataTable
    
    Private tableT部署マスター As T部署マスターDataTable
    
    Private tableT研修マスター As T研修マスターDataTable
    
    Private tableT賞罰マスター As T賞罰マスターDataTable
    
    Private tableT資格免許マスター As T資格免許マスターDataTable
    
    Private tableT資格免許明細マスター As T資格免許明細マスターDataTable
    
    Private tableQ資格免許明細一覧表 As Q資格免許明細一覧表DataTable
    
    Private tableQ資格免許明細一覧表作業途中 As Q資格免許明細一覧表作業途中DataTable
    
    Private tableQ研修履歴マスター As Q研修履歴マスターDataTable
    
    Private tableT社内履歴マスター As T社内履歴マスターDataTable
    
    Private tableT研修履歴マスター As T研修履歴マスターDataTable
    
    Private tableT賞罰履歴マスター As T賞罰履歴マスターDataTable
    
    Private tableT健康診断履歴マスター As T健康診断履歴マスターDataTable
    
    Private tableT覚え書き As T覚え書きDataTable
    
    Private tableT年次有給休暇 As T年次有給休暇DataTable
    
    Private tableT車両履歴 As T車両履歴DataTable
    
    Private tableQ賞罰履歴マスター As Q賞罰履歴マスターDataTable
    
    Private tableQ資格免許マスター As Q資格免許マスターDataTable
    
    Private tableQ通勤経路 As Q通勤経路DataTable
    
    Private tableQ部署マスター As Q部署マスターDataTable
    
    Private tableQ部署マスター２ As Q部署マスター２DataTable
    
    Private tableQ駅名 As Q駅名DataTable
    
    Private tableQ駅名検索 As Q駅名検索DataTable
    
    Private tableQ駅名件数 As Q駅名件数DataTable
    
    Private tableQ鉄道件数 As Q鉄道件数DataTable
    
    Private tableQ駅名コンボボックス As Q駅名コンボボックスDataTable
    
    Private tableQ鉄道コンボボックス As Q鉄道コンボボックスDataTable
    
    Private tableQ通勤費合計 As Q通勤費合計DataTable
    
    Private tableQ通勤費合計抽出 As Q通勤費合計抽出DataTable
    
    Private tableQ健康診断履歴 As Q健康診断履歴DataTable
    
    Private tableQ年次有給休暇合計 As Q年次有給休暇合計DataTable
    
    Private tableQ残業時間合計 As Q残業時間合計DataTable
    
    Private tableQ残業時間合計抽出 As Q残業時間合計抽出DataTable
    
    Private tableQ残業集計 As Q残業集計DataTable
    
    Private tableT残業集計マスター As T残業集計マスターDataTable
    
    Private tableQ車両履歴２ As Q車両履歴２DataTable
    
    Private tableQ人事関連書類 As Q人事関連書類DataTable
    
    Private tableT会社情報 As T会社情報DataTable
    
    Private tableQ手紙文件数 As Q手紙文件数DataTable
    
    Private tableQ手紙文最終 As Q手紙文最終DataTable
    
    Private tableQ給与情報件数 As Q給与情報件数DataTable
    
    Private tableQ給与情報最終 As Q給与情報最終DataTable
    
    Private tableQ家族個人情報マスター扶養有合計サブ As Q家族個人情報マスター扶養有合計サブDataTable
    
    Private tableQGINKOU件数 As QGINKOU件数DataTable
    
    Private tableQSITEN件数 As QSITEN件数DataTable
    
    Private tableQ社員給与情報マスター累積 As Q社員給与情報マスター累積DataTable
    
    Private tableT社員給与マスター As T社員給与マスターDataTable
    
    Private _tableQ人事考課_個人別_ As _Q人事考課_個人別_DataTable
    
    Private tableQ人事考課年月日 As Q人事考課年月日DataTable
    
    Private tableQ人事考課件数 As Q人事考課件数DataTable
    
    Private tableT人事考課 As T人事考課DataTable
    
    Private tableQ人事考課 As Q人事考課DataTable
    
    Private tableQ人事考課最終 As Q人事考課最終DataTable
    
    Private tableQ健康診断予定日管理表 As Q健康診断予定日管理表DataTable
    
    Private tableQ健康診断予定日管理表２ As Q健康診断予定日管理表２DataTable
    
    Private tableQ健康診断予定日管理表３ As Q健康診断予定日管理表３DataTable
    
    Private tableQ覚え書き As Q覚え書きDataTable
    
    Private tableQ給与台帳月分 As Q給与台帳月分DataTable
    
    Private tableQ給与台帳年度 As Q給与台帳年度DataTable
    
    Private tableQ振込データ As Q振込データDataTable
    
    Private tableQ残業集計年月 As Q残業集計年月DataTable
    
    Private tableQ社員カード As Q社員カードDataTable
    
    Private tableQ年次有給休暇年月 As Q年次有給休暇年月DataTable
    
    Private tableQ年次有給休暇累積 As Q年次有給休暇累積DataTable
    
    Private tableQ残業集計累積 As Q残業集計累積DataTable
    
    Private tableQ年度自 As Q年度自DataTable
    
    Private tableQ年度至 As Q年度至DataTable
    
    Private tableQ年度自２ As FiscalYearFrom2DataTable
    
    Private tableQ年度至２ As FiscalYearTable
    
    Private tableTセキュリティ起動時 As Tセキュリティ起動時DataTable
    
    Private tableTセキュリティアクセス保護 As Tセキュリティアクセス保護DataTable
    
    Private tableQ家族個人情報マスターサブ As Q家族個人情報マスターサブDataTable
    
    Private tableQ資格免許明細マスターサブ As Q資格免許明細マスターサブDataTable
    
    Private tableQ社内履歴マスターサブ As Q社内履歴マスターサブDataTable
    
    Private tableQ研修履歴マスターサブ As Q研修履歴マスターサブDataTable
    
    Private tableQ賞罰履歴マスターサブ As Q賞罰履歴マスターサブDataTable
    
    Private tableQ通勤経路サブ As Q通勤経路サブDataTable
    
    Private tableQ健康診断履歴マスターサブ As Q健康診断履歴マスターサブDataTable
    
    Private tableQ社内履歴最新サブ As Q社内履歴最新サブDataTable
    
    Private tableQ覚え書きサブ As Q覚え書きサブDataTable
    
    Private tableQ人事考課サブ As Q人事考課サブDataTable
    
    Private tableQ人事関連書類サブ As Q人事関連書類サブDataTable
    
    Private tableQ残業集計マスターサブ As Q残業集計マスターサブDataTable
    
    Private tableQ年次有給休暇サブ As Q年次有給休暇サブDataTable
    
    Private tableQ車両履歴サブ As Q車両履歴サブDataTable
    
    Private tableQ駅名抽出 As Q駅名抽出DataTable
    
    Private tableQ社員マスターメイン As Q社員マスターメインDataTable
    
    Private tableQ社員マスターメイン２ As EmployeeMasterTable
    
    Private tableQ社員マスターメイン３ As Q社員マスターメイン３DataTable
    
    Private tableQ社員マスターメイン４ As EmployeeMaster4Table
    
    Private tableQ社員マスターメイン５ As EmployeeMaster5Table
    
    Private tableQ社員マスターメイン６ As Q社員マスターメイン６DataTable
    
    Private tableQ社員マスターメイン７ As Q社員マスターメイン７DataTable
    
    Private tableQ社員マスターメイン８ As Q社員マスターメイン８DataTable
    
    Private tableQ社員マスターメイン９ As EmployeeMasterDataTable
    
    Private tableQ社員マスターメイン１０ As Q社員マスターメイン１０DataTable
    
    Private tableQ社員マスターメイン１１ As EmployeeDetailDataTable
    
    Private tableQ社員マスターメイン１２ As EmployeeDataTable
    
    Private tableQ社員マスターメイン１３ As Q社員マスターメイン１３DataTable
    
    Private tableT駅名 As T駅名DataTable
    
    Private tableT鉄道 As T鉄道DataTable
    
    Private tableGINKOU As GINKOUDataTable
    
    Private tableSITEN As SITENDataTable
    
    Private tableGINKOUクエリ As GINKOUクエリDataTable
    
    Private tableQ銀行支店 As Q銀行支店DataTable
    
    Private tableSITENクエリ As SITENクエリDataTable
    
    Private tableQ支店抽出 As Q支店抽出DataTable
    
    Private tableT人事考課セキュリティ２ As PersonnelEvaluationSecurityDataTable
    
    Private tableQ社員マスターコンボ As Q社員マスターコンボDataTable
    
    Private tableT社員マスター As T社員マスターDataTable
    
    Private tableQ社員マスター As Q社員マスターDataTable
    
    Private tableQ年次有給休暇集計 As Q年次有給休暇集計DataTable
    
    Private tableQ年次有給休暇 As Q年次有給休暇DataTable
    
    Private tableQ年次有給休暇合計抽出 As Q年次有給休暇合計抽出DataTable
    
    Private tableQ年次有給休暇次年度繰越 As Q年次有給休暇次年度繰越DataTable
    
    Private tableQ年次有給休暇次年度繰越抽出 As Q年次有給休暇次年度繰越抽出DataTable
    
    Private tableT社員給与情報マスター As T社員給与情報マスターDataTable
    
    Private tableT社員給与情報マスター累積 As T社員給与情報マスター累積DataTable
    
    Private tableQ社員給与情報マスター合計 As Q社員給与情報マスター合計DataTable
    
    Private tableQ社員給与情報マスター合計抽出 As Q社員給与情報マスター合計抽出DataTable
    
    Private tableQ社員給与情報マスタークエリ As Q社員給与情報マスタークエリDataTable
    
    Private tableQ給与一覧表 As Q給与一覧表DataTable
    
    Private tableQ給与台帳 As Q給与台帳DataTable
    
    Private tableTその他コンボ As Tその他コンボDataTable
    
    Private tableT大学名 As T大学名DataTable
    
    Private tableT抽出 As T抽出DataTable
    
    Private _relationT資格_免許明細マスター_FK01 As Global.System.Data.DataRelation
    
    Private relationT社内履歴マスター_FK00 As Global.System.Data.DataRelation
    
    Private relationT社内履歴マスター_FK01 As Global.System.Data.DataRelation
    
    Private relationT社内履歴マスター_FK02 As Global.System.Data.DataRelation
    
    Private relationT研修履歴マスター_FK01 As Global.System.Data.DataRelation
    
    Private relationT賞罰履歴マスター_FK00 As Global.System.Data.DataRelation
    
    Private relationT車両履歴_FK01 As Global.System.Data.DataRelation
    
    Private relationT駅名_FK00 As Global.System.Data.DataRelation
    
    Private relationSITEN_FK00 As Global.System.Data.DataRelation
    
    Private relationFK_T通勤経路_T社員マスター As Global.System.Data.DataRelation
    
    Private _relationFK_T家族_個人情報マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private _relationFK_T資格_免許明細マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T社内履歴マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T研修履歴マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T賞罰履歴マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T健康診断履歴マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T覚え書き_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T年次有給休暇_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T車両履歴_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T人事考課_T社員マスター As Global.System.Data.DataRelation
    
    Private relationＴ社員給与情報マスター累積_FK00 As Global.System.Data.DataRelation
    
    Private relationT残業集計マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationT社員給与情報マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T残業集計マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private relationFK_T社員給与情報マスター_T社員マスター As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tテーブル名() As Tテーブル名DataTable
        Get
            Return Me.tableTテーブル名
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T覚え書き項目() As T覚え書き項目DataTable
        Get
            Return Me.tableT覚え書き項目
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T期日制限() As T期日制限DataTable
        Get
            Return Me.tableT期日制限
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T最終学歴マスター() As T最終学歴マスターDataTable
        Get
            Return Me.tableT最終学歴マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T手紙文() As T手紙文DataTable
        Get
            Return Me.tableT手紙文
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T人事考課セキュリティ() As T人事考課セキュリティDataTable
        Get
            Return Me.tableT人事考課セキュリティ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T通信文() As T通信文DataTable
        Get
            Return Me.tableT通信文
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T年月() As T年月DataTable
        Get
            Return Me.tableT年月
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T役職マスター() As T役職マスターDataTable
        Get
            Return Me.tableT役職マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T等級マスター() As T等級マスターDataTable
        Get
            Return Me.tableT等級マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T車両マスター() As T車両マスターDataTable
        Get
            Return Me.tableT車両マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T通勤経路() As T通勤経路DataTable
        Get
            Return Me.tableT通勤経路
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T人事関連書類() As T人事関連書類DataTable
        Get
            Return Me.tableT人事関連書類
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T家族個人情報マスター() As T家族個人情報マスターDataTable
        Get
            Return Me.tableT家族個人情報マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q家族個人情報マスター() As Q家族個人情報マスターDataTable
        Get
            Return Me.tableQ家族個人情報マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社内履歴一覧表() As Q社内履歴一覧表DataTable
        Get
            Return Me.tableQ社内履歴一覧表
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T部署マスター() As T部署マスターDataTable
        Get
            Return Me.tableT部署マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T研修マスター() As T研修マスターDataTable
        Get
            Return Me.tableT研修マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T賞罰マスター() As T賞罰マスターDataTable
        Get
            Return Me.tableT賞罰マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T資格免許マスター() As T資格免許マスターDataTable
        Get
            Return Me.tableT資格免許マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T資格免許明細マスター() As T資格免許明細マスターDataTable
        Get
            Return Me.tableT資格免許明細マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T社内履歴マスター() As T社内履歴マスターDataTable
        Get
            Return Me.tableT社内履歴マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T研修履歴マスター() As T研修履歴マスターDataTable
        Get
            Return Me.tableT研修履歴マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T賞罰履歴マスター() As T賞罰履歴マスターDataTable
        Get
            Return Me.tableT賞罰履歴マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T健康診断履歴マスター() As T健康診断履歴マスターDataTable
        Get
            Return Me.tableT健康診断履歴マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T覚え書き() As T覚え書きDataTable
        Get
            Return Me.tableT覚え書き
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T年次有給休暇() As T年次有給休暇DataTable
        Get
            Return Me.tableT年次有給休暇
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T車両履歴() As T車両履歴DataTable
        Get
            Return Me.tableT車両履歴
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q通勤経路() As Q通勤経路DataTable
        Get
            Return Me.tableQ通勤経路
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q駅名コンボボックス() As Q駅名コンボボックスDataTable
        Get
            Return Me.tableQ駅名コンボボックス
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q鉄道コンボボックス() As Q鉄道コンボボックスDataTable
        Get
            Return Me.tableQ鉄道コンボボックス
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q通勤費合計抽出() As Q通勤費合計抽出DataTable
        Get
            Return Me.tableQ通勤費合計抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T残業集計マスター() As T残業集計マスターDataTable
        Get
            Return Me.tableT残業集計マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T会社情報() As T会社情報DataTable
        Get
            Return Me.tableT会社情報
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q給与情報最終() As Q給与情報最終DataTable
        Get
            Return Me.tableQ給与情報最終
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q家族個人情報マスター扶養有合計サブ() As Q家族個人情報マスター扶養有合計サブDataTable
        Get
            Return Me.tableQ家族個人情報マスター扶養有合計サブ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T社員給与マスター() As T社員給与マスターDataTable
        Get
            Return Me.tableT社員給与マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q人事考課件数() As Q人事考課件数DataTable
        Get
            Return Me.tableQ人事考課件数
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T人事考課() As T人事考課DataTable
        Get
            Return Me.tableT人事考課
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q人事考課() As Q人事考課DataTable
        Get
            Return Me.tableQ人事考課
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q人事考課最終() As Q人事考課最終DataTable
        Get
            Return Me.tableQ人事考課最終
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q給与台帳月分() As Q給与台帳月分DataTable
        Get
            Return Me.tableQ給与台帳月分
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q給与台帳年度() As Q給与台帳年度DataTable
        Get
            Return Me.tableQ給与台帳年度
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tセキュリティ起動時() As Tセキュリティ起動時DataTable
        Get
            Return Me.tableTセキュリティ起動時
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tセキュリティアクセス保護() As Tセキュリティアクセス保護DataTable
        Get
            Return Me.tableTセキュリティアクセス保護
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q家族個人情報マスターサブ() As Q家族個人情報マスターサブDataTable
        Get
            Return Me.tableQ家族個人情報マスターサブ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q資格免許明細マスターサブ() As Q資格免許明細マスターサブDataTable
        Get
            Return Me.tableQ資格免許明細マスターサブ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社内履歴マスターサブ() As Q社内履歴マスターサブDataTable
        Get
            Return Me.tableQ社内履歴マスターサブ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q通勤経路サブ() As Q通勤経路サブDataTable
        Get
            Return Me.tableQ通勤経路サブ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q駅名抽出() As Q駅名抽出DataTable
        Get
            Return Me.tableQ駅名抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社員マスターメイン() As Q社員マスターメインDataTable
        Get
            Return Me.tableQ社員マスターメイン
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社員マスターメイン５() As EmployeeMaster5Table
        Get
            Return Me.tableQ社員マスターメイン５
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社員マスターメイン６() As Q社員マスターメイン６DataTable
        Get
            Return Me.tableQ社員マスターメイン６
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T駅名() As T駅名DataTable
        Get
            Return Me.tableT駅名
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T鉄道() As T鉄道DataTable
        Get
            Return Me.tableT鉄道
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GINKOU() As GINKOUDataTable
        Get
            Return Me.tableGINKOU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SITEN() As SITENDataTable
        Get
            Return Me.tableSITEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GINKOUクエリ() As GINKOUクエリDataTable
        Get
            Return Me.tableGINKOUクエリ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SITENクエリ() As SITENクエリDataTable
        Get
            Return Me.tableSITENクエリ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q支店抽出() As Q支店抽出DataTable
        Get
            Return Me.tableQ支店抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T人事考課セキュリティ２() As PersonnelEvaluationSecurityDataTable
        Get
            Return Me.tableT人事考課セキュリティ２
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社員マスターコンボ() As Q社員マスターコンボDataTable
        Get
            Return Me.tableQ社員マスターコンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T社員マスター() As T社員マスターDataTable
        Get
            Return Me.tableT社員マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T社員給与情報マスター() As T社員給与情報マスターDataTable
        Get
            Return Me.tableT社員給与情報マスター
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T社員給与情報マスター累積() As T社員給与情報マスター累積DataTable
        Get
            Return Me.tableT社員給与情報マスター累積
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社員給与情報マスター合計抽出() As Q社員給与情報マスター合計抽出DataTable
        Get
            Return Me.tableQ社員給与情報マスター合計抽出
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q給与台帳() As Q給与台帳DataTable
        Get
            Return Me.tableQ給与台帳
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tその他コンボ() As Tその他コンボDataTable
        Get
            Return Me.tableTその他コンボ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T大学名() As T大学名DataTable
        Get
            Return Me.tableT大学名
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T抽出() As T抽出DataTable
        Get
            Return Me.tableT抽出
        End Get
    End Property
    
End Class
