Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員給与情報マスター累積TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal チェック As Global.System.Nullable(Of Boolean), ByVal 社員番号 As String, ByVal 年度 As Global.System.Nullable(Of Short), ByVal 月分 As String, ByVal 基本給 As String, ByVal 基本給金額 As Global.System.Nullable(Of Integer), ByVal 手当１ As String, ByVal 手当１金額 As Global.System.Nullable(Of Integer), ByVal 手当２ As String, ByVal 手当２金額 As Global.System.Nullable(Of Integer), ByVal 手当３ As String, ByVal 手当３金額 As Global.System.Nullable(Of Integer), ByVal 手当４ As String, ByVal 手当４金額 As Global.System.Nullable(Of Integer), ByVal 手当５ As String, ByVal 手当５金額 As Global.System.Nullable(Of Integer), ByVal 手当６ As String, ByVal 手当６金額 As Global.System.Nullable(Of Integer), ByVal 手当７ As String, ByVal 手当７金額 As Global.System.Nullable(Of Integer), ByVal 手当８ As String, ByVal 手当８金額 As Global.System.Nullable(Of Integer), ByVal 手当９ As String, ByVal 手当９金額 As Global.System.Nullable(Of Integer), ByVal 手当１０ As String, ByVal 手当１０金額 As Global.System.Nullable(Of Integer), ByVal 手当１１ As String, ByVal 手当１１金額 As Global.System.Nullable(Of Integer), ByVal 手当１２ As String, ByVal 手当１２金額 As Global.System.Nullable(Of Integer), ByVal 手当１３ As String, ByVal 手当１３金額 As Global.System.Nullable(Of Integer), ByVal 手当１４ As String, ByVal 手当１４金額 As Global.System.Nullable(Of Integer), ByVal 手当１５ As String, ByVal 手当１５金額 As Global.System.Nullable(Of Integer), ByVal 手当１６ As String, ByVal 手当１６金額 As Global.System.Nullable(Of Integer), ByVal 手当１７ As String, ByVal 手当１７金額 As Global.System.Nullable(Of Integer), ByVal 手当１８ As String, ByVal 手当１８金額 As Global.System.Nullable(Of Integer), ByVal 手当１９ As String, ByVal 手当１９金額 As Global.System.Nullable(Of Integer), ByVal 手当２０ As String, ByVal 手当２０金額 As Global.System.Nullable(Of Integer), ByVal 控除１ As String, ByVal 控除１金額 As Global.System.Nullable(Of Integer), ByVal 控除２ As String, ByVal 控除２金額 As Global.System.Nullable(Of Integer), ByVal 控除３ As String, ByVal 控除３金額 As Global.System.Nullable(Of Integer), ByVal 控除４ As String, ByVal 控除４金額 As Global.System.Nullable(Of Integer), ByVal 控除５ As String, ByVal 控除５金額 As Global.System.Nullable(Of Integer), ByVal 控除６ As String, ByVal 控除６金額 As Global.System.Nullable(Of Integer), ByVal 控除７ As String, ByVal 控除７金額 As Global.System.Nullable(Of Integer), ByVal 控除８ As String, ByVal 控除８金額 As Global.System.Nullable(Of Integer), ByVal 控除９ As String, ByVal 控除９金額 As Global.System.Nullable(Of Integer), ByVal 控除１０ As String, ByVal 控除１０金額 As Global.System.Nullable(Of Integer), ByVal 控除１１ As String, ByVal 控除１１金額 As Global.System.Nullable(Of Integer), ByVal 控除１２ As String, ByVal 控除１２金額 As Global.System.Nullable(Of Integer), ByVal 控除１３ As String, ByVal 控除１３金額 As Global.System.Nullable(Of Integer), ByVal 控除１４ As String, ByVal 控除１４金額 As Global.System.Nullable(Of Integer), ByVal 控除１５ As String, ByVal 控除１５金額 As Global.System.Nullable(Of Integer), ByVal 控除１６ As String, ByVal 控除１６金額 As Global.System.Nullable(Of Integer), ByVal 控除１７ As String, ByVal 控除１７金額 As Global.System.Nullable(Of Integer), ByVal 控除１８ As String, ByVal 控除１８金額 As Global.System.Nullable(Of Integer), ByVal 控除１９ As String, ByVal 控除１９金額 As Global.System.Nullable(Of Integer), ByVal 控除２０ As String, ByVal 控除２０金額 As Global.System.Nullable(Of Integer), ByVal 銀行コード As String, ByVal 支店コード As String, ByVal 銀行支店コード代入用 As String, ByVal 支店名代入用 As String, ByVal 種 As String, ByVal 口座番号 As String, ByVal 電話番号 As String, ByVal 口座名義 As String, ByVal 入力日 As Global.System.Nullable(Of Date), ByVal Original_明細コード As Integer, ByVal Original_チェック As Global.System.Nullable(Of Boolean), ByVal Original_社員番号 As String, ByVal Original_年度 As Global.System.Nullable(Of Short), ByVal Original_月分 As String, ByVal Original_基本給 As String, ByVal Original_基本給金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１ As String, ByVal Original_手当１金額 As Global.System.Nullable(Of Integer), ByVal Original_手当２ As String, ByVal Original_手当２金額 As Global.System.Nullable(Of Integer), ByVal Original_手当３ As String, ByVal Original_手当３金額 As Global.System.Nullable(Of Integer), ByVal Original_手当４ As String, ByVal Original_手当４金額 As Global.System.Nullable(Of Integer), ByVal Original_手当５ As String, ByVal Original_手当５金額 As Global.System.Nullable(Of Integer), ByVal Original_手当６ As String, ByVal Original_手当６金額 As Global.System.Nullable(Of Integer), ByVal Original_手当７ As String, ByVal Original_手当７金額 As Global.System.Nullable(Of Integer), ByVal Original_手当８ As String, ByVal Original_手当８金額 As Global.System.Nullable(Of Integer), ByVal Original_手当９ As String, ByVal Original_手当９金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１０ As String, ByVal Original_手当１０金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１１ As String, ByVal Original_手当１１金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１２ As String, ByVal Original_手当１２金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１３ As String, ByVal Original_手当１３金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１４ As String, ByVal Original_手当１４金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１５ As String, ByVal Original_手当１５金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１６ As String, ByVal Original_手当１６金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１７ As String, ByVal Original_手当１７金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１８ As String, ByVal Original_手当１８金額 As Global.System.Nullable(Of Integer), ByVal Original_手当１９ As String, ByVal Original_手当１９金額 As Global.System.Nullable(Of Integer), ByVal Original_手当２０ As String, ByVal Original_手当２０金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１ As String, ByVal Original_控除１金額 As Global.System.Nullable(Of Integer), ByVal Original_控除２ As String, ByVal Original_控除２金額 As Global.System.Nullable(Of Integer), ByVal Original_控除３ As String, ByVal Original_控除３金額 As Global.System.Nullable(Of Integer), ByVal Original_控除４ As String, ByVal Original_控除４金額 As Global.System.Nullable(Of Integer), ByVal Original_控除５ As String, ByVal Original_控除５金額 As Global.System.Nullable(Of Integer), ByVal Original_控除６ As String, ByVal Original_控除６金額 As Global.System.Nullable(Of Integer), ByVal Original_控除７ As String, ByVal Original_控除７金額 As Global.System.Nullable(Of Integer), ByVal Original_控除８ As String, ByVal Original_控除８金額 As Global.System.Nullable(Of Integer), ByVal Original_控除９ As String, ByVal Original_控除９金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１０ As String, ByVal Original_控除１０金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１１ As String, ByVal Original_控除１１金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１２ As String, ByVal Original_控除１２金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１３ As String, ByVal Original_控除１３金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１４ As String, ByVal Original_控除１４金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１５ As String, ByVal Original_控除１５金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１６ As String, ByVal Original_控除１６金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１７ As String, ByVal Original_控除１７金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１８ As String, ByVal Original_控除１８金額 As Global.System.Nullable(Of Integer), ByVal Original_控除１９ As String, ByVal Original_控除１９金額 As Global.System.Nullable(Of Integer), ByVal Original_控除２０ As String, ByVal Original_控除２０金額 As Global.System.Nullable(Of Integer), ByVal Original_銀行コード As String, ByVal Original_支店コード As String, ByVal Original_銀行支店コード代入用 As String, ByVal Original_支店名代入用 As String, ByVal Original_種 As String, ByVal Original_口座番号 As String, ByVal Original_電話番号 As String, ByVal Original_口座名義 As String, ByVal Original_入力日 As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(チェック, 社員番号, 年度, 月分, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, 電話番号, 口座名義, 入力日, Original_明細コード, Original_チェック, Original_社員番号, Original_年度, Original_月分, Original_基本給, Original_基本給金額, Original_手当１, Original_手当１金額, Original_手当２, Original_手当２金額, Original_手当３, Original_手当３金額, Original_手当４, Original_手当４金額, Original_手当５, Original_手当５金額, Original_手当６, Original_手当６金額, Original_手当７, Original_手当７金額, Original_手当８, Original_手当８金額, Original_手当９, Original_手当９金額, Original_手当１０, Original_手当１０金額, Original_手当１１, Original_手当１１金額, Original_手当１２, Original_手当１２金額, Original_手当１３, Original_手当１３金額, Original_手当１４, Original_手当１４金額, Original_手当１５, Original_手当１５金額, Original_手当１６, Original_手当１６金額, Original_手当１７, Original_手当１７金額, Original_手当１８, Original_手当１８金額, Original_手当１９, Original_手当１９金額, Original_手当２０, Original_手当２０金額, Original_控除１, Original_控除１金額, Original_控除２, Original_控除２金額, Original_控除３, Original_控除３金額, Original_控除４, Original_控除４金額, Original_控除５, Original_控除５金額, Original_控除６, Original_控除６金額, Original_控除７, Original_控除７金額, Original_控除８, Original_控除８金額, Original_控除９, Original_控除９金額, Original_控除１０, Original_控除１０金額, Original_控除１１, Original_控除１１金額, Original_控除１２, Original_控除１２金額, Original_控除１３, Original_控除１３金額, Original_控除１４, Original_控除１４金額, Original_控除１５, Original_控除１５金額, Original_控除１６, Original_控除１６金額, Original_控除１７, Original_控除１７金額, Original_控除１８, Original_控除１８金額, Original_控除１９, Original_控除１９金額, Original_控除２０, Original_控除２０金額, Original_銀行コード, Original_支店コード, Original_銀行支店コード代入用, Original_支店名代入用, Original_種, Original_口座番号, Original_電話番号, Original_口座名義, Original_入力日, Original_明細コード)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Q社員給与情報マスター合計TableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q社員給与情報マスター合計"
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("基本給金額", "基本給金額")
            tableMapping.ColumnMappings.Add("手当１金額", "手当１金額")
            tableMapping.ColumnMappings.Add("手当２金額", "手当２金額")
            tableMapping.ColumnMappings.Add("手当３金額", "手当３金額")
            tableMapping.ColumnMappings.Add("手当４金額", "手当４金額")
            tableMapping.ColumnMappings.Add("手当５金額", "手当５金額")
            tableMapping.ColumnMappings.Add("手当６金額", "手当６金額")
            tableMapping.ColumnMappings.Add("手当７金額", "手当７金額")
            tableMapping.ColumnMappings.Add("手当８金額", "手当８金額")
            tableMapping.ColumnMappings.Add("手当９金額", "手当９金額")
            tableMapping.ColumnMappings.Add("手当１０金額", "手当１０金額")
            tableMapping.ColumnMappings.Add("手当１１金額", "手当１１金額")
            tableMapping.ColumnMappings.Add("手当１２金額", "手当１２金額")
            tableMapping.ColumnMappings.Add("手当１３金額", "手当１３金額")
            tableMapping.ColumnMappings.Add("手当１４金額", "手当１４金額")
            tableMapping.ColumnMappings.Add("手当１５金額", "手当１５金額")
            tableMapping.ColumnMappings.Add("手当１６金額", "手当１６金額")
            tableMapping.ColumnMappings.Add("手当１７金額", "手当１７金額")
            tableMapping.ColumnMappings.Add("手当１８金額", "手当１８金額")
            tableMapping.ColumnMappings.Add("手当１９金額", "手当１９金額")
            tableMapping.ColumnMappings.Add("手当２０金額", "手当２０金額")
            tableMapping.ColumnMappings.Add("総支給額", "総支給額")
            tableMapping.ColumnMappings.Add("内課税対象額", "内課税対象額")
            tableMapping.ColumnMappings.Add("内非課税対象額", "内非課税対象額")
            tableMapping.ColumnMappings.Add("控除１金額", "控除１金額")
            tableMapping.ColumnMappings.Add("控除２金額", "控除２金額")
            tableMapping.ColumnMappings.Add("控除３金額", "控除３金額")
            tableMapping.ColumnMappings.Add("控除４金額", "控除４金額")
            tableMapping.ColumnMappings.Add("控除５金額", "控除５金額")
            tableMapping.ColumnMappings.Add("社保控除計", "社保控除計")
            tableMapping.ColumnMappings.Add("社保控除後給与", "社保控除後給与")
            tableMapping.ColumnMappings.Add("内課税対象額２", "内課税対象額２")
            tableMapping.ColumnMappings.Add("控除６金額", "控除６金額")
            tableMapping.ColumnMappings.Add("控除７金額", "控除７金額")
            tableMapping.ColumnMappings.Add("控除８金額", "控除８金額")
            tableMapping.ColumnMappings.Add("控除９金額", "控除９金額")
            tableMapping.ColumnMappings.Add("控除１０金額", "控除１０金額")
            tableMapping.ColumnMappings.Add("控除１１金額", "控除１１金額")
            tableMapping.ColumnMappings.Add("控除１２金額", "控除１２金額")
            tableMapping.ColumnMappings.Add("控除１３金額", "控除１３金額")
            tableMapping.ColumnMappings.Add("控除１４金額", "控除１４金額")
            tableMapping.ColumnMappings.Add("控除１５金額", "控除１５金額")
            tableMapping.ColumnMappings.Add("控除１６金額", "控除１６金額")
            tableMapping.ColumnMappings.Add("控除１７金額", "控除１７金額")
            tableMapping.ColumnMappings.Add("控除１８金額", "控除１８金額")
            tableMapping.ColumnMappings.Add("控除１９金額", "控除１９金額")
            tableMapping.ColumnMappings.Add("控除２０金額", "控除２０金額")
            tableMapping.ColumnMappings.Add("その他控除計", "その他控除計")
            tableMapping.ColumnMappings.Add("控除計", "控除計")
            tableMapping.ColumnMappings.Add("振込額", "振込額")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 社員番号, 基本給金額, 手当１金額, 手当２金額, 手当３金額, 手当４金額, 手当５金額, 手当６金額, 手当７金額, 手当８金額, 手当９金額, 手当１０金額, 手当１１金額, 手当１２金額, 手当１３金額, 手当１４金額, 手当１５金額, 手当１６金額, 手当１７金額, 手当１８金額, 手当１９金額, 手当２０金額, 総支給額, 内課税対象額, 内非課"& _ 
                "税対象額, 控除１金額, 控除２金額, 控除３金額, 控除４金額, 控除５金額, 社保控除計, 社保控除後給与, 内課税対象額２, 控除６金額, 控除７金額, 控除８金額, 控除９金額, 控除１"& _ 
                "０金額, 控除１１金額, 控除１２金額, 控除１３金額, 控除１４金額, 控除１５金額, 控除１６金額, 控除１７金額, 控除１８金額, 控除１９金額, 控除２０金額, その他控除計, 控除計"& _ 
                ", 振込額 FROM dbo.Q社員給与情報マスター合計"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.Q社員給与情報マスター合計DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.Q社員給与情報マスター合計DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.Q社員給与情報マスター合計DataTable = New __VisualBasic人事システム_SQLDataSet.Q社員給与情報マスター合計DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
