Option Strict Off
Option Explicit On

Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class T社員マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Data adapter that Fill, GetData and both Update overloads run through. It is created
        ''' lazily by the Adapter property, so code in this class should read Adapter rather than
        ''' this field, which stays Nothing until that first read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Connection shared by the select command and by the adapter's insert, update and delete
        ''' commands. It stays Nothing until Connection is first read, when InitConnection builds it
        ''' from the application settings.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' The transaction most recently given through the Transaction property. It is only stored
        ''' here and copied onto commands; nothing in this class commits or rolls it back.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Select commands for this table. InitCommandCollection makes it a one-element array, so
        ''' index 0 is the only query that Fill and GetData can run.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing value for ClearBeforeFill; the constructor sets it to True, so a new adapter
        ''' starts in clearing mode.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With True, each Fill empties the table first, so calling Fill twice on the same
            ' table leaves one copy of the rows rather than stacking the result set twice.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Built on first access only; later reads return the same adapter object, so
                ' settings placed on its commands persist across calls.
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
                ' Created lazily, so the connection string is read from the settings only if no
                ' caller assigned Connection before the first read.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Each SqlCommand keeps its own Connection reference, so the new connection has to
                ' be pushed onto every existing command; replacing only the field would leave
                ' Update running on the old connection. Reading Adapter here also builds the
                ' adapter if it does not exist yet.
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
                ' Reading CommandCollection builds the select command if needed, so after this
                ' loop index 0 uses the new connection as well.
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
                ' Each command holds its own Transaction, so a transaction set here has to reach
                ' the select command and the three adapter commands. SqlClient refuses to run a
                ' command whose transaction belongs to a different connection, so the transaction
                ' should come from the same connection as Connection.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Only commands that exist receive the transaction; an absent delete, insert or
                ' update command is skipped instead of raising a NullReferenceException.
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
                ' Same lazy pattern as Adapter: the command array is built once and then reused,
                ' so the select command's connection and transaction stay as last set.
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
        Private Sub InitConnection()
            ' The connection is created but not opened; the adapter's Fill and Update open a
            ' closed connection for the call and close it again afterwards.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The setting is read once, at creation, so changing it later does not affect an
            ' adapter that has already built its connection.
            Me._connection.ConnectionString = Global.VisualBasic人事システム.My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A VB array bound of 0 gives exactly one element, index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Plain SELECT with no WHERE clause, so every Fill or GetData loads every row of
            ' dbo.T社員マスター with every listed column, including the image columns; the amount read
            ' grows with the whole table.
            Me._commandCollection(0).CommandText = "SELECT 社員番号, 氏名, フリガナ, 性別, 生年月日, 入社年月日, 退職年月日, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 緊急連絡先, 続柄, 連絡先氏名, ファックス, "& _ 
                "携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 写真, 最終学歴, 学校名, 履修専攻, 卒業年月日, 卒業中退, 履歴書画像１, 履歴書画像２, 履歴書画"& _ 
                "像３, 履歴書画像４, 健康保険証番号, 厚生年金番号, 雇用保険番号, 共済年金番号１, 共済年金番号２, 共済年金番号３, 共済年金番号４, 共済年金番号５, 共済年金番号６, 備考, 所属部署電"& _ 
                "話番号, 繰越日数, 新規取得日数, メールチェック, txtImageNote, txtImageNote2, txtImageNote3, txtImageNote4, txtImageNote5"& _ 
                ", 本籍, 年初居住地, 職歴, 入力日 FROM dbo.T社員マスター"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T社員マスターDataTable) As Integer
            ' The select command is assigned on every call, so Fill runs the index 0 query even if
            ' the adapter's SelectCommand was changed elsewhere.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill False the existing rows stay: if the table has a primary key,
            ' matching rows are refreshed in place, otherwise the fetched rows are appended after
            ' the existing ones.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter returns the number of rows it added or refreshed, so an empty table in
            ' the database gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.T社員マスターDataTable
            ' A new table is created on each call, so ClearBeforeFill plays no part here and the
            ' adapter's row count is discarded; callers read the count from the returned table.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.T社員マスターDataTable = New __VisualBasic人事システム_SQLDataSet.T社員マスターDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T社員マスターDataTable) As Integer
            ' The adapter sends one insert, update or delete per changed row, chosen by each row's
            ' RowState, and returns how many rows it wrote; if the command needed for a row is
            ' absent, the adapter throws.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Same as the table overload but limited to the given rows, which lets a caller save
            ' only part of a table; unchanged rows in the array are skipped.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
