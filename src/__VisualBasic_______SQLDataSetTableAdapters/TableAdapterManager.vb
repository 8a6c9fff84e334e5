Option Strict Off
Option Explicit On

Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Never initialised, so it starts at 0, which is UpdateOrderOption.InsertUpdateDelete.
        ''' UpdateAll takes the update-first path only when this is set to UpdateInsertDelete.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' Each adapter field works the same way. Nothing means its table is skipped in all three
        ''' write passes, in connection preparation and restore, and in the Connection fallback
        ''' search, where this adapter is tried first.
        ''' </summary>
        Private _gINKOUTableAdapter As GINKOUTableAdapter
        
        Private _sITENTableAdapter As SITENTableAdapter
        
        Private _tその他コンボTableAdapter As Tその他コンボTableAdapter
        
        Private _tセキュリティアクセス保護TableAdapter As Tセキュリティアクセス保護TableAdapter
        
        Private _tセキュリティ起動時TableAdapter As Tセキュリティ起動時TableAdapter
        
        Private _tテーブル名TableAdapter As Tテーブル名TableAdapter
        
        Private _t人事考課TableAdapter As T人事考課TableAdapter
        
        Private _t人事考課セキュリティTableAdapter As T人事考課セキュリティTableAdapter
        
        Private _t人事考課セキュリティ２TableAdapter As T人事考課セキュリティ２TableAdapter
        
        Private _t人事関連書類TableAdapter As T人事関連書類TableAdapter
        
        Private _t会社情報TableAdapter As T会社情報TableAdapter
        
        Private _t健康診断履歴マスターTableAdapter As T健康診断履歴マスターTableAdapter
        
        Private _t大学名TableAdapter As T大学名TableAdapter
        
        Private _t家族個人情報マスターTableAdapter As T家族個人情報マスターTableAdapter
        
        Private _t年月TableAdapter As T年月TableAdapter
        
        Private _t年次有給休暇TableAdapter As T年次有給休暇TableAdapter
        
        Private _t役職マスターTableAdapter As T役職マスターTableAdapter
        
        Private _t手紙文TableAdapter As T手紙文TableAdapter
        
        Private _t抽出TableAdapter As T抽出TableAdapter
        
        Private _t最終学歴マスターTableAdapter As T最終学歴マスターTableAdapter
        
        Private _t期日制限TableAdapter As T期日制限TableAdapter
        
        Private _t残業集計マスターTableAdapter As T残業集計マスターTableAdapter
        
        Private _t研修マスターTableAdapter As T研修マスターTableAdapter
        
        Private _t研修履歴マスターTableAdapter As T研修履歴マスターTableAdapter
        
        Private _t社内履歴マスターTableAdapter As T社内履歴マスターTableAdapter
        
        Private _t社員マスターTableAdapter As T社員マスターTableAdapter
        
        Private _t社員給与マスターTableAdapter As T社員給与マスターTableAdapter
        
        Private _t社員給与情報マスターTableAdapter As T社員給与情報マスターTableAdapter
        
        Private _t社員給与情報マスター累積TableAdapter As T社員給与情報マスター累積TableAdapter
        
        Private _t等級マスターTableAdapter As T等級マスターTableAdapter
        
        Private _t覚え書きTableAdapter As T覚え書きTableAdapter
        
        Private _t覚え書き項目TableAdapter As T覚え書き項目TableAdapter
        
        Private _t資格免許マスターTableAdapter As T資格免許マスターTableAdapter
        
        Private _t資格免許明細マスターTableAdapter As T資格免許明細マスターTableAdapter
        
        Private _t賞罰マスターTableAdapter As T賞罰マスターTableAdapter
        
        Private _t賞罰履歴マスターTableAdapter As T賞罰履歴マスターTableAdapter
        
        Private _t車両マスターTableAdapter As T車両マスターTableAdapter
        
        Private _t車両履歴TableAdapter As T車両履歴TableAdapter
        
        Private _t通信文TableAdapter As T通信文TableAdapter
        
        Private _t通勤経路TableAdapter As T通勤経路TableAdapter
        
        ''' <summary>
        ''' Named with a 1 suffix, unlike the other fields. UpdateAll still treats it exactly like
        ''' the rest.
        ''' </summary>
        Private _t部署マスターTableAdapter1 As T部署マスターTableAdapter1
        
        Private _t鉄道TableAdapter As T鉄道TableAdapter
        
        Private _t駅名TableAdapter As T駅名TableAdapter
        
        ''' <summary>
        ''' Defaults to False. It decides how UpdateAll restores the dataset after a failure: from a
        ''' full copy, or by re-marking inserted rows.
        ''' </summary>
        Private _backupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' An explicit connection set by the caller. When it is Nothing, the Connection getter
        ''' borrows one from the first configured adapter.
        ''' </summary>
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                ' Read once per UpdateAll call, when choosing whether updates or inserts run
                ' first. Deletes run last in both orders.
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GINKOUTableAdapter() As GINKOUTableAdapter
            Get
                ' Returns the stored instance. The manager never creates adapters itself, so this
                ' is Nothing until assigned.
                Return Me._gINKOUTableAdapter
            End Get
            Set
                ' Assigning Nothing removes GINKOU from every pass and from the Connection
                ' fallback. GINKOU goes first in the insert and update passes, ahead of SITEN, and
                ' last in the delete pass, after SITEN.
                Me._gINKOUTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SITENTableAdapter() As SITENTableAdapter
            Get
                Return Me._sITENTableAdapter
            End Get
            Set
                ' SITEN rows are inserted and updated right after GINKOU's and before Tその他コンボ's.
                ' SITEN deletions run after Tその他コンボ's and just before GINKOU's, the final step of
                ' that pass.
                Me._sITENTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tその他コンボTableAdapter() As Tその他コンボTableAdapter
            Get
                Return Me._tその他コンボTableAdapter
            End Get
            Set
                ' Tその他コンボ writes sit between SITEN and Tセキュリティアクセス保護. Its deletions come after
                ' Tセキュリティアクセス保護's and before SITEN's.
                Me._tその他コンボTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tセキュリティアクセス保護TableAdapter() As Tセキュリティアクセス保護TableAdapter
            Get
                Return Me._tセキュリティアクセス保護TableAdapter
            End Get
            Set
                ' Tセキュリティアクセス保護 is written after Tその他コンボ and before Tセキュリティ起動時. It is deleted
                ' after Tセキュリティ起動時 and before Tその他コンボ.
                Me._tセキュリティアクセス保護TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tセキュリティ起動時TableAdapter() As Tセキュリティ起動時TableAdapter
            Get
                Return Me._tセキュリティ起動時TableAdapter
            End Get
            Set
                ' Changes to Tセキュリティ起動時 follow Tセキュリティアクセス保護 and precede Tテーブル名 in the insert and
                ' update passes. Deletions reverse that: after Tテーブル名 and before Tセキュリティアクセス保護.
                Me._tセキュリティ起動時TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tテーブル名TableAdapter() As Tテーブル名TableAdapter
            Get
                Return Me._tテーブル名TableAdapter
            End Get
            Set
                ' Tテーブル名 is the sixth table written, after Tセキュリティ起動時 and before T人事考課セキュリティ. Its
                ' deletions follow T人事考課セキュリティ's.
                Me._tテーブル名TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T人事考課TableAdapter() As T人事考課TableAdapter
            Get
                Return Me._t人事考課TableAdapter
            End Get
            Set
                ' T人事考課 is seventh among these properties but is written twentieth, after T社員マスター
                ' and before T健康診断履歴マスター. Its deletions run after T健康診断履歴マスター's and before
                ' T社員マスター's.
                Me._t人事考課TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T人事考課セキュリティTableAdapter() As T人事考課セキュリティTableAdapter
            Get
                Return Me._t人事考課セキュリティTableAdapter
            End Get
            Set
                ' T人事考課セキュリティ writes follow Tテーブル名 and precede T人事考課セキュリティ２. Its deletions follow
                ' T人事考課セキュリティ２ and precede Tテーブル名.
                Me._t人事考課セキュリティTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T人事考課セキュリティ２TableAdapter() As T人事考課セキュリティ２TableAdapter
            Get
                Return Me._t人事考課セキュリティ２TableAdapter
            End Get
            Set
                ' T人事考課セキュリティ２ is written between T人事考課セキュリティ and T人事関連書類, and deleted between
                ' T人事関連書類 and T人事考課セキュリティ.
                Me._t人事考課セキュリティ２TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T人事関連書類TableAdapter() As T人事関連書類TableAdapter
            Get
                Return Me._t人事関連書類TableAdapter
            End Get
            Set
                ' T人事関連書類 changes go after T人事考課セキュリティ２ and before T会社情報. In the delete pass it
                ' comes after T会社情報 and before T人事考課セキュリティ２.
                Me._t人事関連書類TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T会社情報TableAdapter() As T会社情報TableAdapter
            Get
                Return Me._t会社情報TableAdapter
            End Get
            Set
                ' T会社情報 sits between T人事関連書類 and T大学名 when inserting and updating, and between
                ' T大学名 and T人事関連書類 when deleting.
                Me._t会社情報TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T健康診断履歴マスターTableAdapter() As T健康診断履歴マスターTableAdapter
            Get
                Return Me._t健康診断履歴マスターTableAdapter
            End Get
            Set
                ' T健康診断履歴マスター is written after T人事考課 and before T家族個人情報マスター. Its deletions run
                ' after T家族個人情報マスター's and before T人事考課's.
                Me._t健康診断履歴マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T大学名TableAdapter() As T大学名TableAdapter
            Get
                Return Me._t大学名TableAdapter
            End Get
            Set
                ' T大学名 follows T会社情報 and precedes T年月 in writes, with the neighbours swapped for
                ' deletes.
                Me._t大学名TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T家族個人情報マスターTableAdapter() As T家族個人情報マスターTableAdapter
            Get
                Return Me._t家族個人情報マスターTableAdapter
            End Get
            Set
                ' T家族個人情報マスター changes are sent after T健康診断履歴マスター and before T年次有給休暇. Its deletions
                ' run after T年次有給休暇 and before T健康診断履歴マスター.
                Me._t家族個人情報マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T年月TableAdapter() As T年月TableAdapter
            Get
                Return Me._t年月TableAdapter
            End Get
            Set
                ' T年月 writes come after T大学名 and before T役職マスター. Its deletions come after T役職マスター
                ' and before T大学名.
                Me._t年月TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T年次有給休暇TableAdapter() As T年次有給休暇TableAdapter
            Get
                Return Me._t年次有給休暇TableAdapter
            End Get
            Set
                ' T年次有給休暇 is written between T家族個人情報マスター and T残業集計マスター, and deleted between
                ' T残業集計マスター and T家族個人情報マスター.
                Me._t年次有給休暇TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T役職マスターTableAdapter() As T役職マスターTableAdapter
            Get
                Return Me._t役職マスターTableAdapter
            End Get
            Set
                ' T役職マスター sits after T年月 and before T手紙文 for inserts and updates, and after T手紙文
                ' and before T年月 for deletes.
                Me._t役職マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T手紙文TableAdapter() As T手紙文TableAdapter
            Get
                Return Me._t手紙文TableAdapter
            End Get
            Set
                ' T手紙文 follows T役職マスター and precedes T抽出 in writes. In deletes it follows T抽出 and
                ' precedes T役職マスター.
                Me._t手紙文TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T抽出TableAdapter() As T抽出TableAdapter
            Get
                Return Me._t抽出TableAdapter
            End Get
            Set
                ' T抽出 changes go between T手紙文 and T最終学歴マスター. Its deletions go between T最終学歴マスター
                ' and T手紙文.
                Me._t抽出TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T最終学歴マスターTableAdapter() As T最終学歴マスターTableAdapter
            Get
                Return Me._t最終学歴マスターTableAdapter
            End Get
            Set
                ' T最終学歴マスター is written after T抽出 and before T期日制限, and deleted after T期日制限 and
                ' before T抽出.
                Me._t最終学歴マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T期日制限TableAdapter() As T期日制限TableAdapter
            Get
                Return Me._t期日制限TableAdapter
            End Get
            Set
                ' T期日制限 writes follow T最終学歴マスター and precede T研修マスター. Its deletions follow
                ' T研修マスター's.
                Me._t期日制限TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T残業集計マスターTableAdapter() As T残業集計マスターTableAdapter
            Get
                Return Me._t残業集計マスターTableAdapter
            End Get
            Set
                ' T残業集計マスター is written after T年次有給休暇 and before T研修履歴マスター. Deletion reverses this:
                ' after T研修履歴マスター and before T年次有給休暇.
                Me._t残業集計マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T研修マスターTableAdapter() As T研修マスターTableAdapter
            Get
                Return Me._t研修マスターTableAdapter
            End Get
            Set
                ' T研修マスター changes are sent after T期日制限's and just before T社員マスター's. Its deletions
                ' run just after T社員マスター's.
                Me._t研修マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T研修履歴マスターTableAdapter() As T研修履歴マスターTableAdapter
            Get
                Return Me._t研修履歴マスターTableAdapter
            End Get
            Set
                ' T研修履歴マスター comes after T残業集計マスター and before T社員給与マスター in writes, and after
                ' T社員給与マスター and before T残業集計マスター in deletes. In both passes it is far from
                ' T研修マスター.
                Me._t研修履歴マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社内履歴マスターTableAdapter() As T社内履歴マスターTableAdapter
            Get
                Return Me._t社内履歴マスターTableAdapter
            End Get
            Set
                ' T社内履歴マスター is written late, after T部署マスター and before T鉄道. It is deleted early,
                ' after T鉄道 and before T部署マスター, even though it is declared next to T社員マスター.
                Me._t社内履歴マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社員マスターTableAdapter() As T社員マスターTableAdapter
            Get
                Return Me._t社員マスターTableAdapter
            End Get
            Set
                ' T社員マスター writes follow T研修マスター and precede T人事考課. In the delete pass it follows
                ' T人事考課 and precedes T研修マスター.
                Me._t社員マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社員給与マスターTableAdapter() As T社員給与マスターTableAdapter
            Get
                Return Me._t社員給与マスターTableAdapter
            End Get
            Set
                ' T社員給与マスター opens the run of three T社員給与 tables in writes, after T研修履歴マスター. It
                ' closes that run in deletes, just before T研修履歴マスター.
                Me._t社員給与マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社員給与情報マスターTableAdapter() As T社員給与情報マスターTableAdapter
            Get
                Return Me._t社員給与情報マスターTableAdapter
            End Get
            Set
                ' T社員給与情報マスター is written between T社員給与マスター and T社員給与情報マスター累積, and deleted between
                ' the same two in the opposite direction.
                Me._t社員給与情報マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社員給与情報マスター累積TableAdapter() As T社員給与情報マスター累積TableAdapter
            Get
                Return Me._t社員給与情報マスター累積TableAdapter
            End Get
            Set
                ' T社員給与情報マスター累積 follows T社員給与情報マスター and precedes T等級マスター in writes. It is deleted
                ' after T等級マスター and before T社員給与情報マスター.
                Me._t社員給与情報マスター累積TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T等級マスターTableAdapter() As T等級マスターTableAdapter
            Get
                Return Me._t等級マスターTableAdapter
            End Get
            Set
                ' T等級マスター changes go after T社員給与情報マスター累積 and before T覚え書き. Its deletions go after
                ' T覚え書き and before T社員給与情報マスター累積.
                Me._t等級マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T覚え書きTableAdapter() As T覚え書きTableAdapter
            Get
                Return Me._t覚え書きTableAdapter
            End Get
            Set
                ' T覚え書き is written after T等級マスター and just before T覚え書き項目. As a result, T覚え書き項目
                ' deletions run before T覚え書き's.
                Me._t覚え書きTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T覚え書き項目TableAdapter() As T覚え書き項目TableAdapter
            Get
                Return Me._t覚え書き項目TableAdapter
            End Get
            Set
                ' T覚え書き項目 writes follow T覚え書き and precede T資格免許マスター. Its deletes follow T資格免許マスター
                ' and precede T覚え書き.
                Me._t覚え書き項目TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T資格免許マスターTableAdapter() As T資格免許マスターTableAdapter
            Get
                Return Me._t資格免許マスターTableAdapter
            End Get
            Set
                ' T資格免許マスター is written after T覚え書き項目 and before T資格免許明細マスター. It is deleted after
                ' T資格免許明細マスター.
                Me._t資格免許マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T資格免許明細マスターTableAdapter() As T資格免許明細マスターTableAdapter
            Get
                Return Me._t資格免許明細マスターTableAdapter
            End Get
            Set
                ' T資格免許明細マスター sits between T資格免許マスター and T賞罰マスター in writes, and between T賞罰マスター
                ' and T資格免許マスター in deletes.
                Me._t資格免許明細マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T賞罰マスターTableAdapter() As T賞罰マスターTableAdapter
            Get
                Return Me._t賞罰マスターTableAdapter
            End Get
            Set
                ' T賞罰マスター changes follow T資格免許明細マスター's and precede T賞罰履歴マスター's. Its deletions come
                ' after T賞罰履歴マスター's.
                Me._t賞罰マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T賞罰履歴マスターTableAdapter() As T賞罰履歴マスターTableAdapter
            Get
                Return Me._t賞罰履歴マスターTableAdapter
            End Get
            Set
                ' T賞罰履歴マスター is written after T賞罰マスター and before T車両マスター, and deleted after T車両マスター
                ' and before T賞罰マスター.
                Me._t賞罰履歴マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T車両マスターTableAdapter() As T車両マスターTableAdapter
            Get
                Return Me._t車両マスターTableAdapter
            End Get
            Set
                ' T車両マスター writes come after T賞罰履歴マスター's and before T車両履歴's. Its deletions run
                ' after T車両履歴's.
                Me._t車両マスターTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T車両履歴TableAdapter() As T車両履歴TableAdapter
            Get
                Return Me._t車両履歴TableAdapter
            End Get
            Set
                ' T車両履歴 follows T車両マスター and precedes T通信文 when writing, and follows T通信文 and
                ' precedes T車両マスター when deleting.
                Me._t車両履歴TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T通信文TableAdapter() As T通信文TableAdapter
            Get
                Return Me._t通信文TableAdapter
            End Get
            Set
                ' T通信文 is written between T車両履歴 and T通勤経路, and deleted between T通勤経路 and T車両履歴.
                Me._t通信文TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T通勤経路TableAdapter() As T通勤経路TableAdapter
            Get
                Return Me._t通勤経路TableAdapter
            End Get
            Set
                ' T通勤経路 changes go after T通信文 and before the T部署マスター table. Its deletions go after
                ' T部署マスター and before T通信文.
                Me._t通勤経路TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T部署マスターTableAdapter1() As T部署マスターTableAdapter1
            Get
                Return Me._t部署マスターTableAdapter1
            End Get
            Set
                ' This adapter serves the dataset's T部署マスター table. It is written after T通勤経路 and
                ' before T社内履歴マスター, and deleted after T社内履歴マスター and before T通勤経路.
                Me._t部署マスターTableAdapter1 = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T鉄道TableAdapter() As T鉄道TableAdapter
            Get
                Return Me._t鉄道TableAdapter
            End Get
            Set
                ' T鉄道 is written next to last, after T社内履歴マスター and before T駅名. It is deleted
                ' second, right after T駅名.
                Me._t鉄道TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T駅名TableAdapter() As T駅名TableAdapter
            Get
                Return Me._t駅名TableAdapter
            End Get
            Set
                ' T駅名 is the final table in the insert and update passes and the first in the
                ' delete pass.
                Me._t駅名TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                ' Takes effect at the start of the next UpdateAll. When True, every save that has
                ' changes first makes a full copy of the dataset.
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                ' An explicitly assigned connection always wins, even when the adapters hold
                ' different ones.
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                ' The fallback search runs in field declaration order, starting with GINKOU. It
                ' returns the first adapter connection that is not Nothing.
                If ((Not (Me._gINKOUTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gINKOUTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gINKOUTableAdapter.Connection
                End If
                If ((Not (Me._sITENTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sITENTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sITENTableAdapter.Connection
                End If
                If ((Not (Me._tその他コンボTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tその他コンボTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tその他コンボTableAdapter.Connection
                End If
                If ((Not (Me._tセキュリティアクセス保護TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tセキュリティアクセス保護TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tセキュリティアクセス保護TableAdapter.Connection
                End If
                If ((Not (Me._tセキュリティ起動時TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tセキュリティ起動時TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tセキュリティ起動時TableAdapter.Connection
                End If
                If ((Not (Me._tテーブル名TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tテーブル名TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tテーブル名TableAdapter.Connection
                End If
                ' T人事考課 is seventh in this search but twentieth in the write passes. The search
                ' order only picks a connection and does not affect the order of writes.
                If ((Not (Me._t人事考課TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t人事考課TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t人事考課TableAdapter.Connection
                End If
                If ((Not (Me._t人事考課セキュリティTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t人事考課セキュリティTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t人事考課セキュリティTableAdapter.Connection
                End If
                If ((Not (Me._t人事考課セキュリティ２TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t人事考課セキュリティ２TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t人事考課セキュリティ２TableAdapter.Connection
                End If
                If ((Not (Me._t人事関連書類TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t人事関連書類TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t人事関連書類TableAdapter.Connection
                End If
                If ((Not (Me._t会社情報TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t会社情報TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t会社情報TableAdapter.Connection
                End If
                If ((Not (Me._t健康診断履歴マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t健康診断履歴マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t健康診断履歴マスターTableAdapter.Connection
                End If
                If ((Not (Me._t大学名TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t大学名TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t大学名TableAdapter.Connection
                End If
                If ((Not (Me._t家族個人情報マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t家族個人情報マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t家族個人情報マスターTableAdapter.Connection
                End If
                If ((Not (Me._t年月TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t年月TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t年月TableAdapter.Connection
                End If
                If ((Not (Me._t年次有給休暇TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t年次有給休暇TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t年次有給休暇TableAdapter.Connection
                End If
                If ((Not (Me._t役職マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t役職マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t役職マスターTableAdapter.Connection
                End If
                If ((Not (Me._t手紙文TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t手紙文TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t手紙文TableAdapter.Connection
                End If
                If ((Not (Me._t抽出TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t抽出TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t抽出TableAdapter.Connection
                End If
                If ((Not (Me._t最終学歴マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t最終学歴マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t最終学歴マスターTableAdapter.Connection
                End If
                If ((Not (Me._t期日制限TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t期日制限TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t期日制限TableAdapter.Connection
                End If
                If ((Not (Me._t残業集計マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t残業集計マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t残業集計マスターTableAdapter.Connection
                End If
                If ((Not (Me._t研修マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t研修マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t研修マスターTableAdapter.Connection
                End If
                If ((Not (Me._t研修履歴マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t研修履歴マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t研修履歴マスターTableAdapter.Connection
                End If
                If ((Not (Me._t社内履歴マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t社内履歴マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t社内履歴マスターTableAdapter.Connection
                End If
                ' T社員マスター comes after T社内履歴マスター in this search, the reverse of their order in the
                ' write passes.
                If ((Not (Me._t社員マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t社員マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t社員マスターTableAdapter.Connection
                End If
                If ((Not (Me._t社員給与マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t社員給与マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t社員給与マスターTableAdapter.Connection
                End If
                If ((Not (Me._t社員給与情報マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t社員給与情報マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t社員給与情報マスターTableAdapter.Connection
                End If
                If ((Not (Me._t社員給与情報マスター累積TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t社員給与情報マスター累積TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t社員給与情報マスター累積TableAdapter.Connection
                End If
                If ((Not (Me._t等級マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t等級マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t等級マスターTableAdapter.Connection
                End If
                If ((Not (Me._t覚え書きTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t覚え書きTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t覚え書きTableAdapter.Connection
                End If
                If ((Not (Me._t覚え書き項目TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t覚え書き項目TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t覚え書き項目TableAdapter.Connection
                End If
                If ((Not (Me._t資格免許マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t資格免許マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t資格免許マスターTableAdapter.Connection
                End If
                If ((Not (Me._t資格免許明細マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t資格免許明細マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t資格免許明細マスターTableAdapter.Connection
                End If
                If ((Not (Me._t賞罰マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t賞罰マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t賞罰マスターTableAdapter.Connection
                End If
                If ((Not (Me._t賞罰履歴マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t賞罰履歴マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t賞罰履歴マスターTableAdapter.Connection
                End If
                If ((Not (Me._t車両マスターTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t車両マスターTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t車両マスターTableAdapter.Connection
                End If
                If ((Not (Me._t車両履歴TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t車両履歴TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t車両履歴TableAdapter.Connection
                End If
                If ((Not (Me._t通信文TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t通信文TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t通信文TableAdapter.Connection
                End If
                If ((Not (Me._t通勤経路TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t通勤経路TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t通勤経路TableAdapter.Connection
                End If
                ' Only T鉄道 and T駅名 are tried after the department adapter.
                If ((Not (Me._t部署マスターTableAdapter1) Is Nothing)  _
                            AndAlso (Not (Me._t部署マスターTableAdapter1.Connection) Is Nothing)) Then
                    Return Me._t部署マスターTableAdapter1.Connection
                End If
                If ((Not (Me._t鉄道TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t鉄道TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t鉄道TableAdapter.Connection
                End If
                If ((Not (Me._t駅名TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t駅名TableAdapter.Connection) Is Nothing)) Then
                    ' T駅名 is the last candidate. Getting past it means no adapter is set or none
                    ' has a connection.
                    Return Me._t駅名TableAdapter.Connection
                End If
                ' A Nothing result makes UpdateAll stop with an ApplicationException before it
                ' opens or changes anything.
                Return Nothing
            End Get
            Set
                ' Stores the override only. Adapters receive it when UpdateAll runs, which binds
                ' each configured adapter to this connection for the duration of the save.
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            ' Builds a new list instead of editing the input, so the array from Select stays
            ' unchanged.
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' When UpdateOrder is UpdateInsertDelete, the insert pass has not run yet,
            ' allAddedRows is empty, and every row is kept.
            For Each row As Global.System.Data.DataRow In updatedRows
                ' Drops rows that the insert pass already sent, so they are not written twice.
                ' Example: updatedRows {r1, r2, r3} with allAddedRows {r2} gives {r1, r3}.
                ' List.Contains scans linearly, so the cost grows with both counts.
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
            Next
            ' Returns an empty array, never Nothing, when every row is filtered out. The callers'
            ' length test then skips the adapter.
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As __VisualBasic人事システム_SQLDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Running total of the counts that each adapter's Update returns. UpdateAll adds it
            ' into its own result.
            Dim result As Integer = 0
            ' Tables run in a fixed order, GINKOU first and T駅名 last, which is the same order the
            ' insert pass uses.
            If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                ' ModifiedCurrent selects rows edited since their last AcceptChanges. Added,
                ' Deleted and Unchanged rows are not included.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GINKOU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                ' The filter is applied to every table's array before the adapter sees it.
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                ' Select returns an empty array when nothing matches, so the length test is what
                ' prevents calling Update with no rows.
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    ' Update receives only these rows. Other pending rows of the same table, such
                    ' as inserts and deletes, wait for their own pass.
                    result = (result + Me._gINKOUTableAdapter.Update(updatedRows))
                    ' Kept so that UpdateAll can call AcceptChanges on these rows after the
                    ' commit, since the adapters were told not to accept during the update.
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' SITEN follows GINKOU here, and every later block repeats the same select, filter,
            ' update and record steps for its own table.
            If (Not (Me._sITENTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SITEN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sITENTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Tその他コンボ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tその他コンボTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tセキュリティアクセス保護TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Tセキュリティアクセス保護.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tセキュリティアクセス保護TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tセキュリティ起動時TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Tセキュリティ起動時.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tセキュリティ起動時TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tテーブル名TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Tテーブル名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tテーブル名TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' T人事考課セキュリティ comes straight after Tテーブル名 in this pass, whereas T人事考課 itself waits
            ' until after T社員マスター.
            If (Not (Me._t人事考課セキュリティTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T人事考課セキュリティ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t人事考課セキュリティTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t人事考課セキュリティ２TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T人事考課セキュリティ２.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t人事考課セキュリティ２TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t人事関連書類TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T人事関連書類.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t人事関連書類TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T会社情報.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t会社情報TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t大学名TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T大学名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t大学名TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t年月TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T年月.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t年月TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t役職マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T役職マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t役職マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t手紙文TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T手紙文.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t手紙文TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T抽出.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t抽出TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t最終学歴マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T最終学歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t最終学歴マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t期日制限TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T期日制限.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t期日制限TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t研修マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T研修マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t研修マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' T社員マスター is written after the 18 tables above it and before the 24 that follow,
            ' starting with T人事考課.
            If (Not (Me._t社員マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T社員マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t社員マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' T人事考課 is handled right after T社員マスター in this pass, matching its place in the insert
            ' pass.
            If (Not (Me._t人事考課TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T人事考課.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t人事考課TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t健康診断履歴マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T健康診断履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t健康診断履歴マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t家族個人情報マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T家族個人情報マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t家族個人情報マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t年次有給休暇TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T年次有給休暇.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t年次有給休暇TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t残業集計マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T残業集計マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t残業集計マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t研修履歴マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T研修履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t研修履歴マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t社員給与マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T社員給与マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t社員給与マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t社員給与情報マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T社員給与情報マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t社員給与情報マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' T社員給与情報マスター累積 follows T社員給与情報マスター, which follows T社員給与マスター, so the three T社員給与
            ' tables are always sent in that sequence.
            If (Not (Me._t社員給与情報マスター累積TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T社員給与情報マスター累積.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t社員給与情報マスター累積TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t等級マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T等級マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t等級マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t覚え書きTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T覚え書き.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t覚え書きTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t覚え書き項目TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T覚え書き項目.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t覚え書き項目TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t資格免許マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T資格免許マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t資格免許マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t資格免許明細マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T資格免許明細マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t資格免許明細マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t賞罰マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T賞罰マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t賞罰マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t賞罰履歴マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T賞罰履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t賞罰履歴マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t車両マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T車両マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t車両マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t車両履歴TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T車両履歴.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t車両履歴TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t通信文TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T通信文.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t通信文TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t通勤経路TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T通勤経路.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t通勤経路TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' Reads the dataset's T部署マスター table but sends it through T部署マスターTableAdapter1. The
            ' property name and the table name differ only by that suffix.
            If (Not (Me._t部署マスターTableAdapter1) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T部署マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t部署マスターTableAdapter1.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' T社内履歴マスター is updated after T部署マスター here, though it is declared much earlier among
            ' the fields.
            If (Not (Me._t社内履歴マスターTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T社内履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t社内履歴マスターTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._t鉄道TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T鉄道.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t鉄道TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' T駅名 closes the pass. Every earlier adapter's rows have already been sent inside the
            ' same transaction when this block runs.
            If (Not (Me._t駅名TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T駅名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t駅名TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' Returns only this pass's count. UpdateAll adds it to the counts from the insert and
            ' delete passes.
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As __VisualBasic人事システム_SQLDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Total of the rows reported by each adapter's Update during the insert pass.
            Dim result As Integer = 0
            ' No filter is applied here. The insert pass records its rows instead of excluding
            ' any.
            If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                ' Added selects rows created since the last AcceptChanges. UpdateAll has turned
                ' AcceptChangesDuringUpdate off on the data adapters, so these rows are not
                ' accepted as they are sent.
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GINKOU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    ' GINKOU's new rows are sent before any other table's, since this pass follows
                    ' the same fixed table order.
                    result = (result + Me._gINKOUTableAdapter.Update(addedRows))
                    ' allAddedRows serves three later steps: GetRealUpdatedRows skips these rows,
                    ' the commit accepts them, and the failure path returns them to Added.
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sITENTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SITEN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sITENTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Tその他コンボ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tその他コンボTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tセキュリティアクセス保護TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Tセキュリティアクセス保護.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tセキュリティアクセス保護TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tセキュリティ起動時TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Tセキュリティ起動時.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tセキュリティ起動時TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tテーブル名TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Tテーブル名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tテーブル名TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t人事考課セキュリティTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T人事考課セキュリティ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t人事考課セキュリティTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t人事考課セキュリティ２TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T人事考課セキュリティ２.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t人事考課セキュリティ２TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t人事関連書類TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T人事関連書類.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t人事関連書類TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T会社情報.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t会社情報TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t大学名TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T大学名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t大学名TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t年月TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T年月.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t年月TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t役職マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T役職マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t役職マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t手紙文TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T手紙文.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t手紙文TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T抽出.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t抽出TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t最終学歴マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T最終学歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t最終学歴マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t期日制限TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T期日制限.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t期日制限TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t研修マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T研修マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t研修マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' New T社員マスター rows are inserted after T研修マスター's and before those of T人事考課 and every
            ' later table in the list.
            If (Not (Me._t社員マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T社員マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t社員マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t人事考課TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T人事考課.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t人事考課TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t健康診断履歴マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T健康診断履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t健康診断履歴マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t家族個人情報マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T家族個人情報マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t家族個人情報マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t年次有給休暇TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T年次有給休暇.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t年次有給休暇TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t残業集計マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T残業集計マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t残業集計マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t研修履歴マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T研修履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t研修履歴マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t社員給与マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T社員給与マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t社員給与マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t社員給与情報マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T社員給与情報マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t社員給与情報マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t社員給与情報マスター累積TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T社員給与情報マスター累積.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t社員給与情報マスター累積TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t等級マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T等級マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t等級マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t覚え書きTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T覚え書き.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t覚え書きTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t覚え書き項目TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T覚え書き項目.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t覚え書き項目TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t資格免許マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T資格免許マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t資格免許マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t資格免許明細マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T資格免許明細マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t資格免許明細マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t賞罰マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T賞罰マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t賞罰マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t賞罰履歴マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T賞罰履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t賞罰履歴マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t車両マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T車両マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t車両マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t車両履歴TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T車両履歴.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t車両履歴TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t通信文TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T通信文.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t通信文TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t通勤経路TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T通勤経路.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t通勤経路TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' Inserts into the dataset's T部署マスター table go through T部署マスターTableAdapter1, third from
            ' the end of the pass.
            If (Not (Me._t部署マスターTableAdapter1) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T部署マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t部署マスターTableAdapter1.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t社内履歴マスターTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T社内履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t社内履歴マスターTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._t鉄道TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T鉄道.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t鉄道TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' T駅名 rows are inserted last, and the delete pass starts with this table.
            If (Not (Me._t駅名TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T駅名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t駅名TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' In the default InsertUpdateDelete order this count is the first part of UpdateAll's
            ' total. In UpdateInsertDelete order it is added after the update pass.
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As __VisualBasic人事システム_SQLDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Count of deleted rows the adapters report. This pass visits the tables in exactly
            ' the reverse of the insert and update order.
            Dim result As Integer = 0
            ' T駅名 is first here because it was last to receive inserts, so rows in later tables
            ' are removed before rows in earlier ones.
            If (Not (Me._t駅名TableAdapter) Is Nothing) Then
                ' Deleted selects rows marked for deletion that stay in the table until
                ' AcceptChanges removes them.
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T駅名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t駅名TableAdapter.Update(deletedRows))
                    ' Added to allChangedRows so that the commit's AcceptChanges removes them from
                    ' the table. Until then they stay in Deleted state.
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t鉄道TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T鉄道.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t鉄道TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t社内履歴マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T社内履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t社内履歴マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t部署マスターTableAdapter1) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T部署マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t部署マスターTableAdapter1.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t通勤経路TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T通勤経路.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t通勤経路TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t通信文TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T通信文.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t通信文TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t車両履歴TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T車両履歴.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t車両履歴TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t車両マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T車両マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t車両マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t賞罰履歴マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T賞罰履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t賞罰履歴マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t賞罰マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T賞罰マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t賞罰マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t資格免許明細マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T資格免許明細マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t資格免許明細マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t資格免許マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T資格免許マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t資格免許マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t覚え書き項目TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T覚え書き項目.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t覚え書き項目TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t覚え書きTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T覚え書き.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t覚え書きTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t等級マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T等級マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t等級マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' The three T社員給与 tables are deleted in the reverse of their insert sequence: 累積
            ' first, then T社員給与情報マスター, then T社員給与マスター.
            If (Not (Me._t社員給与情報マスター累積TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T社員給与情報マスター累積.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t社員給与情報マスター累積TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t社員給与情報マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T社員給与情報マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t社員給与情報マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t社員給与マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T社員給与マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t社員給与マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t研修履歴マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T研修履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t研修履歴マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t残業集計マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T残業集計マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t残業集計マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t年次有給休暇TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T年次有給休暇.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t年次有給休暇TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t家族個人情報マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T家族個人情報マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t家族個人情報マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t健康診断履歴マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T健康診断履歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t健康診断履歴マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t人事考課TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T人事考課.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t人事考課TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' T社員マスター deletions run after those of 24 tables, ending with T人事考課, and before
            ' T研修マスター's and the rest.
            If (Not (Me._t社員マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T社員マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t社員マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t研修マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T研修マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t研修マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t期日制限TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T期日制限.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t期日制限TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t最終学歴マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T最終学歴マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t最終学歴マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T抽出.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t抽出TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t手紙文TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T手紙文.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t手紙文TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t役職マスターTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T役職マスター.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t役職マスターTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t年月TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T年月.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t年月TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t大学名TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T大学名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t大学名TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T会社情報.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t会社情報TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t人事関連書類TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T人事関連書類.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t人事関連書類TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t人事考課セキュリティ２TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T人事考課セキュリティ２.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t人事考課セキュリティ２TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._t人事考課セキュリティTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T人事考課セキュリティ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t人事考課セキュリティTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tテーブル名TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Tテーブル名.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tテーブル名TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tセキュリティ起動時TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Tセキュリティ起動時.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tセキュリティ起動時TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tセキュリティアクセス保護TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Tセキュリティアクセス保護.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tセキュリティアクセス保護TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Tその他コンボ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tその他コンボTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sITENTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SITEN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sITENTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' GINKOU deletions are sent last, after every other table's deletions.
            If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GINKOU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._gINKOUTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' Deletes always run last in UpdateAll, so this count is the final part of its total.
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As __VisualBasic人事システム_SQLDataSet) As Integer
            ' A missing dataset fails before any connection is touched.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With no pending changes the method returns 0 and never opens a connection or starts
            ' a transaction.
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            ' Uses the explicit connection or the first configured adapter's, as the Connection
            ' property resolves it. Every adapter is then bound to this one object below.
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                ' Raised when no adapter is set or none has a connection. Nothing has been opened
                ' at this point.
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            ' Records whether this call opened the connection. Finally closes it only in that case
            ' and leaves a caller's open connection open.
            Dim workConnOpened As Boolean = false
            ' State is tested as a bit flag. A Broken connection is closed first, so the next
            ' check sees Closed and reopens it.
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            ' An already open connection is reused as it is. Only a Closed one is opened here.
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            ' One transaction covers all three passes, so every table's writes commit or roll back
            ' together. The isolation level is the provider default.
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            ' Collects modified and deleted rows once they are sent. AcceptChanges is applied to
            ' them only after the commit.
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' Collects inserted rows. It feeds the update-pass filter, the post-commit
            ' AcceptChanges and the failure path.
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' Lists only the data adapters whose AcceptChangesDuringUpdate this call switched from
            ' True to False, so that Finally restores exactly those.
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            ' Maps each configured table adapter object to the connection it had before this call.
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            ' Merge copies the tables with their rows' current states. After a failure, merging
            ' the copy back restores all pending changes.
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                    ' The original connection is saved before it is replaced. Finally reads this
                    ' entry to restore it.
                    revertConnections.Add(Me._gINKOUTableAdapter, Me._gINKOUTableAdapter.Connection)
                    ' The cast requires the resolved connection to be a SqlConnection. Any other
                    ' IDbConnection throws here, inside the Try, which leads to rollback and
                    ' rethrow.
                    Me._gINKOUTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    ' Each adapter gets the same transaction object, so its writes belong to the
                    ' single transaction begun above.
                    Me._gINKOUTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    ' With AcceptChangesDuringUpdate on, a row would be accepted as soon as its
                    ' command ran and could not be resent after a rollback. Turning it off keeps
                    ' rows pending until the commit.
                    If Me._gINKOUTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gINKOUTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        ' Only adapters whose flag was True are recorded, so an adapter that was
                        ' already False stays False after Finally.
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gINKOUTableAdapter.Adapter)
                    End If
                End If
                ' SITEN is prepared the same way. Preparation follows field declaration order,
                ' which does not affect the order of writes.
                If (Not (Me._sITENTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sITENTableAdapter, Me._sITENTableAdapter.Connection)
                    Me._sITENTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sITENTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sITENTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sITENTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sITENTableAdapter.Adapter)
                    End If
                End If
                ' Every adapter that is not Nothing gets an entry in revertConnections, even when
                ' its table has no changes, so Finally can restore all of them the same way.
                If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tその他コンボTableAdapter, Me._tその他コンボTableAdapter.Connection)
                    Me._tその他コンボTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tその他コンボTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tその他コンボTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tその他コンボTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tその他コンボTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tセキュリティアクセス保護TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tセキュリティアクセス保護TableAdapter, Me._tセキュリティアクセス保護TableAdapter.Connection)
                    Me._tセキュリティアクセス保護TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tセキュリティアクセス保護TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tセキュリティアクセス保護TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tセキュリティアクセス保護TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tセキュリティアクセス保護TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tセキュリティ起動時TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tセキュリティ起動時TableAdapter, Me._tセキュリティ起動時TableAdapter.Connection)
                    Me._tセキュリティ起動時TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tセキュリティ起動時TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tセキュリティ起動時TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tセキュリティ起動時TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tセキュリティ起動時TableAdapter.Adapter)
                    End If
                End If
                ' Connection is replaced before Transaction because the transaction belongs to
                ' workConnection. A command holding a transaction from a different connection
                ' fails when it executes.
                If (Not (Me._tテーブル名TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tテーブル名TableAdapter, Me._tテーブル名TableAdapter.Connection)
                    Me._tテーブル名TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tテーブル名TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tテーブル名TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tテーブル名TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tテーブル名TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t人事考課TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t人事考課TableAdapter, Me._t人事考課TableAdapter.Connection)
                    Me._t人事考課TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事考課TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t人事考課TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t人事考課TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t人事考課TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t人事考課セキュリティTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t人事考課セキュリティTableAdapter, Me._t人事考課セキュリティTableAdapter.Connection)
                    Me._t人事考課セキュリティTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事考課セキュリティTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t人事考課セキュリティTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t人事考課セキュリティTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t人事考課セキュリティTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t人事考課セキュリティ２TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t人事考課セキュリティ２TableAdapter, Me._t人事考課セキュリティ２TableAdapter.Connection)
                    Me._t人事考課セキュリティ２TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事考課セキュリティ２TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t人事考課セキュリティ２TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t人事考課セキュリティ２TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t人事考課セキュリティ２TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t人事関連書類TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t人事関連書類TableAdapter, Me._t人事関連書類TableAdapter.Connection)
                    Me._t人事関連書類TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事関連書類TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t人事関連書類TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t人事関連書類TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t人事関連書類TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t会社情報TableAdapter, Me._t会社情報TableAdapter.Connection)
                    Me._t会社情報TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t会社情報TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t会社情報TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t会社情報TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t会社情報TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t健康診断履歴マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t健康診断履歴マスターTableAdapter, Me._t健康診断履歴マスターTableAdapter.Connection)
                    Me._t健康診断履歴マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t健康診断履歴マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t健康診断履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t健康診断履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t健康診断履歴マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t大学名TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t大学名TableAdapter, Me._t大学名TableAdapter.Connection)
                    Me._t大学名TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t大学名TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t大学名TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t大学名TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t大学名TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t家族個人情報マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t家族個人情報マスターTableAdapter, Me._t家族個人情報マスターTableAdapter.Connection)
                    Me._t家族個人情報マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t家族個人情報マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t家族個人情報マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t家族個人情報マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t家族個人情報マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t年月TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t年月TableAdapter, Me._t年月TableAdapter.Connection)
                    Me._t年月TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t年月TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t年月TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t年月TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t年月TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t年次有給休暇TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t年次有給休暇TableAdapter, Me._t年次有給休暇TableAdapter.Connection)
                    Me._t年次有給休暇TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t年次有給休暇TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t年次有給休暇TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t年次有給休暇TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t年次有給休暇TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t役職マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t役職マスターTableAdapter, Me._t役職マスターTableAdapter.Connection)
                    Me._t役職マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t役職マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t役職マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t役職マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t役職マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t手紙文TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t手紙文TableAdapter, Me._t手紙文TableAdapter.Connection)
                    Me._t手紙文TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t手紙文TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t手紙文TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t手紙文TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t手紙文TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t抽出TableAdapter, Me._t抽出TableAdapter.Connection)
                    Me._t抽出TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t抽出TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t抽出TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t抽出TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t抽出TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t最終学歴マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t最終学歴マスターTableAdapter, Me._t最終学歴マスターTableAdapter.Connection)
                    Me._t最終学歴マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t最終学歴マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t最終学歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t最終学歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t最終学歴マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t期日制限TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t期日制限TableAdapter, Me._t期日制限TableAdapter.Connection)
                    Me._t期日制限TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t期日制限TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t期日制限TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t期日制限TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t期日制限TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t残業集計マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t残業集計マスターTableAdapter, Me._t残業集計マスターTableAdapter.Connection)
                    Me._t残業集計マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t残業集計マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t残業集計マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t残業集計マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t残業集計マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t研修マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t研修マスターTableAdapter, Me._t研修マスターTableAdapter.Connection)
                    Me._t研修マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t研修マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t研修マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t研修マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t研修マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t研修履歴マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t研修履歴マスターTableAdapter, Me._t研修履歴マスターTableAdapter.Connection)
                    Me._t研修履歴マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t研修履歴マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t研修履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t研修履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t研修履歴マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t社内履歴マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t社内履歴マスターTableAdapter, Me._t社内履歴マスターTableAdapter.Connection)
                    Me._t社内履歴マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t社内履歴マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t社内履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t社内履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t社内履歴マスターTableAdapter.Adapter)
                    End If
                End If
                ' All adapters are rebound before any write, so a failure during preparation
                ' leaves the database untouched.
                If (Not (Me._t社員マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t社員マスターTableAdapter, Me._t社員マスターTableAdapter.Connection)
                    Me._t社員マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t社員マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t社員マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t社員マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t社員給与マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t社員給与マスターTableAdapter, Me._t社員給与マスターTableAdapter.Connection)
                    Me._t社員給与マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員給与マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t社員給与マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t社員給与マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t社員給与マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t社員給与情報マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t社員給与情報マスターTableAdapter, Me._t社員給与情報マスターTableAdapter.Connection)
                    Me._t社員給与情報マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員給与情報マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t社員給与情報マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t社員給与情報マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t社員給与情報マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t社員給与情報マスター累積TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t社員給与情報マスター累積TableAdapter, Me._t社員給与情報マスター累積TableAdapter.Connection)
                    Me._t社員給与情報マスター累積TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員給与情報マスター累積TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t社員給与情報マスター累積TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t社員給与情報マスター累積TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t社員給与情報マスター累積TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t等級マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t等級マスターTableAdapter, Me._t等級マスターTableAdapter.Connection)
                    Me._t等級マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t等級マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t等級マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t等級マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t等級マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t覚え書きTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t覚え書きTableAdapter, Me._t覚え書きTableAdapter.Connection)
                    Me._t覚え書きTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t覚え書きTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t覚え書きTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t覚え書きTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t覚え書きTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t覚え書き項目TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t覚え書き項目TableAdapter, Me._t覚え書き項目TableAdapter.Connection)
                    Me._t覚え書き項目TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t覚え書き項目TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t覚え書き項目TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t覚え書き項目TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t覚え書き項目TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t資格免許マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t資格免許マスターTableAdapter, Me._t資格免許マスターTableAdapter.Connection)
                    Me._t資格免許マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t資格免許マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t資格免許マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t資格免許マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t資格免許マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t資格免許明細マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t資格免許明細マスターTableAdapter, Me._t資格免許明細マスターTableAdapter.Connection)
                    Me._t資格免許明細マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t資格免許明細マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t資格免許明細マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t資格免許明細マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t資格免許明細マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t賞罰マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t賞罰マスターTableAdapter, Me._t賞罰マスターTableAdapter.Connection)
                    Me._t賞罰マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t賞罰マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t賞罰マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t賞罰マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t賞罰マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t賞罰履歴マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t賞罰履歴マスターTableAdapter, Me._t賞罰履歴マスターTableAdapter.Connection)
                    Me._t賞罰履歴マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t賞罰履歴マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t賞罰履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t賞罰履歴マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t賞罰履歴マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t車両マスターTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t車両マスターTableAdapter, Me._t車両マスターTableAdapter.Connection)
                    Me._t車両マスターTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t車両マスターTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t車両マスターTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t車両マスターTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t車両マスターTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t車両履歴TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t車両履歴TableAdapter, Me._t車両履歴TableAdapter.Connection)
                    Me._t車両履歴TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t車両履歴TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t車両履歴TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t車両履歴TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t車両履歴TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t通信文TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t通信文TableAdapter, Me._t通信文TableAdapter.Connection)
                    Me._t通信文TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t通信文TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t通信文TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t通信文TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t通信文TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._t通勤経路TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t通勤経路TableAdapter, Me._t通勤経路TableAdapter.Connection)
                    Me._t通勤経路TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t通勤経路TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t通勤経路TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t通勤経路TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t通勤経路TableAdapter.Adapter)
                    End If
                End If
                ' The saved value may be Nothing when the adapter had no connection, and Finally
                ' then assigns Nothing back.
                If (Not (Me._t部署マスターTableAdapter1) Is Nothing) Then
                    revertConnections.Add(Me._t部署マスターTableAdapter1, Me._t部署マスターTableAdapter1.Connection)
                    Me._t部署マスターTableAdapter1.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t部署マスターTableAdapter1.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t部署マスターTableAdapter1.Adapter.AcceptChangesDuringUpdate Then
                        Me._t部署マスターTableAdapter1.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t部署マスターTableAdapter1.Adapter)
                    End If
                End If
                If (Not (Me._t鉄道TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t鉄道TableAdapter, Me._t鉄道TableAdapter.Connection)
                    Me._t鉄道TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t鉄道TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t鉄道TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t鉄道TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t鉄道TableAdapter.Adapter)
                    End If
                End If
                ' T駅名 is the last adapter prepared. After this block every configured adapter
                ' shares workConnection and workTransaction.
                If (Not (Me._t駅名TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t駅名TableAdapter, Me._t駅名TableAdapter.Connection)
                    Me._t駅名TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t駅名TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t駅名TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t駅名TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t駅名TableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    ' UpdateInsertDelete: edits go out before inserts, so GetRealUpdatedRows sees
                    ' an empty allAddedRows and filters nothing.
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    ' In this order the inserts follow the updates.
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    ' Default path, since UpdateOrder starts at 0. Inserts go first, so the rows
                    ' they record can be excluded from the update pass.
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    ' The updates then run, filtered against the rows just inserted.
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                ' Deletes run after both other passes, whatever UpdateOrder says, and walk the
                ' tables in reverse order.
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                ' AcceptChanges waits until after Commit, so a failed commit, caught below, leaves
                ' every row still pending. Accepting turns Added rows into Unchanged.
                For Each row As Global.System.Data.DataRow In allAddedRows
                    row.AcceptChanges
                Next
                For Each row As Global.System.Data.DataRow In allChangedRows
                    ' For modified rows this makes the current values the originals. For deleted
                    ' rows it removes them from their tables.
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                ' Undoes every write of all three passes on the database side.
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    ' Clear empties the dataset, and Merge then puts back the copy taken before
                    ' the first write.
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    ' Without a backup, only inserted rows are repaired. Rows in allChangedRows
                    ' are left in whatever state they have.
                    For Each row As Global.System.Data.DataRow In allAddedRows
                        ' SetAdded works only on an unchanged row, so AcceptChanges first brings
                        ' the row to Unchanged.
                        row.AcceptChanges
                        ' Marks the row Added again, so the next UpdateAll sends the rolled-back
                        ' insert once more.
                        row.SetAdded
                    Next
                End If
                ' Rethrows the original exception, keeping its stack trace, after the dataset has
                ' been repaired.
                Throw
            Finally
                ' Closes only a connection this call opened. A connection the caller already had
                ' open stays open.
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                    ' Puts back the connection saved in revertConnections. This runs on both
                    ' success and failure.
                    Me._gINKOUTableAdapter.Connection = CType(revertConnections(Me._gINKOUTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    ' Clearing the transaction means later standalone use of the adapter does not
                    ' reference the finished transaction.
                    Me._gINKOUTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sITENTableAdapter) Is Nothing) Then
                    ' SITEN's restore mirrors the block above, and every configured adapter is
                    ' restored in declaration order.
                    Me._sITENTableAdapter.Connection = CType(revertConnections(Me._sITENTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sITENTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                    Me._tその他コンボTableAdapter.Connection = CType(revertConnections(Me._tその他コンボTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tその他コンボTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tセキュリティアクセス保護TableAdapter) Is Nothing) Then
                    Me._tセキュリティアクセス保護TableAdapter.Connection = CType(revertConnections(Me._tセキュリティアクセス保護TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tセキュリティアクセス保護TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tセキュリティ起動時TableAdapter) Is Nothing) Then
                    Me._tセキュリティ起動時TableAdapter.Connection = CType(revertConnections(Me._tセキュリティ起動時TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tセキュリティ起動時TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tテーブル名TableAdapter) Is Nothing) Then
                    Me._tテーブル名TableAdapter.Connection = CType(revertConnections(Me._tテーブル名TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tテーブル名TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t人事考課TableAdapter) Is Nothing) Then
                    Me._t人事考課TableAdapter.Connection = CType(revertConnections(Me._t人事考課TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事考課TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t人事考課セキュリティTableAdapter) Is Nothing) Then
                    Me._t人事考課セキュリティTableAdapter.Connection = CType(revertConnections(Me._t人事考課セキュリティTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事考課セキュリティTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t人事考課セキュリティ２TableAdapter) Is Nothing) Then
                    Me._t人事考課セキュリティ２TableAdapter.Connection = CType(revertConnections(Me._t人事考課セキュリティ２TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事考課セキュリティ２TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t人事関連書類TableAdapter) Is Nothing) Then
                    Me._t人事関連書類TableAdapter.Connection = CType(revertConnections(Me._t人事関連書類TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t人事関連書類TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                    Me._t会社情報TableAdapter.Connection = CType(revertConnections(Me._t会社情報TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t会社情報TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t健康診断履歴マスターTableAdapter) Is Nothing) Then
                    Me._t健康診断履歴マスターTableAdapter.Connection = CType(revertConnections(Me._t健康診断履歴マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t健康診断履歴マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t大学名TableAdapter) Is Nothing) Then
                    Me._t大学名TableAdapter.Connection = CType(revertConnections(Me._t大学名TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t大学名TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t家族個人情報マスターTableAdapter) Is Nothing) Then
                    Me._t家族個人情報マスターTableAdapter.Connection = CType(revertConnections(Me._t家族個人情報マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t家族個人情報マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t年月TableAdapter) Is Nothing) Then
                    Me._t年月TableAdapter.Connection = CType(revertConnections(Me._t年月TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t年月TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t年次有給休暇TableAdapter) Is Nothing) Then
                    Me._t年次有給休暇TableAdapter.Connection = CType(revertConnections(Me._t年次有給休暇TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t年次有給休暇TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t役職マスターTableAdapter) Is Nothing) Then
                    Me._t役職マスターTableAdapter.Connection = CType(revertConnections(Me._t役職マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t役職マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t手紙文TableAdapter) Is Nothing) Then
                    Me._t手紙文TableAdapter.Connection = CType(revertConnections(Me._t手紙文TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t手紙文TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                    Me._t抽出TableAdapter.Connection = CType(revertConnections(Me._t抽出TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t抽出TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t最終学歴マスターTableAdapter) Is Nothing) Then
                    Me._t最終学歴マスターTableAdapter.Connection = CType(revertConnections(Me._t最終学歴マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t最終学歴マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t期日制限TableAdapter) Is Nothing) Then
                    Me._t期日制限TableAdapter.Connection = CType(revertConnections(Me._t期日制限TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t期日制限TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t残業集計マスターTableAdapter) Is Nothing) Then
                    Me._t残業集計マスターTableAdapter.Connection = CType(revertConnections(Me._t残業集計マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t残業集計マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t研修マスターTableAdapter) Is Nothing) Then
                    Me._t研修マスターTableAdapter.Connection = CType(revertConnections(Me._t研修マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t研修マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t研修履歴マスターTableAdapter) Is Nothing) Then
                    Me._t研修履歴マスターTableAdapter.Connection = CType(revertConnections(Me._t研修履歴マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t研修履歴マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t社内履歴マスターTableAdapter) Is Nothing) Then
                    Me._t社内履歴マスターTableAdapter.Connection = CType(revertConnections(Me._t社内履歴マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t社内履歴マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t社員マスターTableAdapter) Is Nothing) Then
                    ' T社員マスター gets back its own connection, which may differ from the shared one
                    ' used during the save.
                    Me._t社員マスターTableAdapter.Connection = CType(revertConnections(Me._t社員マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t社員給与マスターTableAdapter) Is Nothing) Then
                    Me._t社員給与マスターTableAdapter.Connection = CType(revertConnections(Me._t社員給与マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員給与マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t社員給与情報マスターTableAdapter) Is Nothing) Then
                    Me._t社員給与情報マスターTableAdapter.Connection = CType(revertConnections(Me._t社員給与情報マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員給与情報マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t社員給与情報マスター累積TableAdapter) Is Nothing) Then
                    Me._t社員給与情報マスター累積TableAdapter.Connection = CType(revertConnections(Me._t社員給与情報マスター累積TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t社員給与情報マスター累積TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t等級マスターTableAdapter) Is Nothing) Then
                    Me._t等級マスターTableAdapter.Connection = CType(revertConnections(Me._t等級マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t等級マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t覚え書きTableAdapter) Is Nothing) Then
                    Me._t覚え書きTableAdapter.Connection = CType(revertConnections(Me._t覚え書きTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t覚え書きTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t覚え書き項目TableAdapter) Is Nothing) Then
                    Me._t覚え書き項目TableAdapter.Connection = CType(revertConnections(Me._t覚え書き項目TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t覚え書き項目TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t資格免許マスターTableAdapter) Is Nothing) Then
                    Me._t資格免許マスターTableAdapter.Connection = CType(revertConnections(Me._t資格免許マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t資格免許マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t資格免許明細マスターTableAdapter) Is Nothing) Then
                    Me._t資格免許明細マスターTableAdapter.Connection = CType(revertConnections(Me._t資格免許明細マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t資格免許明細マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t賞罰マスターTableAdapter) Is Nothing) Then
                    Me._t賞罰マスターTableAdapter.Connection = CType(revertConnections(Me._t賞罰マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t賞罰マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t賞罰履歴マスターTableAdapter) Is Nothing) Then
                    Me._t賞罰履歴マスターTableAdapter.Connection = CType(revertConnections(Me._t賞罰履歴マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t賞罰履歴マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t車両マスターTableAdapter) Is Nothing) Then
                    Me._t車両マスターTableAdapter.Connection = CType(revertConnections(Me._t車両マスターTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t車両マスターTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t車両履歴TableAdapter) Is Nothing) Then
                    Me._t車両履歴TableAdapter.Connection = CType(revertConnections(Me._t車両履歴TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t車両履歴TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t通信文TableAdapter) Is Nothing) Then
                    Me._t通信文TableAdapter.Connection = CType(revertConnections(Me._t通信文TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t通信文TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t通勤経路TableAdapter) Is Nothing) Then
                    Me._t通勤経路TableAdapter.Connection = CType(revertConnections(Me._t通勤経路TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t通勤経路TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t部署マスターTableAdapter1) Is Nothing) Then
                    Me._t部署マスターTableAdapter1.Connection = CType(revertConnections(Me._t部署マスターTableAdapter1),Global.System.Data.SqlClient.SqlConnection)
                    Me._t部署マスターTableAdapter1.Transaction = Nothing
                End If
                If (Not (Me._t鉄道TableAdapter) Is Nothing) Then
                    Me._t鉄道TableAdapter.Connection = CType(revertConnections(Me._t鉄道TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t鉄道TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._t駅名TableAdapter) Is Nothing) Then
                    ' T駅名 is the last adapter restored before the data adapter flags are reset.
                    Me._t駅名TableAdapter.Connection = CType(revertConnections(Me._t駅名TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t駅名TableAdapter.Transaction = Nothing
                End If
                ' Switches AcceptChangesDuringUpdate back on only for the adapters listed during
                ' preparation.
                For Each adapter As Global.System.Data.Common.DataAdapter In adaptersWithAcceptChangesDuringUpdate
                    adapter.AcceptChangesDuringUpdate = true
                Next
            End Try
            ' Sum of the three passes' counts. It is reached only when the commit succeeded, since
            ' the failure path rethrows.
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' Value 0, the default: inserts, then updates, then deletes.
            ''' </summary>
            InsertUpdateDelete = 0
            
            ''' <summary>
            ''' Updates run before inserts, and deletes still run last.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
