' Wraps one SqlDataAdapter and a single SELECT command around the T家族個人情報マスター table. Callers can
' load the table into a typed DataTable, push DataRow changes back, or run single-row INSERT,
' UPDATE and DELETE statements from plain arguments. The adapter, the connection and the command
' array are each created lazily by their property getters, and InitAdapter itself reads
' Connection, so whichever is touched first builds the connection from application settings. The
' Connection and Transaction setters copy their value onto the adapter's insert, delete and update
' commands and onto each command in CommandCollection, which keeps reads and writes on the same
' connection and transaction. UPDATE and DELETE use optimistic concurrency, matching each column's
' original value with paired IsNull flags, and the direct Insert, Update and Delete methods open
' the connection only when it was closed and close it again afterwards.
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
    Public Class T家族個人情報マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on the first read of Adapter. It owns the table mapping and the
        ''' insert, update and delete commands, while its SelectCommand is assigned from
        ''' CommandCollection(0) on each Fill or GetData call. WithEvents lets handlers be bound to
        ''' its events with a Handles clause.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Lazily created by InitConnection from the application setting, or replaced through the
        ''' Connection setter; the commands built in this class are all pointed at this instance.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the transaction last given to the Transaction setter. Nothing creates one here and
        ''' the getter returns it unchanged, so while it is Nothing the commands run without a
        ''' transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' One-element array built by InitCommandCollection; index 0 is the unfiltered SELECT that
        ''' Fill and GetData install as the adapter's SelectCommand.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading; the constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Clearing by default makes repeated Fill calls replace the table's rows instead of
            ' adding to the rows already loaded.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Protected Friend, so derived classes and code in the same assembly can reach the adapter
        ''' directly, for example to adjust its commands or timeouts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first access runs InitAdapter, which reads Connection in turn, so reading
                ' Adapter alone is enough to build the connection and all three data-modification
                ' commands.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code in the same assembly can hand in an existing connection, such as one
        ''' shared with other table adapters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The first access builds a connection from the stored connection string without
                ' opening it. Opening is left to the adapter's Fill and Update or to the Insert,
                ' Update and Delete methods below.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The value is stored first because the Adapter read below may run InitAdapter,
                ' which reads Connection back. The commands it builds are then created against
                ' this value rather than against a fresh settings-based connection.
                Me._connection = value
                ' Each adapter command is retargeted separately. The adapter's SelectCommand is
                ' not touched here, but Fill and GetData reassign it from CommandCollection(0),
                ' which the loop below retargets.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may build the array first. In that case its command
                ' already holds this connection, and the assignment only repeats it.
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
                ' Returns only what the setter stored; it does not look at the commands, so a
                ' transaction assigned directly to a command is not reflected here.
                Return Me._transaction
            End Get
            Set
                ' SqlClient requires a command run on a connection with an open local transaction
                ' to carry that transaction. Any command left out of the copying below would
                ' therefore fail when executed inside it.
                Me._transaction = value
                Dim i As Integer = 0
                ' Index 0, the SELECT from InitCommandCollection, receives the transaction, so
                ' Fill and GetData read inside it as well.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the adapter if needed, so setting Transaction can be the
                ' very first call and still reach the delete, insert and update commands.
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
        ''' Protected, so only this class and derived classes see the raw command array; reading it
        ''' builds the array on demand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Both the Connection and the Transaction setters go through this property, so
                ' either one can trigger the build.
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
        
        ''' <summary>
        ''' Builds the adapter, its table mapping and its delete, insert and update commands
        ''' together with their parameters. The Delete, Insert and Update methods below address
        ''' these parameters by index, so inserting or reordering a parameter here shifts every
        ''' index used there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' The adapter names an unnamed result set "Table". This mapping ties that name to the
            ' dataset table, and each column below maps to a column of the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T家族個人情報マスター"
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("明細コード", "明細コード")
            tableMapping.ColumnMappings.Add("年月日", "年月日")
            tableMapping.ColumnMappings.Add("続柄", "続柄")
            tableMapping.ColumnMappings.Add("家族氏名", "家族氏名")
            tableMapping.ColumnMappings.Add("家族氏名フリガナ", "家族氏名フリガナ")
            tableMapping.ColumnMappings.Add("家族生年月日", "家族生年月日")
            tableMapping.ColumnMappings.Add("扶養義務の有無", "扶養義務の有無")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete removes a row only if every column still holds the value it had when the
            ' row was read. If another user changed the row in the meantime, nothing matches and
            ' the statement affects 0 rows.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The IsNull pairs are needed because "column = NULL" is never true in SQL. For
            ' example, a NULL original 続柄 sends @IsNull_続柄 = 1, so "[続柄] IS NULL" decides; an
            ' original value sends flag 0, so the equality branch decides. 社員番号 and 明細コード have no
            ' pair and are compared directly.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T家族個人情報マスター] WHERE (([社員番号] = @Original_社員番号) AND ("& _ 
                "[明細コード] = @Original_明細コード) AND ((@IsNull_年月日 = 1 AND [年月日] IS NULL) OR (["& _ 
                "年月日] = @Original_年月日)) AND ((@IsNull_続柄 = 1 AND [続柄] IS NULL) OR ([続柄] = @Or"& _ 
                "iginal_続柄)) AND ((@IsNull_家族氏名 = 1 AND [家族氏名] IS NULL) OR ([家族氏名] = @Origi"& _ 
                "nal_家族氏名)) AND ((@IsNull_家族氏名フリガナ = 1 AND [家族氏名フリガナ] IS NULL) OR ([家"& _ 
                "族氏名フリガナ] = @Original_家族氏名フリガナ)) AND ((@IsNull_家族生年月日 = 1 AND [家族生年"& _ 
                "月日] IS NULL) OR ([家族生年月日] = @Original_家族生年月日)) AND ((@IsNull_扶養義務の有無"& _ 
                " = 1 AND [扶養義務の有無] IS NULL) OR ([扶養義務の有無] = @Original_扶養義務の有無)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each of these parameters binds to the source column's Original version, so a deleted
            ' DataRow is matched by the values it had when loaded, not by later edits. An NVarChar
            ' size of 0 lets the size follow each value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_明細コード", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "明細コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true argument sets SourceColumnNullMapping. During Adapter.Update this makes the
            ' adapter fill the Int flag itself, with 1 when the original column value is null and
            ' 0 otherwise. The Delete method below sets the same flags by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_年月日", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年月日", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年月日", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_続柄", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "続柄", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_続柄", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "続柄", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_家族氏名", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_家族氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_家族氏名フリガナ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名フリガナ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_家族氏名フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名フリガナ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_家族生年月日", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族生年月日", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_家族生年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族生年月日", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_扶養義務の有無", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扶養義務の有無", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_扶養義務の有無", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扶養義務の有無", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert writes every column except 明細コード, whose value the database supplies. The
            ' trailing SELECT reads the new row back by SCOPE_IDENTITY().
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' When Adapter.Update runs this batch, the row returned by the SELECT is copied into
            ' the DataRow, so a newly added row receives its 明細コード from the database.
            ' SCOPE_IDENTITY() returns only the identity created in this scope, so inserts by
            ' other sessions do not interfere.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T家族個人情報マスター] ([社員番号], [年月日], [続柄], [家族氏名], [家族氏名フ"& _ 
                "リガナ], [家族生年月日], [扶養義務の有無]) VALUES (@社員番号, @年月日, @続柄, @家族氏名, @家族氏"& _ 
                "名フリガナ, @家族生年月日, @扶養義務の有無);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 社員番号, 明細コード, 年月"& _ 
                "日, 続柄, 家族氏名, 家族氏名フリガナ, 家族生年月日, 扶養義務の有無 FROM T家族個人情報マスター WHER"& _ 
                "E (明細コード = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current row version, meaning the values after editing.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@続柄", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "続柄", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@家族氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@家族氏名フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@家族生年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族生年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@扶養義務の有無", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扶養義務の有無", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update rewrites every column except 明細コード, but only in a row whose columns all
            ' still match their original values, using the same IsNull scheme as the delete
            ' command.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The trailing SELECT re-reads the row by @明細コード, the DataRow's current value, so the
            ' adapter can copy the stored values back into the DataRow after the update.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T家族個人情報マスター] SET [社員番号] = @社員番号, [年月日] = @年月日, [続柄] = @"& _ 
                "続柄, [家族氏名] = @家族氏名, [家族氏名フリガナ] = @家族氏名フリガナ, [家族生年月日] = @家族生年月日,"& _ 
                " [扶養義務の有無] = @扶養義務の有無 WHERE (([社員番号] = @Original_社員番号) AND ([明細コ"& _ 
                "ード] = @Original_明細コード) AND ((@IsNull_年月日 = 1 AND [年月日] IS NULL) OR ([年月日] ="& _ 
                " @Original_年月日)) AND ((@IsNull_続柄 = 1 AND [続柄] IS NULL) OR ([続柄] = @Original_続"& _ 
                "柄)) AND ((@IsNull_家族氏名 = 1 AND [家族氏名] IS NULL) OR ([家族氏名] = @Original_家族"& _ 
                "氏名)) AND ((@IsNull_家族氏名フリガナ = 1 AND [家族氏名フリガナ] IS NULL) OR ([家族氏名フリガナ"& _ 
                "] = @Original_家族氏名フリガナ)) AND ((@IsNull_家族生年月日 = 1 AND [家族生年月日] IS NULL) OR"& _ 
                " ([家族生年月日] = @Original_家族生年月日)) AND ((@IsNull_扶養義務の有無 = 1 AND [扶養義務の有"& _ 
                "無] IS NULL) OR ([扶養義務の有無] = @Original_扶養義務の有無)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 社員番"& _ 
                "号, 明細コード, 年月日, 続柄, 家族氏名, 家族氏名フリガナ, 家族生年月日, 扶養義務の有無 FROM T家"& _ 
                "族個人情報マスター WHERE (明細コード = @明細コード)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 6 carry the new values from the Current version, in the same order as
            ' the insert command's parameters.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@続柄", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "続柄", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@家族氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@家族氏名フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@家族生年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族生年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@扶養義務の有無", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扶養義務の有無", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Indexes 7 to 20 carry the original values and IsNull flags for the WHERE clause.
            ' They are laid out like the delete command's parameters 0 to 13, shifted by 7.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_明細コード", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "明細コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_年月日", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年月日", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年月日", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_続柄", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "続柄", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_続柄", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "続柄", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_家族氏名", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_家族氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_家族氏名フリガナ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名フリガナ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_家族氏名フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族氏名フリガナ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_家族生年月日", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族生年月日", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_家族生年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "家族生年月日", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_扶養義務の有無", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扶養義務の有無", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_扶養義務の有無", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "扶養義務の有無", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 21 is read only by the trailing SELECT. Its explicit size of 4 is the byte
            ' width of an Int.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@明細コード", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "明細コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string comes from the application settings, and the connection is not
            ' opened here.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.VisualBasic人事システム.My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the bound 0 is the upper index, so this array holds exactly one
            ' command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The query has no WHERE clause, so Fill and GetData load the whole table every time.
            Me._commandCollection(0).CommandText = "SELECT 社員番号, 明細コード, 年月日, 続柄, 家族氏名, 家族氏名フリガナ, 家族生年月日, 扶養義務の有"& _ 
                "無 FROM dbo.T家族個人情報マスター"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the table's rows into a caller-supplied typed table and returns the row count
        ''' reported by Adapter.Fill. Adapter.Fill opens the connection when it is closed and closes
        ''' it again afterwards, leaving an already open connection open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T家族個人情報マスターDataTable) As Integer
            ' The select command is reassigned on every call, so the adapter runs the unfiltered
            ' query even if its SelectCommand was changed through Adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill False, rows are added to those already present. If the table
            ' has a primary key, incoming rows with matching keys refresh the existing rows
            ' instead of duplicating them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new typed table holding every row. ClearBeforeFill plays no part here because
        ''' the table starts empty, and the row count from Fill is discarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.T家族個人情報マスターDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.T家族個人情報マスターDataTable = New __VisualBasic人事システム_SQLDataSet.T家族個人情報マスターDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends each added, modified and deleted row of the table through the insert, update and
        ''' delete commands and returns how many rows were saved. When an update or delete affects
        ''' no row, for example because the original values no longer match, the adapter throws
        ''' DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T家族個人情報マスターDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves the changes in the dataset's table named T家族個人情報マスター, with the same commands and
        ''' concurrency behaviour as the table overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As __VisualBasic人事システム_SQLDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "T家族個人情報マスター")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array so it follows the same path as the array
        ''' overload; an unchanged row runs no command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves only the given rows rather than a whole table, with the same concurrency checks,
        ''' and returns how many were saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one row by passing its original column values straight to the delete command,
        ''' without a DataTable, and returns the row count the statement reports. A Nothing string
        ''' or a date without a value stands for a NULL column, and a result of 0 means no row had
        ''' exactly these values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_社員番号 As String, ByVal Original_明細コード As Integer, ByVal Original_年月日 As Global.System.Nullable(Of Date), ByVal Original_続柄 As String, ByVal Original_家族氏名 As String, ByVal Original_家族氏名フリガナ As String, ByVal Original_家族生年月日 As Global.System.Nullable(Of Date), ByVal Original_扶養義務の有無 As String) As Integer
            ' 社員番号 has no IsNull pair in the WHERE clause, so a missing value cannot be expressed
            ' and is rejected before any parameter is set.
            If (Original_社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_社員番号")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_社員番号,String)
            End If
            ' 明細コード is a non-nullable Integer, so it is assigned without a null check.
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_明細コード,Integer)
            ' Each nullable column sets its flag and value parameters together. For example,
            ' Original_年月日 without a value gives parameter 2 = 1 and parameter 3 = DBNull, so only
            ' rows whose 年月日 IS NULL match; with a value, parameter 2 = 0 and the date is
            ' compared.
            If (Original_年月日.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' String columns test Is Nothing instead of HasValue, and Nothing selects the IS NULL
            ' branch of the WHERE clause.
            If (Original_続柄 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_続柄,String)
            End If
            If (Original_家族氏名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_家族氏名,String)
            End If
            If (Original_家族氏名フリガナ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_家族氏名フリガナ,String)
            End If
            If (Original_家族生年月日.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_家族生年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_扶養義務の有無 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_扶養義務の有無,String)
            End If
            ' The state is recorded before opening so the Finally block can restore it. A
            ' connection the caller already opened, for instance to run a transaction, stays open
            ' after this call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Testing the Open bit rather than equality avoids opening a second time a connection
            ' that is open and also executing or fetching.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' The return value is the number of rows the DELETE removed, and it is 0 when the
                ' row was changed or removed by someone else.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was Closed before the call is closed here. The block runs
                ' whether ExecuteNonQuery succeeds or throws, so a failed delete does not leave
                ' open a connection this method opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Adds one row from plain values and returns the row count reported by ExecuteNonQuery.
        ''' 明細コード is not an argument because the database assigns it, and ExecuteNonQuery discards
        ''' the trailing SELECT's result, so the new 明細コード is not passed back to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal 社員番号 As String, ByVal 年月日 As Global.System.Nullable(Of Date), ByVal 続柄 As String, ByVal 家族氏名 As String, ByVal 家族氏名フリガナ As String, ByVal 家族生年月日 As Global.System.Nullable(Of Date), ByVal 扶養義務の有無 As String) As Integer
            ' 社員番号 is required; each other argument is sent as DBNull when it is Nothing or has no
            ' value.
            If (社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("社員番号")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(社員番号,String)
            End If
            ' Insert values need no IsNull flag, because a DBNull value is simply stored as NULL.
            If (年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (続柄 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(続柄,String)
            End If
            If (家族氏名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(家族氏名,String)
            End If
            If (家族氏名フリガナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(家族氏名フリガナ,String)
            End If
            If (家族生年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(家族生年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (扶養義務の有無 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(扶養義務の有無,String)
            End If
            ' The connection handling matches Delete: open only when closed, and close afterwards
            ' only if this method opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Updates one row from explicit new and original values and returns the count reported by
        ''' ExecuteNonQuery. The row changes only if all original values still match, so 0 means the
        ''' row was altered or deleted since it was read. The final 明細コード feeds the trailing SELECT,
        ''' whose result ExecuteNonQuery discards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal 社員番号 As String, ByVal 年月日 As Global.System.Nullable(Of Date), ByVal 続柄 As String, ByVal 家族氏名 As String, ByVal 家族氏名フリガナ As String, ByVal 家族生年月日 As Global.System.Nullable(Of Date), ByVal 扶養義務の有無 As String, ByVal Original_社員番号 As String, ByVal Original_明細コード As Integer, ByVal Original_年月日 As Global.System.Nullable(Of Date), ByVal Original_続柄 As String, ByVal Original_家族氏名 As String, ByVal Original_家族氏名フリガナ As String, ByVal Original_家族生年月日 As Global.System.Nullable(Of Date), ByVal Original_扶養義務の有無 As String, ByVal 明細コード As Integer) As Integer
            ' Parameters 0 to 6 take the new values, and a Nothing string or an empty Nullable(Of
            ' Date) is written as NULL. The exception is 社員番号, which must be supplied.
            If (社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("社員番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(社員番号,String)
            End If
            If (年月日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(年月日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (続柄 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(続柄,String)
            End If
            If (家族氏名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(家族氏名,String)
            End If
            If (家族氏名フリガナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(家族氏名フリガナ,String)
            End If
            If (家族生年月日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(家族生年月日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (扶養義務の有無 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(扶養義務の有無,String)
            End If
            ' From here the original values fill parameters 7 to 20, following the same flag and
            ' value pattern as Delete.
            If (Original_社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_社員番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_社員番号,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_明細コード,Integer)
            ' For example, Original_年月日 holding a date sets parameter 9 to 0 and parameter 10 to
            ' that date, so the WHERE clause compares [年月日] with it.
            If (Original_年月日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_年月日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_続柄 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_続柄,String)
            End If
            If (Original_家族氏名 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_家族氏名,String)
            End If
            If (Original_家族氏名フリガナ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_家族氏名フリガナ,String)
            End If
            If (Original_家族生年月日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_家族生年月日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_扶養義務の有無 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_扶養義務の有無,String)
            End If
            ' Only the trailing SELECT reads parameter 21.
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(明細コード,Integer)
            ' The connection handling matches Delete and Insert: open only when closed, and
            ' restore the closed state afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The return value counts the rows changed by the UPDATE; 0 means the original
                ' values matched no row.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Overload for callers that do not change 明細コード. It forwards Original_明細コード as the final
        ''' 明細コード argument, so the SELECT after the UPDATE looks up the same key the WHERE clause
        ''' matched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal 社員番号 As String, ByVal 年月日 As Global.System.Nullable(Of Date), ByVal 続柄 As String, ByVal 家族氏名 As String, ByVal 家族氏名フリガナ As String, ByVal 家族生年月日 As Global.System.Nullable(Of Date), ByVal 扶養義務の有無 As String, ByVal Original_社員番号 As String, ByVal Original_明細コード As Integer, ByVal Original_年月日 As Global.System.Nullable(Of Date), ByVal Original_続柄 As String, ByVal Original_家族氏名 As String, ByVal Original_家族氏名フリガナ As String, ByVal Original_家族生年月日 As Global.System.Nullable(Of Date), ByVal Original_扶養義務の有無 As String) As Integer
            Return Me.Update(社員番号, 年月日, 続柄, 家族氏名, 家族氏名フリガナ, 家族生年月日, 扶養義務の有無, Original_社員番号, Original_明細コード, Original_年月日, Original_続柄, Original_家族氏名, Original_家族氏名フリガナ, Original_家族生年月日, Original_扶養義務の有無, Original_明細コード)
        End Function
    End Class
    
End Namespace
