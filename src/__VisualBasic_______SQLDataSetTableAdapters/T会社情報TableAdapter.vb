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
    Public Class T会社情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the single SqlDataAdapter shared by Fill, GetData and both Update overloads; it
        ''' stays Nothing until the Adapter property first builds it, and is declared WithEvents so
        ''' the adapter's events can be handled in this class.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Holds the connection shared by every command here; it is created on first read of the
        ''' Connection property, or replaced through its setter, which also repoints the commands
        ''' already built.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the transaction last assigned through the Transaction property; nothing in this
        ''' class creates or commits it, so the caller owns its lifetime.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the query commands used for reading; it is built once by InitCommandCollection and
        ''' has exactly one entry, the unfiltered SELECT at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing value for ClearBeforeFill; the constructor sets it to True, so Fill empties the
        ''' target table unless a caller turns this off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Sets up an adapter with nothing built yet; connection, adapter and commands are all
        ''' created lazily on first use, so constructing one opens no database connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Goes through the property rather than the field, which gives the same result; True
            ' makes Fill replace rather than add to a table's contents by default.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Returns the shared adapter, building it on first access; reading this property therefore
        ''' also builds the connection, because InitAdapter asks for Me.Connection while wiring the
        ''' insert, update and delete commands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The null check makes initialisation happen once per instance; later calls reuse
                ' the same adapter and its commands with their parameters.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the connection used by all commands; the getter creates one from the application's
        ''' setting when none was assigned, and the setter spreads a new connection to every command
        ''' already built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' A connection created here is not opened; SqlDataAdapter opens and closes a
                ' closed connection itself around Fill and Update.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Me.Adapter is touched below, so if that read triggers
                ' InitAdapter, the new commands pick up this value through the Connection getter
                ' instead of building a default connection.
                Me._connection = value
                ' Reading Me.Adapter here builds the adapter if needed, so assigning a connection
                ' also forces the insert, update and delete commands into existence; each is
                ' checked for Nothing before being repointed.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the query commands too, so the SELECT used by Fill and GetData runs on the
                ' same connection as the write commands; reading CommandCollection builds it if it
                ' was not built yet.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Gives the transaction shared by all commands; assigning one sets it on the query command
        ''' and on the insert, update and delete commands, so reads and writes through this adapter
        ''' run inside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The field is set first so the loop and the three checks below all copy the same
                ' value from it.
                Me._transaction = value
                ' Covers the query command at index 0, which Fill and GetData install as the
                ' adapter's SelectCommand, so selects join the transaction as well.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Each entry of the collection is assigned directly; InitCommandCollection
                    ' fills its single slot, so the entry is present once the collection exists.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Me.Adapter builds the adapter on demand, so this test passes once the
                ' adapter exists; the command checks still guard each write command before it is
                ' given the transaction.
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
        
        ''' <summary>
        ''' Returns the array of query commands, building it on first access; index 0 is the only
        ''' entry and is the full-table SELECT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' The array is built once per instance, so changes made to the command at index 0
                ' stay in place for later fills.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Controls whether Fill empties the passed table before loading; when False, existing rows
        ''' are not removed first and the fetched rows are loaded into the table as it is.
        ''' </summary>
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
        
        ''' <summary>
        ''' Builds the adapter: one table mapping that sends the result set into the typed table,
        ''' then the DELETE, INSERT and UPDATE commands with parameters bound to DataRow columns;
        ''' Update relies on all of this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' SqlDataAdapter.Fill names the first result set "Table", so mapping that name to
            ' T会社情報 is what routes query rows into the typed table's columns.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T会社情報"
            ' Each of the 29 mappings pairs a database column with the DataTable column of the
            ' same name; a column added to the table would need a mapping here and a matching
            ' parameter below.
            tableMapping.ColumnMappings.Add("会社名", "会社名")
            tableMapping.ColumnMappings.Add("郵便番号", "郵便番号")
            tableMapping.ColumnMappings.Add("住所１", "住所１")
            tableMapping.ColumnMappings.Add("住所２", "住所２")
            tableMapping.ColumnMappings.Add("代表電話番号", "代表電話番号")
            tableMapping.ColumnMappings.Add("ファックス番号", "ファックス番号")
            tableMapping.ColumnMappings.Add("会社ロゴ", "会社ロゴ")
            tableMapping.ColumnMappings.Add("代表者役職", "代表者役職")
            tableMapping.ColumnMappings.Add("代表者氏名", "代表者氏名")
            tableMapping.ColumnMappings.Add("メールアドレス", "メールアドレス")
            tableMapping.ColumnMappings.Add("メール署名", "メール署名")
            tableMapping.ColumnMappings.Add("銀行名", "銀行名")
            tableMapping.ColumnMappings.Add("支店名", "支店名")
            tableMapping.ColumnMappings.Add("口座種別", "口座種別")
            tableMapping.ColumnMappings.Add("口座名義", "口座名義")
            tableMapping.ColumnMappings.Add("口座番号", "口座番号")
            tableMapping.ColumnMappings.Add("口座名義フリガナ", "口座名義フリガナ")
            tableMapping.ColumnMappings.Add("ブラウザ1コード", "ブラウザ1コード")
            tableMapping.ColumnMappings.Add("ブラウザ2コード", "ブラウザ2コード")
            tableMapping.ColumnMappings.Add("画像フォルダパス１", "画像フォルダパス１")
            tableMapping.ColumnMappings.Add("画像フォルダパス２", "画像フォルダパス２")
            tableMapping.ColumnMappings.Add("画像フォルダパス３", "画像フォルダパス３")
            tableMapping.ColumnMappings.Add("画像フォルダパス４", "画像フォルダパス４")
            tableMapping.ColumnMappings.Add("画像フォルダパス５", "画像フォルダパス５")
            tableMapping.ColumnMappings.Add("PDFフォルダパス", "PDFフォルダパス")
            tableMapping.ColumnMappings.Add("接続文字列", "接続文字列")
            tableMapping.ColumnMappings.Add("全面表示", "全面表示")
            tableMapping.ColumnMappings.Add("プロダクトキー", "プロダクトキー")
            tableMapping.ColumnMappings.Add("SSMSパス", "SSMSパス")
            ' The mapping must be registered before Fill or Update runs; without it the adapter
            ' would look for a DataTable named "Table".
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command removes one row, found by its 会社名 value, and the adapter runs it
            ' for each row whose RowState is Deleted.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reads the Connection property, so a connection is created from settings here if none
            ' was assigned yet.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Only the key column is compared, so a row whose other columns were changed elsewhere
            ' is still deleted; if no row matches, the adapter reports a concurrency failure for
            ' that row.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T会社情報] WHERE (([会社名] = @Original_会社名))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Binds to the Original version of 会社名, so if the key was edited before the row was
            ' deleted, the stored value is still used to find it; size 0 lets the provider take
            ' the length from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert command runs for each row whose RowState is Added and writes all 29
            ' columns from the row's current values.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The INSERT is followed by a SELECT of the same row by @会社名; the command's default
            ' UpdatedRowSource lets the adapter copy that returned row back into the DataRow, so
            ' values set by the server appear in the table.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T会社情報] ([会社名], [郵便番号], [住所１], [住所２], [代表電話番号], [ファックス番号], [会社ロゴ], [代表者役職], [代表者氏名"& _ 
                "], [メールアドレス], [メール署名], [銀行名], [支店名], [口座種別], [口座名義], [口座番号], [口座名義フリガナ], [ブラウザ1コード], [ブラウザ2コード], [画像"& _ 
                "フォルダパス１], [画像フォルダパス２], [画像フォルダパス３], [画像フォルダパス４], [画像フォルダパス５], [PDFフォルダパス], [接続文字列], [全面表示], [プロダクトキー"& _ 
                "], [SSMSパス]) VALUES (@会社名, @郵便番号, @住所１, @住所２, @代表電話番号, @ファックス番号, @会社ロゴ, @代表者役職, @代表者氏名, @メールアドレス, @メ"& _ 
                "ール署名, @銀行名, @支店名, @口座種別, @口座名義, @口座番号, @口座名義フリガナ, @ブラウザ1コード, @ブラウザ2コード, @画像フォルダパス１, @画像フォルダパス２, @画像フ"& _ 
                "ォルダパス３, @画像フォルダパス４, @画像フォルダパス５, @PDFフォルダパス, @接続文字列, @全面表示, @プロダクトキー, @SSMSパス);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 会社名, 郵便番号, 住所１, 住所２, 代表電話番号, ファックス番号, 会社ロゴ, 代表者役職, 代表者氏名, メールアドレス, メール署名, 銀行名, 支店名, 口座種別, 口座名"& _ 
                "義, 口座番号, 口座名義フリガナ, ブラウザ1コード, ブラウザ2コード, 画像フォルダパス１, 画像フォルダパス２, 画像フォルダパス３, 画像フォルダパス４, 画像フォルダパス５, PDFフォル"& _ 
                "ダパス, 接続文字列, 全面表示, プロダクトキー, SSMSパス FROM T会社情報 WHERE (会社名 = @会社名)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Every insert parameter reads the Current version of its source column, so the values
            ' written are those the row holds when Update is called.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ファックス番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ファックス番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 会社ロゴ is sent as VarBinary, unlike the mostly NVarChar columns, so the DataTable
            ' column must hold a byte array or DBNull.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社ロゴ", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社ロゴ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表者役職", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表者役職", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表者氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表者氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@メールアドレス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "メールアドレス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@メール署名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "メール署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座種別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座種別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ブラウザ1コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ブラウザ1コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ブラウザ2コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ブラウザ2コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDFフォルダパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDFフォルダパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@接続文字列", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "接続文字列", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 全面表示 is sent as Bit, so the DataTable value must be a Boolean or DBNull.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@全面表示", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "全面表示", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@プロダクトキー", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "プロダクトキー", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSMSパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMSパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update command runs for each row whose RowState is Modified; it rewrites every
            ' column, not only those changed.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Example: a row loaded with 会社名 A and edited to B gets @Original_会社名 = A to find the
            ' stored row, SET writes B, and the trailing SELECT uses @会社名 = B to reread the
            ' updated row into the DataRow.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T会社情報] SET [会社名] = @会社名, [郵便番号] = @郵便番号, [住所１] = @住所１, [住所２] = @住所２, [代表電話番号] = @代表電話番"& _ 
                "号, [ファックス番号] = @ファックス番号, [会社ロゴ] = @会社ロゴ, [代表者役職] = @代表者役職, [代表者氏名] = @代表者氏名, [メールアドレス] = @メールアドレス, ["& _ 
                "メール署名] = @メール署名, [銀行名] = @銀行名, [支店名] = @支店名, [口座種別] = @口座種別, [口座名義] = @口座名義, [口座番号] = @口座番号, [口座名義フリ"& _ 
                "ガナ] = @口座名義フリガナ, [ブラウザ1コード] = @ブラウザ1コード, [ブラウザ2コード] = @ブラウザ2コード, [画像フォルダパス１] = @画像フォルダパス１, [画像フォルダパス"& _ 
                "２] = @画像フォルダパス２, [画像フォルダパス３] = @画像フォルダパス３, [画像フォルダパス４] = @画像フォルダパス４, [画像フォルダパス５] = @画像フォルダパス５, [PDFフ"& _ 
                "ォルダパス] = @PDFフォルダパス, [接続文字列] = @接続文字列, [全面表示] = @全面表示, [プロダクトキー] = @プロダクトキー, [SSMSパス] = @SSMSパス WHER"& _ 
                "E (([会社名] = @Original_会社名));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 会社名, 郵便番号, 住所１, 住所２, 代表電話番号, ファックス番号, 会社ロゴ, 代表者役職, 代表者氏名, メールアドレス, メール署名, 銀行名, 支店名, 口座種別, 口座名"& _ 
                "義, 口座番号, 口座名義フリガナ, ブラウザ1コード, ブラウザ2コード, 画像フォルダパス１, 画像フォルダパス２, 画像フォルダパス３, 画像フォルダパス４, 画像フォルダパス５, PDFフォル"& _ 
                "ダパス, 接続文字列, 全面表示, プロダクトキー, SSMSパス FROM T会社情報 WHERE (会社名 = @会社名)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The 29 SET parameters read the Current version, matching the insert command's
            ' bindings in order and type.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ファックス番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ファックス番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社ロゴ", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社ロゴ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表者役職", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表者役職", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表者氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表者氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@メールアドレス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "メールアドレス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@メール署名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "メール署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座種別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座種別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ブラウザ1コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ブラウザ1コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ブラウザ2コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ブラウザ2コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PDFフォルダパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PDFフォルダパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@接続文字列", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "接続文字列", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@全面表示", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "全面表示", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@プロダクトキー", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "プロダクトキー", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSMSパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMSパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The 30th parameter is the only one read from the Original version; it feeds the
            ' WHERE clause, so a changed key still locates the row it came from.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the default connection from the application's settings; the string is read once,
        ''' when the connection is first needed, and the connection is not opened here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' A later change to the setting has no effect on an existing instance; assign the
            ' Connection property to switch databases.
            Me._connection.ConnectionString = Global.VisualBasic人事システム.My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the query command array; the array is declared with upper bound 0, so it holds
        ''' exactly one command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            ' The command takes the shared connection now; a connection assigned later reaches it
            ' through the Connection setter's loop.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The SELECT has no WHERE clause, so Fill and GetData read every row of dbo.T会社情報,
            ' returning the same 29 columns the table mapping expects.
            Me._commandCollection(0).CommandText = "SELECT 会社名, 郵便番号, 住所１, 住所２, 代表電話番号, ファックス番号, 会社ロゴ, 代表者役職, 代表者氏名, メールアドレス, メール署名, 銀行名, 支店名, 口座種別, 口座名"& _ 
                "義, 口座番号, 口座名義フリガナ, ブラウザ1コード, ブラウザ2コード, 画像フォルダパス１, 画像フォルダパス２, 画像フォルダパス３, 画像フォルダパス４, 画像フォルダパス５, PDFフォル"& _ 
                "ダパス, 接続文字列, 全面表示, プロダクトキー, SSMSパス FROM dbo.T会社情報"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads every row of the table into the caller's DataTable and returns the number of rows
        ''' the adapter added or refreshed; with the table already empty that is the row count, and
        ''' 0 if the database table is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T会社情報DataTable) As Integer
            ' SelectCommand is set on each call because the adapter is shared; the query command
            ' at index 0 is the only one to choose from.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Runs before the fetch so the table ends up holding just what the query returned when
            ' ClearBeforeFill is True, the default.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards; a
            ' connection the caller opened is left open.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table holding every row; unlike Fill it ignores ClearBeforeFill, since the
        ''' table it creates starts empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.T会社情報DataTable
            ' Installs the same query as Fill, so both methods always return the same columns and
            ' rows.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.T会社情報DataTable = New __VisualBasic人事システム_SQLDataSet.T会社情報DataTable()
            ' The row count returned by Fill is dropped here; callers read it from the returned
            ' table's Rows.Count when needed.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every pending change in the table to the database, choosing the insert, update or
        ''' delete command from each row's RowState, and returns the number of rows affected; rows
        ''' left unchanged are skipped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T会社情報DataTable) As Integer
            ' A row whose command affects no rows raises a concurrency exception from the adapter,
            ' stopping the remaining rows by default; rows already saved stay saved unless a
            ' caller-owned transaction rolls them back.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves only the given rows, using the same commands and rules as the table overload; this
        ''' lets a caller commit a subset, such as only the deletions, in a chosen order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Each row is handled by its own RowState as in the table overload; the return value
            ' is the number of rows affected.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
