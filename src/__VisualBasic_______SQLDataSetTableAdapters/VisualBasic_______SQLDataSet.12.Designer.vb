Option Strict Off
Option Explicit On

Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        '''<summary>
        '''UPDATE 文を使用してデータ ソース内の行を更新します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal 氏名 As String, ByVal フリガナ As String, ByVal 性別 As String, ByVal 生年月日 As Global.System.Nullable(Of Date), ByVal 入社年月日 As Global.System.Nullable(Of Date), ByVal 退職年月日 As Global.System.Nullable(Of Date), ByVal 自宅郵便番号 As String, ByVal 自宅住所１ As String, ByVal 自宅住所２ As String, ByVal 電話番号 As String, ByVal 緊急連絡先 As String, ByVal 続柄 As String, ByVal 連絡先氏名 As String, ByVal ファックス As String, ByVal 携帯電話 As String, ByVal Ｅメール As String, ByVal 赴任先郵便番号 As String, ByVal 赴任先住所１ As String, ByVal 赴任先住所２ As String, ByVal 赴任先電話番号 As String, ByVal 写真 As String, ByVal 最終学歴 As String, ByVal 学校名 As String, ByVal 履修専攻 As String, ByVal 卒業年月日 As Global.System.Nullable(Of Date), ByVal 卒業中退 As String, ByVal 履歴書画像１ As String, ByVal 履歴書画像２ As String, ByVal 履歴書画像３ As String, ByVal 履歴書画像４ As String, ByVal 健康保険証番号 As String, ByVal 厚生年金番号 As String, ByVal 雇用保険番号 As String, ByVal 共済年金番号１ As String, ByVal 共済年金番号２ As String, ByVal 共済年金番号３ As String, ByVal 共済年金番号４ As String, ByVal 共済年金番号５ As String, ByVal 共済年金番号６ As String, ByVal 備考 As String, ByVal 所属部署電話番号 As String, ByVal 繰越日数 As Global.System.Nullable(Of Decimal), ByVal 新規取得日数 As Global.System.Nullable(Of Decimal), ByVal メールチェック As Global.System.Nullable(Of Boolean), ByVal txtImageNote As String, ByVal txtImageNote2 As String, ByVal txtImageNote3 As String, ByVal txtImageNote4 As String, ByVal txtImageNote5 As String, ByVal 本籍 As String, ByVal 年初居住地 As String, ByVal 職歴 As String, ByVal 入力日 As Global.System.Nullable(Of Date), ByVal Original_社員番号 As String, ByVal Original_氏名 As String, ByVal Original_フリガナ As String, ByVal Original_性別 As String, ByVal Original_生年月日 As Global.System.Nullable(Of Date), ByVal Original_入社年月日 As Global.System.Nullable(Of Date), ByVal Original_退職年月日 As Global.System.Nullable(Of Date), ByVal Original_自宅郵便番号 As String, ByVal Original_自宅住所１ As String, ByVal Original_自宅住所２ As String, ByVal Original_電話番号 As String, ByVal Original_緊急連絡先 As String, ByVal Original_続柄 As String, ByVal Original_連絡先氏名 As String, ByVal Original_ファックス As String, ByVal Original_携帯電話 As String, ByVal Original_Ｅメール As String, ByVal Original_赴任先郵便番号 As String, ByVal Original_赴任先住所１ As String, ByVal Original_赴任先住所２ As String, ByVal Original_赴任先電話番号 As String, ByVal Original_写真 As String, ByVal Original_最終学歴 As String, ByVal Original_学校名 As String, ByVal Original_履修専攻 As String, ByVal Original_卒業年月日 As Global.System.Nullable(Of Date), ByVal Original_卒業中退 As String, ByVal Original_履歴書画像１ As String, ByVal Original_履歴書画像２ As String, ByVal Original_履歴書画像３ As String, ByVal Original_履歴書画像４ As String, ByVal Original_健康保険証番号 As String, ByVal Original_厚生年金番号 As String, ByVal Original_雇用保険番号 As String, ByVal Original_共済年金番号１ As String, ByVal Original_共済年金番号２ As String, ByVal Original_共済年金番号３ As String, ByVal Original_共済年金番号４ As String, ByVal Original_共済年金番号５ As String, ByVal Original_共済年金番号６ As String, ByVal Original_所属部署電話番号 As String, ByVal Original_繰越日数 As Global.System.Nullable(Of Decimal), ByVal Original_新規取得日数 As Global.System.Nullable(Of Decimal), ByVal Original_メールチェック As Global.System.Nullable(Of Boolean), ByVal Original_txtImageNote As String, ByVal Original_txtImageNote2 As String, ByVal Original_txtImageNote3 As String, ByVal Original_txtImageNote4 As String, ByVal Original_txtImageNote5 As String, ByVal Original_本籍 As String, ByVal Original_年初居住地 As String, ByVal Original_入力日 As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_社員番号, 氏名, フリガナ, 性別, 生年月日, 入社年月日, 退職年月日, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 緊急連絡先, 続柄, 連絡先氏名, ファックス, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 写真, 最終学歴, 学校名, 履修専攻, 卒業年月日, 卒業中退, 履歴書画像１, 履歴書画像２, 履歴書画像３, 履歴書画像４, 健康保険証番号, 厚生年金番号, 雇用保険番号, 共済年金番号１, 共済年金番号２, 共済年金番号３, 共済年金番号４, 共済年金番号５, 共済年金番号６, 備考, 所属部署電話番号, 繰越日数, 新規取得日数, メールチェック, txtImageNote, txtImageNote2, txtImageNote3, txtImageNote4, txtImageNote5, 本籍, 年初居住地, 職歴, 入力日, Original_社員番号, Original_氏名, Original_フリガナ, Original_性別, Original_生年月日, Original_入社年月日, Original_退職年月日, Original_自宅郵便番号, Original_自宅住所１, Original_自宅住所２, Original_電話番号, Original_緊急連絡先, Original_続柄, Original_連絡先氏名, Original_ファックス, Original_携帯電話, Original_Ｅメール, Original_赴任先郵便番号, Original_赴任先住所１, Original_赴任先住所２, Original_赴任先電話番号, Original_写真, Original_最終学歴, Original_学校名, Original_履修専攻, Original_卒業年月日, Original_卒業中退, Original_履歴書画像１, Original_履歴書画像２, Original_履歴書画像３, Original_履歴書画像４, Original_健康保険証番号, Original_厚生年金番号, Original_雇用保険番号, Original_共済年金番号１, Original_共済年金番号２, Original_共済年金番号３, Original_共済年金番号４, Original_共済年金番号５, Original_共済年金番号６, Original_所属部署電話番号, Original_繰越日数, Original_新規取得日数, Original_メールチェック, Original_txtImageNote, Original_txtImageNote2, Original_txtImageNote3, Original_txtImageNote4, Original_txtImageNote5, Original_本籍, Original_年初居住地, Original_入力日)
        End Function
    End Class
    
    '''<summary>
    '''Q社員マスターTableAdapter を表します
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Q社員マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q社員マスター"
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("氏名", "氏名")
            tableMapping.ColumnMappings.Add("フリガナ", "フリガナ")
            tableMapping.ColumnMappings.Add("性別", "性別")
            tableMapping.ColumnMappings.Add("生年月日", "生年月日")
            tableMapping.ColumnMappings.Add("年齢", "年齢")
            tableMapping.ColumnMappings.Add("入社年月日", "入社年月日")
            tableMapping.ColumnMappings.Add("勤続１", "勤続１")
            tableMapping.ColumnMappings.Add("退職年月日", "退職年月日")
            tableMapping.ColumnMappings.Add("勤続２", "勤続２")
            tableMapping.ColumnMappings.Add("自宅郵便番号", "自宅郵便番号")
            tableMapping.ColumnMappings.Add("自宅住所１", "自宅住所１")
            tableMapping.ColumnMappings.Add("自宅住所２", "自宅住所２")
            tableMapping.ColumnMappings.Add("電話番号", "電話番号")
            tableMapping.ColumnMappings.Add("最終学歴", "最終学歴")
            tableMapping.ColumnMappings.Add("学校名", "学校名")
            tableMapping.ColumnMappings.Add("履修専攻", "履修専攻")
            tableMapping.ColumnMappings.Add("卒業年月日", "卒業年月日")
            tableMapping.ColumnMappings.Add("写真", "写真")
            tableMapping.ColumnMappings.Add("卒業中退", "卒業中退")
            tableMapping.ColumnMappings.Add("異動年月日", "異動年月日")
            tableMapping.ColumnMappings.Add("部署コード", "部署コード")
            tableMapping.ColumnMappings.Add("部署名", "部署名")
            tableMapping.ColumnMappings.Add("役職コード", "役職コード")
            tableMapping.ColumnMappings.Add("役職名", "役職名")
            tableMapping.ColumnMappings.Add("等級コード", "等級コード")
            tableMapping.ColumnMappings.Add("等級名", "等級名")
            tableMapping.ColumnMappings.Add("txtImageNote", "txtImageNote")
            tableMapping.ColumnMappings.Add("備考", "備考")
            tableMapping.ColumnMappings.Add("携帯電話", "携帯電話")
            tableMapping.ColumnMappings.Add("Ｅメール", "Ｅメール")
            tableMapping.ColumnMappings.Add("赴任先郵便番号", "赴任先郵便番号")
            tableMapping.ColumnMappings.Add("赴任先住所１", "赴任先住所１")
            tableMapping.ColumnMappings.Add("赴任先住所２", "赴任先住所２")
            tableMapping.ColumnMappings.Add("赴任先電話番号", "赴任先電話番号")
            tableMapping.ColumnMappings.Add("本籍", "本籍")
            tableMapping.ColumnMappings.Add("繰越日数", "繰越日数")
            tableMapping.ColumnMappings.Add("新規取得日数", "新規取得日数")
            tableMapping.ColumnMappings.Add("職歴", "職歴")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号," & _ 
                " 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コ" & _ 
                "ード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数"& _ 
                ", 職歴 FROM dbo.Q社員マスター"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.Q社員マスターDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.Q社員マスターDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.Q社員マスターDataTable = New __VisualBasic人事システム_SQLDataSet.Q社員マスターDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Q年次有給休暇集計TableAdapter を表します
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Q年次有給休暇集計TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q年次有給休暇集計"
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("氏名", "氏名")
            tableMapping.ColumnMappings.Add("繰越日数", "繰越日数")
            tableMapping.ColumnMappings.Add("新規取得日数", "新規取得日数")
            tableMapping.ColumnMappings.Add("有休計", "有休計")
            tableMapping.ColumnMappings.Add("有休累計", "有休累計")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 社員番号, 氏名, 繰越日数, 新規取得日数, 有休計, 有休累計 FROM dbo.Q年次有給休暇集計"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.Q年次有給休暇集計DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.Q年次有給休暇集計DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.Q年次有給休暇集計DataTable = New __VisualBasic人事システム_SQLDataSet.Q年次有給休暇集計DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
