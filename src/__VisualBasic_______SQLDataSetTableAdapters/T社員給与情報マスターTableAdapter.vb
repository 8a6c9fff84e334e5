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
    Partial Public Class T社員給与情報マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The adapter holds the table mapping plus the insert, update and delete commands, and it
        ''' is built only on first use through the Adapter property, never in the constructor. Its
        ''' SelectCommand is not set when it is created. Fill and GetData reassign it from
        ''' CommandCollection(0) on every call, so any other SelectCommand put on the adapter is
        ''' overwritten at the next read. Because the field is declared WithEvents, a Handles clause
        ''' in this class can attach to the adapter's RowUpdating and RowUpdated events without an
        ''' explicit AddHandler call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Every command this class creates shares this one connection: the three adapter commands
        ''' and the single select command each read it through the Connection property while they
        ''' are being initialized. The field stays Nothing until the Connection getter first runs
        ''' InitConnection. Only the Connection setter replaces it, and that setter also pushes the
        ''' new object into each command that already exists. Nothing in this class opens or closes
        ''' the connection itself; the adapter's Fill and Update calls open a closed connection for
        ''' the duration of the call and close it again afterwards.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the transaction last passed to the Transaction setter, or Nothing when none was
        ''' set, in which case each command runs on its own without an explicit transaction. The
        ''' field alone has no effect on execution. The setter is what copies it onto every command,
        ''' so writing the field directly would leave the commands unaware of it.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the commands used for reading. InitCommandCollection gives the array exactly one
        ''' element (upper bound 0), and index 0 holds the unfiltered SELECT that both Fill and
        ''' GetData use. It is created lazily through the CommandCollection property, so the
        ''' Connection and Transaction setters, which both loop over it, always see fully built
        ''' commands.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Only Fill reads this flag. Boolean fields start as False, so the constructor's
        ''' assignment is what makes clearing the default behaviour. GetData ignores the flag
        ''' because it always fills a new, empty table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Runs only the Component base constructor. No connection, adapter or command is
            ' created here, so constructing an instance neither reads the application settings nor
            ' touches the database. The property getters build everything else lazily on first
            ' access.
            MyBase.New
            ' Sets the value through the property rather than the field. With True, each Fill call
            ' empties the target table before loading, so repeated fills replace the rows instead
            ' of accumulating copies of them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first access builds the adapter. InitAdapter reads Me.Connection once for
                ' each of its three commands, so this single check can also cause InitConnection
                ' to run and the connection string to be read from the settings.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                ' By this point the field is never Nothing, because the first statement of
                ' InitAdapter assigns a new SqlDataAdapter. Callers such as the Transaction setter
                ' therefore always get a usable adapter from this getter.
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Lazy creation: the first read builds a connection from the application settings,
                ' and later reads return that same object. All commands therefore share one
                ' SqlConnection until the setter replaces it.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field must be written before anything else. If the adapter does not exist
                ' yet, the read of Me.Adapter on the next line runs InitAdapter, which asks
                ' Me.Connection for each command and so receives this new value instead of
                ' building a connection from settings. The same applies to CommandCollection
                ' further down. Example: on a new instance, setting Connection to c first stores
                ' c. InitAdapter then creates the delete, insert and update commands already bound
                ' to c, and the assignments below set c on them a second time.
                Me._connection = value
                ' Each adapter command is checked and rebound separately. The adapter's
                ' SelectCommand is not handled here, because Fill and GetData copy it from
                ' CommandCollection(0), which the loop below rebinds. Any transaction set earlier
                ' stays attached to the commands. SqlClient refuses to execute a command whose
                ' transaction belongs to a different connection, so Transaction must also be
                ' reassigned or cleared when the new connection does not own it.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks every select command. With the single element that InitCommandCollection
                ' builds, the body runs once, for i = 0, and the loop stops when i reaches Length
                ' 1. Reading CommandCollection here also creates the array if it does not exist
                ' yet, already bound to the new connection because the field was updated first.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Skips empty slots, so this setter keeps working even if the array gains
                    ' entries that are not all filled. The Transaction setter instead relies on
                    ' InitCommandCollection filling every slot.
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
                ' No lazy creation happens here. The value is Nothing until a caller assigns one,
                ' and reading it builds neither the adapter nor the commands.
                Return Me._transaction
            End Get
            Set
                ' Stored first, so that the loop and the three adapter assignments below all use
                ' the same object. Assigning Nothing detaches every command from any transaction.
                ' The transaction passed in should come from this class's Connection, because
                ' SqlClient rejects a command whose connection and transaction do not belong
                ' together.
                Me._transaction = value
                Dim i As Integer = 0
                ' Reading CommandCollection builds the one select command if needed.
                ' InitCommandCollection always fills its single slot, so the element is
                ' dereferenced without a Nothing check. With Length 1, the body runs only for i =
                ' 0.
                Do While (i < Me.CommandCollection.Length)
                    ' After this assignment, a Fill or GetData call runs its SELECT inside the
                    ' same transaction as later inserts, updates and deletes. Reads and writes
                    ' issued between the caller's Begin and Commit are therefore seen consistently
                    ' by that transaction.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter creates the adapter and its delete, insert and update
                ' commands on first read, so these checks pass once initialization has run. Each
                ' command then receives the same transaction as the select command, which lets one
                ' Update call commit or roll back as a unit together with other work the caller
                ' does on that transaction.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    ' The delete command is given the transaction first, then the insert and
                    ' update commands below. The order has no effect, because no command runs
                    ' during the setter.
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
                ' Lazy: the first read builds the array and its SELECT command and binds the
                ' command to Me.Connection, which may in turn create the connection from settings.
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
                ' Public so callers can choose appending. With False, Fill loads into the table
                ' without emptying it first.
                Return Me._clearBeforeFill
            End Get
            Set
                ' The new value takes effect at the next Fill call only; changing it leaves rows
                ' already in the table untouched.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' Creates the adapter before configuring it, because all the following statements
            ' write to Me._adapter directly. Once this field is set, a later read of the Adapter
            ' property skips this method.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' A data adapter names the first result set it reads "Table" by default. This mapping
            ' ties that source name to the DataTable named T社員給与情報マスター, so that Fill and Update
            ' resolve the column list below for it.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T社員給与情報マスター"
            ' Each of the 94 column mappings pairs a result column with a DataTable column of the
            ' identical name: 社員番号, 年度, 月分, the 基本給 pair, twenty 手当 pairs, twenty 控除 pairs and
            ' nine trailing columns. Because source and target names match, the list does not
            ' rename anything. If a DataTable column were ever renamed, its entry here would need
            ' the same change so the pairing still holds during Fill and when parameter values are
            ' read for Update.
            tableMapping.ColumnMappings.Add("社員番号", "社員番号")
            tableMapping.ColumnMappings.Add("年度", "年度")
            tableMapping.ColumnMappings.Add("月分", "月分")
            ' The pairing of a plain name with a 金額 name starts here and recurs in the 手当 and 控除
            ' blocks. In every such pair, the parameters below send the plain name as NVarChar and
            ' the 金額 name as Int.
            tableMapping.ColumnMappings.Add("基本給", "基本給")
            tableMapping.ColumnMappings.Add("基本給金額", "基本給金額")
            ' Twenty 手当 pairs follow, forty mappings in all, numbered with full-width digits from
            ' １ to ２０. These names have to match the DataTable columns character for character; a
            ' half-width 10 typed in place of １０ would be a different, unmapped name.
            tableMapping.ColumnMappings.Add("手当１", "手当１")
            tableMapping.ColumnMappings.Add("手当１金額", "手当１金額")
            tableMapping.ColumnMappings.Add("手当２", "手当２")
            tableMapping.ColumnMappings.Add("手当２金額", "手当２金額")
            tableMapping.ColumnMappings.Add("手当３", "手当３")
            tableMapping.ColumnMappings.Add("手当３金額", "手当３金額")
            tableMapping.ColumnMappings.Add("手当４", "手当４")
            tableMapping.ColumnMappings.Add("手当４金額", "手当４金額")
            tableMapping.ColumnMappings.Add("手当５", "手当５")
            tableMapping.ColumnMappings.Add("手当５金額", "手当５金額")
            tableMapping.ColumnMappings.Add("手当６", "手当６")
            tableMapping.ColumnMappings.Add("手当６金額", "手当６金額")
            tableMapping.ColumnMappings.Add("手当７", "手当７")
            tableMapping.ColumnMappings.Add("手当７金額", "手当７金額")
            tableMapping.ColumnMappings.Add("手当８", "手当８")
            tableMapping.ColumnMappings.Add("手当８金額", "手当８金額")
            tableMapping.ColumnMappings.Add("手当９", "手当９")
            tableMapping.ColumnMappings.Add("手当９金額", "手当９金額")
            tableMapping.ColumnMappings.Add("手当１０", "手当１０")
            tableMapping.ColumnMappings.Add("手当１０金額", "手当１０金額")
            tableMapping.ColumnMappings.Add("手当１１", "手当１１")
            tableMapping.ColumnMappings.Add("手当１１金額", "手当１１金額")
            tableMapping.ColumnMappings.Add("手当１２", "手当１２")
            tableMapping.ColumnMappings.Add("手当１２金額", "手当１２金額")
            tableMapping.ColumnMappings.Add("手当１３", "手当１３")
            tableMapping.ColumnMappings.Add("手当１３金額", "手当１３金額")
            tableMapping.ColumnMappings.Add("手当１４", "手当１４")
            tableMapping.ColumnMappings.Add("手当１４金額", "手当１４金額")
            tableMapping.ColumnMappings.Add("手当１５", "手当１５")
            tableMapping.ColumnMappings.Add("手当１５金額", "手当１５金額")
            tableMapping.ColumnMappings.Add("手当１６", "手当１６")
            tableMapping.ColumnMappings.Add("手当１６金額", "手当１６金額")
            tableMapping.ColumnMappings.Add("手当１７", "手当１７")
            tableMapping.ColumnMappings.Add("手当１７金額", "手当１７金額")
            tableMapping.ColumnMappings.Add("手当１８", "手当１８")
            tableMapping.ColumnMappings.Add("手当１８金額", "手当１８金額")
            tableMapping.ColumnMappings.Add("手当１９", "手当１９")
            tableMapping.ColumnMappings.Add("手当１９金額", "手当１９金額")
            tableMapping.ColumnMappings.Add("手当２０", "手当２０")
            tableMapping.ColumnMappings.Add("手当２０金額", "手当２０金額")
            ' Twenty 控除 pairs follow with the same layout as the 手当 block: forty more mappings,
            ' again numbered in full-width digits.
            tableMapping.ColumnMappings.Add("控除１", "控除１")
            tableMapping.ColumnMappings.Add("控除１金額", "控除１金額")
            tableMapping.ColumnMappings.Add("控除２", "控除２")
            tableMapping.ColumnMappings.Add("控除２金額", "控除２金額")
            tableMapping.ColumnMappings.Add("控除３", "控除３")
            tableMapping.ColumnMappings.Add("控除３金額", "控除３金額")
            tableMapping.ColumnMappings.Add("控除４", "控除４")
            tableMapping.ColumnMappings.Add("控除４金額", "控除４金額")
            tableMapping.ColumnMappings.Add("控除５", "控除５")
            tableMapping.ColumnMappings.Add("控除５金額", "控除５金額")
            tableMapping.ColumnMappings.Add("控除６", "控除６")
            tableMapping.ColumnMappings.Add("控除６金額", "控除６金額")
            tableMapping.ColumnMappings.Add("控除７", "控除７")
            tableMapping.ColumnMappings.Add("控除７金額", "控除７金額")
            tableMapping.ColumnMappings.Add("控除８", "控除８")
            tableMapping.ColumnMappings.Add("控除８金額", "控除８金額")
            tableMapping.ColumnMappings.Add("控除９", "控除９")
            tableMapping.ColumnMappings.Add("控除９金額", "控除９金額")
            tableMapping.ColumnMappings.Add("控除１０", "控除１０")
            tableMapping.ColumnMappings.Add("控除１０金額", "控除１０金額")
            tableMapping.ColumnMappings.Add("控除１１", "控除１１")
            tableMapping.ColumnMappings.Add("控除１１金額", "控除１１金額")
            tableMapping.ColumnMappings.Add("控除１２", "控除１２")
            tableMapping.ColumnMappings.Add("控除１２金額", "控除１２金額")
            tableMapping.ColumnMappings.Add("控除１３", "控除１３")
            tableMapping.ColumnMappings.Add("控除１３金額", "控除１３金額")
            tableMapping.ColumnMappings.Add("控除１４", "控除１４")
            tableMapping.ColumnMappings.Add("控除１４金額", "控除１４金額")
            tableMapping.ColumnMappings.Add("控除１５", "控除１５")
            tableMapping.ColumnMappings.Add("控除１５金額", "控除１５金額")
            tableMapping.ColumnMappings.Add("控除１６", "控除１６")
            tableMapping.ColumnMappings.Add("控除１６金額", "控除１６金額")
            tableMapping.ColumnMappings.Add("控除１７", "控除１７")
            tableMapping.ColumnMappings.Add("控除１７金額", "控除１７金額")
            tableMapping.ColumnMappings.Add("控除１８", "控除１８")
            tableMapping.ColumnMappings.Add("控除１８金額", "控除１８金額")
            tableMapping.ColumnMappings.Add("控除１９", "控除１９")
            tableMapping.ColumnMappings.Add("控除１９金額", "控除１９金額")
            tableMapping.ColumnMappings.Add("控除２０", "控除２０")
            tableMapping.ColumnMappings.Add("控除２０金額", "控除２０金額")
            ' The nine remaining columns, from 銀行コード to 入力日, have no 金額 partner. All of them
            ' except 入力日 travel as NVarChar in the commands below; 入力日 travels as DateTime.
            tableMapping.ColumnMappings.Add("銀行コード", "銀行コード")
            tableMapping.ColumnMappings.Add("支店コード", "支店コード")
            tableMapping.ColumnMappings.Add("銀行支店コード代入用", "銀行支店コード代入用")
            tableMapping.ColumnMappings.Add("支店名代入用", "支店名代入用")
            tableMapping.ColumnMappings.Add("種", "種")
            tableMapping.ColumnMappings.Add("口座番号", "口座番号")
            tableMapping.ColumnMappings.Add("電話番号", "電話番号")
            tableMapping.ColumnMappings.Add("口座名義", "口座名義")
            tableMapping.ColumnMappings.Add("入力日", "入力日")
            ' The mapping is registered under DataSetTable T社員給与情報マスター. When Update receives a
            ' DataTable, the adapter looks up the mapping by that table's name, so the typed
            ' table's name and this string must stay identical for this mapping to be the one
            ' applied.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command removes a row only if every column still holds the value the row
            ' had when it was loaded. If another session changed or removed the row in the
            ' meantime, the adapter detects it because the command then affects no rows.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Me.Connection here may run InitConnection, so the first access to Adapter is
            ' also what first creates the connection. The Connection setter rebinds this command
            ' later if a new connection is assigned.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The WHERE clause matches 社員番号 directly against its original value. For each of the
            ' other 93 columns it accepts either "flag is 1 and the column IS NULL" or "the column
            ' equals the original value". The two branches are needed because, under default
            ' ANSI_NULLS, a comparison with NULL is never true. Example: if the original 手当１金額 was
            ' DBNull, @IsNull_手当１金額 is 1 and the IS NULL branch matches. If it was 5000, the flag
            ' is 0, the first branch fails, and [手当１金額] = 5000 must hold. If any column differs,
            ' nothing is deleted.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T社員給与情報マスター] WHERE (([社員番号] = @Original_社員番号) AND ((@IsNull_年度 = 1 AND [年度] IS NU"& _ 
                "LL) OR ([年度] = @Original_年度)) AND ((@IsNull_月分 = 1 AND [月分] IS NULL) OR ([月分] = @Original_月分)) AND ("& _ 
                "(@IsNull_基本給 = 1 AND [基本給] IS NULL) OR ([基本給] = @Original_基本給)) AND ((@IsNull_基本給金額 = 1 AND [基本給金額] "& _ 
                "IS NULL) OR ([基本給金額] = @Original_基本給金額)) AND ((@IsNull_手当１ = 1 AND [手当１] IS NULL) OR ([手当１] = @Origi"& _ 
                "nal_手当１)) AND ((@IsNull_手当１金額 = 1 AND [手当１金額] IS NULL) OR ([手当１金額] = @Original_手当１金額)) AND ((@IsNull"& _ 
                "_手当２ = 1 AND [手当２] IS NULL) OR ([手当２] = @Original_手当２)) AND ((@IsNull_手当２金額 = 1 AND [手当２金額] IS NULL)"& _ 
                " OR ([手当２金額] = @Original_手当２金額)) AND ((@IsNull_手当３ = 1 AND [手当３] IS NULL) OR ([手当３] = @Original_手当３)"& _ 
                ") AND ((@IsNull_手当３金額 = 1 AND [手当３金額] IS NULL) OR ([手当３金額] = @Original_手当３金額)) AND ((@IsNull_手当４ = 1"& _ 
                " AND [手当４] IS NULL) OR ([手当４] = @Original_手当４)) AND ((@IsNull_手当４金額 = 1 AND [手当４金額] IS NULL) OR ([手当"& _ 
                "４金額] = @Original_手当４金額)) AND ((@IsNull_手当５ = 1 AND [手当５] IS NULL) OR ([手当５] = @Original_手当５)) AND (("& _ 
                "@IsNull_手当５金額 = 1 AND [手当５金額] IS NULL) OR ([手当５金額] = @Original_手当５金額)) AND ((@IsNull_手当６ = 1 AND [手当"& _ 
                "６] IS NULL) OR ([手当６] = @Original_手当６)) AND ((@IsNull_手当６金額 = 1 AND [手当６金額] IS NULL) OR ([手当６金額] = @"& _ 
                "Original_手当６金額)) AND ((@IsNull_手当７ = 1 AND [手当７] IS NULL) OR ([手当７] = @Original_手当７)) AND ((@IsNull_"& _ 
                "手当７金額 = 1 AND [手当７金額] IS NULL) OR ([手当７金額] = @Original_手当７金額)) AND ((@IsNull_手当８ = 1 AND [手当８] IS NU"& _ 
                "LL) OR ([手当８] = @Original_手当８)) AND ((@IsNull_手当８金額 = 1 AND [手当８金額] IS NULL) OR ([手当８金額] = @Original"& _ 
                "_手当８金額)) AND ((@IsNull_手当９ = 1 AND [手当９] IS NULL) OR ([手当９] = @Original_手当９)) AND ((@IsNull_手当９金額 = "& _ 
                "1 AND [手当９金額] IS NULL) OR ([手当９金額] = @Original_手当９金額)) AND ((@IsNull_手当１０ = 1 AND [手当１０] IS NULL) OR"& _ 
                " ([手当１０] = @Original_手当１０)) AND ((@IsNull_手当１０金額 = 1 AND [手当１０金額] IS NULL) OR ([手当１０金額] = @Original_"& _ 
                "手当１０金額)) AND ((@IsNull_手当１１ = 1 AND [手当１１] IS NULL) OR ([手当１１] = @Original_手当１１)) AND ((@IsNull_手当１１"& _ 
                "金額 = 1 AND [手当１１金額] IS NULL) OR ([手当１１金額] = @Original_手当１１金額)) AND ((@IsNull_手当１２ = 1 AND [手当１２] IS "& _ 
                "NULL) OR ([手当１２] = @Original_手当１２)) AND ((@IsNull_手当１２金額 = 1 AND [手当１２金額] IS NULL) OR ([手当１２金額] = @O"& _ 
                "riginal_手当１２金額)) AND ((@IsNull_手当１３ = 1 AND [手当１３] IS NULL) OR ([手当１３] = @Original_手当１３)) AND ((@IsN"& _ 
                "ull_手当１３金額 = 1 AND [手当１３金額] IS NULL) OR ([手当１３金額] = @Original_手当１３金額)) AND ((@IsNull_手当１４ = 1 AND [手"& _ 
                "当１４] IS NULL) OR ([手当１４] = @Original_手当１４)) AND ((@IsNull_手当１４金額 = 1 AND [手当１４金額] IS NULL) OR ([手当１４"& _ 
                "金額] = @Original_手当１４金額)) AND ((@IsNull_手当１５ = 1 AND [手当１５] IS NULL) OR ([手当１５] = @Original_手当１５)) AN"& _ 
                "D ((@IsNull_手当１５金額 = 1 AND [手当１５金額] IS NULL) OR ([手当１５金額] = @Original_手当１５金額)) AND ((@IsNull_手当１６ = "& _ 
                "1 AND [手当１６] IS NULL) OR ([手当１６] = @Original_手当１６)) AND ((@IsNull_手当１６金額 = 1 AND [手当１６金額] IS NULL) O"& _ 
                "R ([手当１６金額] = @Original_手当１６金額)) AND ((@IsNull_手当１７ = 1 AND [手当１７] IS NULL) OR ([手当１７] = @Original_手"& _ 
                "当１７)) AND ((@IsNull_手当１７金額 = 1 AND [手当１７金額] IS NULL) OR ([手当１７金額] = @Original_手当１７金額)) AND ((@IsNull"& _ 
                "_手当１８ = 1 AND [手当１８] IS NULL) OR ([手当１８] = @Original_手当１８)) AND ((@IsNull_手当１８金額 = 1 AND [手当１８金額] IS"& _ 
                " NULL) OR ([手当１８金額] = @Original_手当１８金額)) AND ((@IsNull_手当１９ = 1 AND [手当１９] IS NULL) OR ([手当１９] = @Or"& _ 
                "iginal_手当１９)) AND ((@IsNull_手当１９金額 = 1 AND [手当１９金額] IS NULL) OR ([手当１９金額] = @Original_手当１９金額)) AND ("& _ 
                "(@IsNull_手当２０ = 1 AND [手当２０] IS NULL) OR ([手当２０] = @Original_手当２０)) AND ((@IsNull_手当２０金額 = 1 AND [手当"& _ 
                "２０金額] IS NULL) OR ([手当２０金額] = @Original_手当２０金額)) AND ((@IsNull_控除１ = 1 AND [控除１] IS NULL) OR ([控除１] "& _ 
                "= @Original_控除１)) AND ((@IsNull_控除１金額 = 1 AND [控除１金額] IS NULL) OR ([控除１金額] = @Original_控除１金額)) AND ("& _ 
                "(@IsNull_控除２ = 1 AND [控除２] IS NULL) OR ([控除２] = @Original_控除２)) AND ((@IsNull_控除２金額 = 1 AND [控除２金額] "& _ 
                "IS NULL) OR ([控除２金額] = @Original_控除２金額)) AND ((@IsNull_控除３ = 1 AND [控除３] IS NULL) OR ([控除３] = @Origi"& _ 
                "nal_控除３)) AND ((@IsNull_控除３金額 = 1 AND [控除３金額] IS NULL) OR ([控除３金額] = @Original_控除３金額)) AND ((@IsNull"& _ 
                "_控除４ = 1 AND [控除４] IS NULL) OR ([控除４] = @Original_控除４)) AND ((@IsNull_控除４金額 = 1 AND [控除４金額] IS NULL)"& _ 
                " OR ([控除４金額] = @Original_控除４金額)) AND ((@IsNull_控除５ = 1 AND [控除５] IS NULL) OR ([控除５] = @Original_控除５)"& _ 
                ") AND ((@IsNull_控除５金額 = 1 AND [控除５金額] IS NULL) OR ([控除５金額] = @Original_控除５金額)) AND ((@IsNull_控除６ = 1"& _ 
                " AND [控除６] IS NULL) OR ([控除６] = @Original_控除６)) AND ((@IsNull_控除６金額 = 1 AND [控除６金額] IS NULL) OR ([控除"& _ 
                "６金額] = @Original_控除６金額)) AND ((@IsNull_控除７ = 1 AND [控除７] IS NULL) OR ([控除７] = @Original_控除７)) AND (("& _ 
                "@IsNull_控除７金額 = 1 AND [控除７金額] IS NULL) OR ([控除７金額] = @Original_控除７金額)) AND ((@IsNull_控除８ = 1 AND [控除"& _ 
                "８] IS NULL) OR ([控除８] = @Original_控除８)) AND ((@IsNull_控除８金額 = 1 AND [控除８金額] IS NULL) OR ([控除８金額] = @"& _ 
                "Original_控除８金額)) AND ((@IsNull_控除９ = 1 AND [控除９] IS NULL) OR ([控除９] = @Original_控除９)) AND ((@IsNull_"& _ 
                "控除９金額 = 1 AND [控除９金額] IS NULL) OR ([控除９金額] = @Original_控除９金額)) AND ((@IsNull_控除１０ = 1 AND [控除１０] IS "& _ 
                "NULL) OR ([控除１０] = @Original_控除１０)) AND ((@IsNull_控除１０金額 = 1 AND [控除１０金額] IS NULL) OR ([控除１０金額] = @O"& _ 
                "riginal_控除１０金額)) AND ((@IsNull_控除１１ = 1 AND [控除１１] IS NULL) OR ([控除１１] = @Original_控除１１)) AND ((@IsN"& _ 
                "ull_控除１１金額 = 1 AND [控除１１金額] IS NULL) OR ([控除１１金額] = @Original_控除１１金額)) AND ((@IsNull_控除１２ = 1 AND [控"& _ 
                "除１２] IS NULL) OR ([控除１２] = @Original_控除１２)) AND ((@IsNull_控除１２金額 = 1 AND [控除１２金額] IS NULL) OR ([控除１２"& _ 
                "金額] = @Original_控除１２金額)) AND ((@IsNull_控除１３ = 1 AND [控除１３] IS NULL) OR ([控除１３] = @Original_控除１３)) AN"& _ 
                "D ((@IsNull_控除１３金額 = 1 AND [控除１３金額] IS NULL) OR ([控除１３金額] = @Original_控除１３金額)) AND ((@IsNull_控除１４ = "& _ 
                "1 AND [控除１４] IS NULL) OR ([控除１４] = @Original_控除１４)) AND ((@IsNull_控除１４金額 = 1 AND [控除１４金額] IS NULL) O"& _ 
                "R ([控除１４金額] = @Original_控除１４金額)) AND ((@IsNull_控除１５ = 1 AND [控除１５] IS NULL) OR ([控除１５] = @Original_控"& _ 
                "除１５)) AND ((@IsNull_控除１５金額 = 1 AND [控除１５金額] IS NULL) OR ([控除１５金額] = @Original_控除１５金額)) AND ((@IsNull"& _ 
                "_控除１６ = 1 AND [控除１６] IS NULL) OR ([控除１６] = @Original_控除１６)) AND ((@IsNull_控除１６金額 = 1 AND [控除１６金額] IS"& _ 
                " NULL) OR ([控除１６金額] = @Original_控除１６金額)) AND ((@IsNull_控除１７ = 1 AND [控除１７] IS NULL) OR ([控除１７] = @Or"& _ 
                "iginal_控除１７)) AND ((@IsNull_控除１７金額 = 1 AND [控除１７金額] IS NULL) OR ([控除１７金額] = @Original_控除１７金額)) AND ("& _ 
                "(@IsNull_控除１８ = 1 AND [控除１８] IS NULL) OR ([控除１８] = @Original_控除１８)) AND ((@IsNull_控除１８金額 = 1 AND [控除"& _ 
                "１８金額] IS NULL) OR ([控除１８金額] = @Original_控除１８金額)) AND ((@IsNull_控除１９ = 1 AND [控除１９] IS NULL) OR ([控除１"& _ 
                "９] = @Original_控除１９)) AND ((@IsNull_控除１９金額 = 1 AND [控除１９金額] IS NULL) OR ([控除１９金額] = @Original_控除１９金額"& _ 
                ")) AND ((@IsNull_控除２０ = 1 AND [控除２０] IS NULL) OR ([控除２０] = @Original_控除２０)) AND ((@IsNull_控除２０金額 = 1"& _ 
                " AND [控除２０金額] IS NULL) OR ([控除２０金額] = @Original_控除２０金額)) AND ((@IsNull_銀行コード = 1 AND [銀行コード] IS NULL"& _ 
                ") OR ([銀行コード] = @Original_銀行コード)) AND ((@IsNull_支店コード = 1 AND [支店コード] IS NULL) OR ([支店コード] = @Origin"& _ 
                "al_支店コード)) AND ((@IsNull_銀行支店コード代入用 = 1 AND [銀行支店コード代入用] IS NULL) OR ([銀行支店コード代入用] = @Original_銀行支店コ"& _ 
                "ード代入用)) AND ((@IsNull_支店名代入用 = 1 AND [支店名代入用] IS NULL) OR ([支店名代入用] = @Original_支店名代入用)) AND ((@IsNu"& _ 
                "ll_種 = 1 AND [種] IS NULL) OR ([種] = @Original_種)) AND ((@IsNull_口座番号 = 1 AND [口座番号] IS NULL) OR ([口座"& _ 
                "番号] = @Original_口座番号)) AND ((@IsNull_電話番号 = 1 AND [電話番号] IS NULL) OR ([電話番号] = @Original_電話番号)) AND "& _ 
                "((@IsNull_口座名義 = 1 AND [口座名義] IS NULL) OR ([口座名義] = @Original_口座名義)) AND ((@IsNull_入力日 = 1 AND [入力日]"& _ 
                " IS NULL) OR ([入力日] = @Original_入力日)))"
            ' Text marks the string as a literal SQL batch rather than a stored procedure name.
            ' The adapter binds the parameters below by the @names used in that text, not by their
            ' position.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' 社員番号 has no IsNull partner, so the WHERE clause compares it only with "=". A row
            ' whose loaded 社員番号 is null therefore matches nothing, and the delete affects zero
            ' rows. The value is taken from the row's Original version, so a 社員番号 edited before
            ' the row was deleted still finds the database row by its old value. Size 0 lets
            ' SqlClient size the NVarChar from the value itself.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The IsNull flags are Int parameters with sourceColumnNullMapping set to True.
            ' Instead of the column's value, the adapter sends 1 when the row's original 年度 is
            ' DBNull and 0 otherwise, and that flag drives the IS NULL branch of the matching
            ' condition in the SQL text.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_年度", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年度", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 年度 is sent as SmallInt, so the original value must fit in the range -32768 to 32767.
            ' The comparison uses the value as loaded, not any value edited since.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_年度", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年度", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_月分", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "月分", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 月分 is compared as NVarChar text, so the match is on the string form. Whether
            ' differences such as letter case count as a mismatch is decided by the column's
            ' collation on the server.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_月分", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "月分", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_基本給", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 基本給 is sent as NVarChar while its partner 基本給金額 is sent as Int. Each column of the
            ' pair has its own IsNull flag, because either can be null independently of the other.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_基本給", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_基本給金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Int accepts -2147483648 to 2147483647. An original amount such as 250000 is sent
            ' unchanged and compared with "=", so any later change to that column in the database
            ' makes this delete miss.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_基本給金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' From here the 手当 pattern repeats twenty times. For each number n there is a flag and
            ' an Original value for 手当n (NVarChar), then a flag and an Original value for 手当n金額
            ' (Int): four parameters per number, eighty in all.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Trace for one amount column: an original 手当１金額 of 0 gives flag 0 and value 0, so the
            ' row matches only if the stored value is 0, not if it is NULL. Zero and null count as
            ' different values throughout these conditions.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' From 手当１０ onwards the names carry two full-width digits. Each parameter name must
            ' equal the one in the SQL text character for character, or the server reports an
            ' undeclared variable when the command runs.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 手当２０ ends the 手当 block. The count of twenty is written out separately in the SQL
            ' texts, the column mappings and each command's parameters, so the block has the same
            ' length in all of them and any change to it has to be made everywhere.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The 控除 block begins with the same four-parameter layout per number: a flag and an
            ' Original value for 控除n as NVarChar, then a flag and an Original value for 控除n金額 as
            ' Int.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The Original version is what the row held after Fill or after its last
            ' AcceptChanges. Update calls AcceptChanges on each row it saves, so a later delete of
            ' the same row compares against the values written by that save rather than those
            ' first loaded.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 控除２０金額 closes the 控除 block. At this point 1 key parameter plus 2 × 80 parameters for
            ' the 手当 and 控除 pairs have been added, together with the 基本給, 年度 and 月分 pairs before
            ' them.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The bank-related columns are compared as NVarChar strings, so the text must match
            ' exactly under the column's collation. A stored "012" and an original "12", for
            ' example, are different values and the delete would miss.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行コード", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店コード", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' 銀行支店コード代入用 and 支店名代入用 get the same flag and original-value pair as every other
            ' nullable column. Nothing in this command treats them differently from the rest.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行支店コード代入用", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行支店コード代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店名代入用", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店名代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' 種 follows the same pattern; its flag is 1 only when the loaded value was DBNull, and
            ' the value is then sent as NULL beside it.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_種", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "種", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_種", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "種", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_口座番号", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' 電話番号 is matched as text like the other NVarChar columns. A change made elsewhere to
            ' any single character of it makes this delete affect no rows.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_電話番号", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_口座名義", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The last flag, for 入力日. With all 93 flags and the key, the delete command carries
            ' 187 parameters, and every one of them is read from the Original version.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_入力日", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 入力日 is compared with "=" as DateTime, so the stored value must equal the loaded
            ' value at the precision the column keeps. A change to the time part made by another
            ' session is enough to make the delete miss.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_入力日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert command is built next. It writes the row's current values, and unlike the
            ' delete command it carries no original-value check, because a new row has nothing to
            ' compare against.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The insert command is bound to the same shared connection as the delete command; the
            ' Connection and Transaction setters later rebind it along with the others.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Two statements separated by ";" and a CR LF pair. The INSERT writes all 94 columns
            ' from the row's current values, then the SELECT reads back the row whose 社員番号 equals
            ' the value just inserted. The command's UpdatedRowSource keeps its default of Both,
            ' so the adapter copies the first returned row into the DataRow. Values altered on the
            ' server, for example by a trigger, therefore appear in the table after Update.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T社員給与情報マスター] ([社員番号], [年度], [月分], [基本給], [基本給金額], [手当１], [手当１金額], [手当２], [手当２金額],"& _ 
                " [手当３], [手当３金額], [手当４], [手当４金額], [手当５], [手当５金額], [手当６], [手当６金額], [手当７], [手当７金額], [手当８], [手当８金額], [手当"& _ 
                "９], [手当９金額], [手当１０], [手当１０金額], [手当１１], [手当１１金額], [手当１２], [手当１２金額], [手当１３], [手当１３金額], [手当１４], [手当１４金額"& _ 
                "], [手当１５], [手当１５金額], [手当１６], [手当１６金額], [手当１７], [手当１７金額], [手当１８], [手当１８金額], [手当１９], [手当１９金額], [手当２０],"& _ 
                " [手当２０金額], [控除１], [控除１金額], [控除２], [控除２金額], [控除３], [控除３金額], [控除４], [控除４金額], [控除５], [控除５金額], [控除６], [控"& _ 
                "除６金額], [控除７], [控除７金額], [控除８], [控除８金額], [控除９], [控除９金額], [控除１０], [控除１０金額], [控除１１], [控除１１金額], [控除１２], ["& _ 
                "控除１２金額], [控除１３], [控除１３金額], [控除１４], [控除１４金額], [控除１５], [控除１５金額], [控除１６], [控除１６金額], [控除１７], [控除１７金額], ["& _ 
                "控除１８], [控除１８金額], [控除１９], [控除１９金額], [控除２０], [控除２０金額], [銀行コード], [支店コード], [銀行支店コード代入用], [支店名代入用], [種], "& _ 
                "[口座番号], [電話番号], [口座名義], [入力日]) VALUES (@社員番号, @年度, @月分, @基本給, @基本給金額, @手当１, @手当１金額, @手当２, @手当２金額, @手"& _ 
                "当３, @手当３金額, @手当４, @手当４金額, @手当５, @手当５金額, @手当６, @手当６金額, @手当７, @手当７金額, @手当８, @手当８金額, @手当９, @手当９金額, @手当１"& _ 
                "０, @手当１０金額, @手当１１, @手当１１金額, @手当１２, @手当１２金額, @手当１３, @手当１３金額, @手当１４, @手当１４金額, @手当１５, @手当１５金額, @手当１６, @"& _ 
                "手当１６金額, @手当１７, @手当１７金額, @手当１８, @手当１８金額, @手当１９, @手当１９金額, @手当２０, @手当２０金額, @控除１, @控除１金額, @控除２, @控除２金額, "& _ 
                "@控除３, @控除３金額, @控除４, @控除４金額, @控除５, @控除５金額, @控除６, @控除６金額, @控除７, @控除７金額, @控除８, @控除８金額, @控除９, @控除９金額, @控"& _ 
                "除１０, @控除１０金額, @控除１１, @控除１１金額, @控除１２, @控除１２金額, @控除１３, @控除１３金額, @控除１４, @控除１４金額, @控除１５, @控除１５金額, @控除１６,"& _ 
                " @控除１６金額, @控除１７, @控除１７金額, @控除１８, @控除１８金額, @控除１９, @控除１９金額, @控除２０, @控除２０金額, @銀行コード, @支店コード, @銀行支店コード代入"& _ 
                "用, @支店名代入用, @種, @口座番号, @電話番号, @口座名義, @入力日);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 社員番号, 年度, 月分, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当"& _ 
                "６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１"& _ 
                "４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, "& _ 
                "控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金"& _ 
                "額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額,"& _ 
                " 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, "& _ 
                "電話番号, 口座名義, 入力日 FROM T社員給与情報マスター WHERE (社員番号 = @社員番号)"
            ' The insert runs as a literal batch. Both statements execute in one round trip, so
            ' the refresh SELECT sees the row the INSERT just wrote.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' @社員番号 appears twice in the batch, in VALUES and in the SELECT's WHERE, and this one
            ' parameter supplies both. It takes the Current version because a new row has no
            ' Original version. Insert parameters have no IsNull flags: a DBNull current value is
            ' simply sent as NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 年度 is sent as SmallInt from the current value. A value outside -32768 to 32767
            ' cannot be converted, and the insert of that row fails before the server stores
            ' anything.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@年度", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年度", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@月分", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "月分", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 基本給 goes in as NVarChar and 基本給金額 as Int, the same split as in the delete command,
            ' but now read from the current version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@基本給", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@基本給金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The 手当 parameters follow the order of the INSERT column list. SqlClient binds by
            ' name, though, so the order here does not decide which column gets which value; only
            ' the names do.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 手当１０金額 is read from the row's current value. An amount the caller left unset stays
            ' DBNull and is stored as NULL, not as 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The last 手当 parameter. From here the 控除 pairs follow in the same order as in the
            ' INSERT column list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 控除 values are inserted exactly as the row holds them; nothing here derives one
            ' column from another, so each 控除n金額 is whatever the caller put into the DataRow.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 銀行コード and the other text columns below are sent as NVarChar from the current
            ' version, so the text is stored as held in the row, with no trimming or padding done
            ' here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行支店コード代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 種 is inserted from its current value like every other column.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@種", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "種", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 入力日 is sent as DateTime from the current value. Nothing in this class sets it, so a
            ' row added without a value inserts NULL. This is the 94th insert parameter, one for
            ' each column in the INSERT list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入力日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update command combines both approaches: it writes current values into every
            ' column, and it applies the same original-value matching as the delete command so
            ' that a concurrent change is detected.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The update command shares the connection with the other commands, so when a single
            ' Update call handles inserts, updates and deletes for one table, all of them run on
            ' the same connection.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes all 94 columns from current values, and WHERE repeats the delete
            ' command's original-value matching. The SELECT then re-reads the row by the new 社員番号.
            ' Example: 社員番号 is loaded as A and edited to B. WHERE finds the row through
            ' @Original_社員番号 = A, SET writes B, and the SELECT with 社員番号 = @社員番号 finds it under B
            ' to refresh the DataRow. If another session changed any column, WHERE matches
            ' nothing, the update affects 0 rows, and the adapter raises a DBConcurrencyException.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T社員給与情報マスター] SET [社員番号] = @社員番号, [年度] = @年度, [月分] = @月分, [基本給] = @基本給, [基本給金額] = @基本給金"& _ 
                "額, [手当１] = @手当１, [手当１金額] = @手当１金額, [手当２] = @手当２, [手当２金額] = @手当２金額, [手当３] = @手当３, [手当３金額] = @手当３金額, ["& _ 
                "手当４] = @手当４, [手当４金額] = @手当４金額, [手当５] = @手当５, [手当５金額] = @手当５金額, [手当６] = @手当６, [手当６金額] = @手当６金額, [手当７]"& _ 
                " = @手当７, [手当７金額] = @手当７金額, [手当８] = @手当８, [手当８金額] = @手当８金額, [手当９] = @手当９, [手当９金額] = @手当９金額, [手当１０] = "& _ 
                "@手当１０, [手当１０金額] = @手当１０金額, [手当１１] = @手当１１, [手当１１金額] = @手当１１金額, [手当１２] = @手当１２, [手当１２金額] = @手当１２金額, ["& _ 
                "手当１３] = @手当１３, [手当１３金額] = @手当１３金額, [手当１４] = @手当１４, [手当１４金額] = @手当１４金額, [手当１５] = @手当１５, [手当１５金額] = @手"& _ 
                "当１５金額, [手当１６] = @手当１６, [手当１６金額] = @手当１６金額, [手当１７] = @手当１７, [手当１７金額] = @手当１７金額, [手当１８] = @手当１８, [手当１８"& _ 
                "金額] = @手当１８金額, [手当１９] = @手当１９, [手当１９金額] = @手当１９金額, [手当２０] = @手当２０, [手当２０金額] = @手当２０金額, [控除１] = @控除１,"& _ 
                " [控除１金額] = @控除１金額, [控除２] = @控除２, [控除２金額] = @控除２金額, [控除３] = @控除３, [控除３金額] = @控除３金額, [控除４] = @控除４, [控除"& _ 
                "４金額] = @控除４金額, [控除５] = @控除５, [控除５金額] = @控除５金額, [控除６] = @控除６, [控除６金額] = @控除６金額, [控除７] = @控除７, [控除７金額]"& _ 
                " = @控除７金額, [控除８] = @控除８, [控除８金額] = @控除８金額, [控除９] = @控除９, [控除９金額] = @控除９金額, [控除１０] = @控除１０, [控除１０金額] "& _ 
                "= @控除１０金額, [控除１１] = @控除１１, [控除１１金額] = @控除１１金額, [控除１２] = @控除１２, [控除１２金額] = @控除１２金額, [控除１３] = @控除１３, ["& _ 
                "控除１３金額] = @控除１３金額, [控除１４] = @控除１４, [控除１４金額] = @控除１４金額, [控除１５] = @控除１５, [控除１５金額] = @控除１５金額, [控除１６] = "& _ 
                "@控除１６, [控除１６金額] = @控除１６金額, [控除１７] = @控除１７, [控除１７金額] = @控除１７金額, [控除１８] = @控除１８, [控除１８金額] = @控除１８金額, ["& _ 
                "控除１９] = @控除１９, [控除１９金額] = @控除１９金額, [控除２０] = @控除２０, [控除２０金額] = @控除２０金額, [銀行コード] = @銀行コード, [支店コード] = @"& _ 
                "支店コード, [銀行支店コード代入用] = @銀行支店コード代入用, [支店名代入用] = @支店名代入用, [種] = @種, [口座番号] = @口座番号, [電話番号] = @電話番号, [口座"& _ 
                "名義] = @口座名義, [入力日] = @入力日 WHERE (([社員番号] = @Original_社員番号) AND ((@IsNull_年度 = 1 AND [年度] IS NULL) OR"& _ 
                " ([年度] = @Original_年度)) AND ((@IsNull_月分 = 1 AND [月分] IS NULL) OR ([月分] = @Original_月分)) AND ((@IsNu"& _ 
                "ll_基本給 = 1 AND [基本給] IS NULL) OR ([基本給] = @Original_基本給)) AND ((@IsNull_基本給金額 = 1 AND [基本給金額] IS NUL"& _ 
                "L) OR ([基本給金額] = @Original_基本給金額)) AND ((@IsNull_手当１ = 1 AND [手当１] IS NULL) OR ([手当１] = @Original_手当"& _ 
                "１)) AND ((@IsNull_手当１金額 = 1 AND [手当１金額] IS NULL) OR ([手当１金額] = @Original_手当１金額)) AND ((@IsNull_手当２ ="& _ 
                " 1 AND [手当２] IS NULL) OR ([手当２] = @Original_手当２)) AND ((@IsNull_手当２金額 = 1 AND [手当２金額] IS NULL) OR (["& _ 
                "手当２金額] = @Original_手当２金額)) AND ((@IsNull_手当３ = 1 AND [手当３] IS NULL) OR ([手当３] = @Original_手当３)) AND "& _ 
                "((@IsNull_手当３金額 = 1 AND [手当３金額] IS NULL) OR ([手当３金額] = @Original_手当３金額)) AND ((@IsNull_手当４ = 1 AND ["& _ 
                "手当４] IS NULL) OR ([手当４] = @Original_手当４)) AND ((@IsNull_手当４金額 = 1 AND [手当４金額] IS NULL) OR ([手当４金額] ="& _ 
                " @Original_手当４金額)) AND ((@IsNull_手当５ = 1 AND [手当５] IS NULL) OR ([手当５] = @Original_手当５)) AND ((@IsNul"& _ 
                "l_手当５金額 = 1 AND [手当５金額] IS NULL) OR ([手当５金額] = @Original_手当５金額)) AND ((@IsNull_手当６ = 1 AND [手当６] IS "& _ 
                "NULL) OR ([手当６] = @Original_手当６)) AND ((@IsNull_手当６金額 = 1 AND [手当６金額] IS NULL) OR ([手当６金額] = @Origin"& _ 
                "al_手当６金額)) AND ((@IsNull_手当７ = 1 AND [手当７] IS NULL) OR ([手当７] = @Original_手当７)) AND ((@IsNull_手当７金額 "& _ 
                "= 1 AND [手当７金額] IS NULL) OR ([手当７金額] = @Original_手当７金額)) AND ((@IsNull_手当８ = 1 AND [手当８] IS NULL) OR"& _ 
                " ([手当８] = @Original_手当８)) AND ((@IsNull_手当８金額 = 1 AND [手当８金額] IS NULL) OR ([手当８金額] = @Original_手当８金額"& _ 
                ")) AND ((@IsNull_手当９ = 1 AND [手当９] IS NULL) OR ([手当９] = @Original_手当９)) AND ((@IsNull_手当９金額 = 1 AND "& _ 
                "[手当９金額] IS NULL) OR ([手当９金額] = @Original_手当９金額)) AND ((@IsNull_手当１０ = 1 AND [手当１０] IS NULL) OR ([手当１"& _ 
                "０] = @Original_手当１０)) AND ((@IsNull_手当１０金額 = 1 AND [手当１０金額] IS NULL) OR ([手当１０金額] = @Original_手当１０金額"& _ 
                ")) AND ((@IsNull_手当１１ = 1 AND [手当１１] IS NULL) OR ([手当１１] = @Original_手当１１)) AND ((@IsNull_手当１１金額 = 1"& _ 
                " AND [手当１１金額] IS NULL) OR ([手当１１金額] = @Original_手当１１金額)) AND ((@IsNull_手当１２ = 1 AND [手当１２] IS NULL) "& _ 
                "OR ([手当１２] = @Original_手当１２)) AND ((@IsNull_手当１２金額 = 1 AND [手当１２金額] IS NULL) OR ([手当１２金額] = @Origina"& _ 
                "l_手当１２金額)) AND ((@IsNull_手当１３ = 1 AND [手当１３] IS NULL) OR ([手当１３] = @Original_手当１３)) AND ((@IsNull_手当"& _ 
                "１３金額 = 1 AND [手当１３金額] IS NULL) OR ([手当１３金額] = @Original_手当１３金額)) AND ((@IsNull_手当１４ = 1 AND [手当１４] I"& _ 
                "S NULL) OR ([手当１４] = @Original_手当１４)) AND ((@IsNull_手当１４金額 = 1 AND [手当１４金額] IS NULL) OR ([手当１４金額] = "& _ 
                "@Original_手当１４金額)) AND ((@IsNull_手当１５ = 1 AND [手当１５] IS NULL) OR ([手当１５] = @Original_手当１５)) AND ((@I"& _ 
                "sNull_手当１５金額 = 1 AND [手当１５金額] IS NULL) OR ([手当１５金額] = @Original_手当１５金額)) AND ((@IsNull_手当１６ = 1 AND "& _ 
                "[手当１６] IS NULL) OR ([手当１６] = @Original_手当１６)) AND ((@IsNull_手当１６金額 = 1 AND [手当１６金額] IS NULL) OR ([手当"& _ 
                "１６金額] = @Original_手当１６金額)) AND ((@IsNull_手当１７ = 1 AND [手当１７] IS NULL) OR ([手当１７] = @Original_手当１７)) "& _ 
                "AND ((@IsNull_手当１７金額 = 1 AND [手当１７金額] IS NULL) OR ([手当１７金額] = @Original_手当１７金額)) AND ((@IsNull_手当１８ "& _ 
                "= 1 AND [手当１８] IS NULL) OR ([手当１８] = @Original_手当１８)) AND ((@IsNull_手当１８金額 = 1 AND [手当１８金額] IS NULL)"& _ 
                " OR ([手当１８金額] = @Original_手当１８金額)) AND ((@IsNull_手当１９ = 1 AND [手当１９] IS NULL) OR ([手当１９] = @Original"& _ 
                "_手当１９)) AND ((@IsNull_手当１９金額 = 1 AND [手当１９金額] IS NULL) OR ([手当１９金額] = @Original_手当１９金額)) AND ((@IsNu"& _ 
                "ll_手当２０ = 1 AND [手当２０] IS NULL) OR ([手当２０] = @Original_手当２０)) AND ((@IsNull_手当２０金額 = 1 AND [手当２０金額] "& _ 
                "IS NULL) OR ([手当２０金額] = @Original_手当２０金額)) AND ((@IsNull_控除１ = 1 AND [控除１] IS NULL) OR ([控除１] = @Ori"& _ 
                "ginal_控除１)) AND ((@IsNull_控除１金額 = 1 AND [控除１金額] IS NULL) OR ([控除１金額] = @Original_控除１金額)) AND ((@IsNu"& _ 
                "ll_控除２ = 1 AND [控除２] IS NULL) OR ([控除２] = @Original_控除２)) AND ((@IsNull_控除２金額 = 1 AND [控除２金額] IS NUL"& _ 
                "L) OR ([控除２金額] = @Original_控除２金額)) AND ((@IsNull_控除３ = 1 AND [控除３] IS NULL) OR ([控除３] = @Original_控除"& _ 
                "３)) AND ((@IsNull_控除３金額 = 1 AND [控除３金額] IS NULL) OR ([控除３金額] = @Original_控除３金額)) AND ((@IsNull_控除４ ="& _ 
                " 1 AND [控除４] IS NULL) OR ([控除４] = @Original_控除４)) AND ((@IsNull_控除４金額 = 1 AND [控除４金額] IS NULL) OR (["& _ 
                "控除４金額] = @Original_控除４金額)) AND ((@IsNull_控除５ = 1 AND [控除５] IS NULL) OR ([控除５] = @Original_控除５)) AND "& _ 
                "((@IsNull_控除５金額 = 1 AND [控除５金額] IS NULL) OR ([控除５金額] = @Original_控除５金額)) AND ((@IsNull_控除６ = 1 AND ["& _ 
                "控除６] IS NULL) OR ([控除６] = @Original_控除６)) AND ((@IsNull_控除６金額 = 1 AND [控除６金額] IS NULL) OR ([控除６金額] ="& _ 
                " @Original_控除６金額)) AND ((@IsNull_控除７ = 1 AND [控除７] IS NULL) OR ([控除７] = @Original_控除７)) AND ((@IsNul"& _ 
                "l_控除７金額 = 1 AND [控除７金額] IS NULL) OR ([控除７金額] = @Original_控除７金額)) AND ((@IsNull_控除８ = 1 AND [控除８] IS "& _ 
                "NULL) OR ([控除８] = @Original_控除８)) AND ((@IsNull_控除８金額 = 1 AND [控除８金額] IS NULL) OR ([控除８金額] = @Origin"& _ 
                "al_控除８金額)) AND ((@IsNull_控除９ = 1 AND [控除９] IS NULL) OR ([控除９] = @Original_控除９)) AND ((@IsNull_控除９金額 "& _ 
                "= 1 AND [控除９金額] IS NULL) OR ([控除９金額] = @Original_控除９金額)) AND ((@IsNull_控除１０ = 1 AND [控除１０] IS NULL) "& _ 
                "OR ([控除１０] = @Original_控除１０)) AND ((@IsNull_控除１０金額 = 1 AND [控除１０金額] IS NULL) OR ([控除１０金額] = @Origina"& _ 
                "l_控除１０金額)) AND ((@IsNull_控除１１ = 1 AND [控除１１] IS NULL) OR ([控除１１] = @Original_控除１１)) AND ((@IsNull_控除"& _ 
                "１１金額 = 1 AND [控除１１金額] IS NULL) OR ([控除１１金額] = @Original_控除１１金額)) AND ((@IsNull_控除１２ = 1 AND [控除１２] I"& _ 
                "S NULL) OR ([控除１２] = @Original_控除１２)) AND ((@IsNull_控除１２金額 = 1 AND [控除１２金額] IS NULL) OR ([控除１２金額] = "& _ 
                "@Original_控除１２金額)) AND ((@IsNull_控除１３ = 1 AND [控除１３] IS NULL) OR ([控除１３] = @Original_控除１３)) AND ((@I"& _ 
                "sNull_控除１３金額 = 1 AND [控除１３金額] IS NULL) OR ([控除１３金額] = @Original_控除１３金額)) AND ((@IsNull_控除１４ = 1 AND "& _ 
                "[控除１４] IS NULL) OR ([控除１４] = @Original_控除１４)) AND ((@IsNull_控除１４金額 = 1 AND [控除１４金額] IS NULL) OR ([控除"& _ 
                "１４金額] = @Original_控除１４金額)) AND ((@IsNull_控除１５ = 1 AND [控除１５] IS NULL) OR ([控除１５] = @Original_控除１５)) "& _ 
                "AND ((@IsNull_控除１５金額 = 1 AND [控除１５金額] IS NULL) OR ([控除１５金額] = @Original_控除１５金額)) AND ((@IsNull_控除１６ "& _ 
                "= 1 AND [控除１６] IS NULL) OR ([控除１６] = @Original_控除１６)) AND ((@IsNull_控除１６金額 = 1 AND [控除１６金額] IS NULL)"& _ 
                " OR ([控除１６金額] = @Original_控除１６金額)) AND ((@IsNull_控除１７ = 1 AND [控除１７] IS NULL) OR ([控除１７] = @Original"& _ 
                "_控除１７)) AND ((@IsNull_控除１７金額 = 1 AND [控除１７金額] IS NULL) OR ([控除１７金額] = @Original_控除１７金額)) AND ((@IsNu"& _ 
                "ll_控除１８ = 1 AND [控除１８] IS NULL) OR ([控除１８] = @Original_控除１８)) AND ((@IsNull_控除１８金額 = 1 AND [控除１８金額] "& _ 
                "IS NULL) OR ([控除１８金額] = @Original_控除１８金額)) AND ((@IsNull_控除１９ = 1 AND [控除１９] IS NULL) OR ([控除１９] = @"& _ 
                "Original_控除１９)) AND ((@IsNull_控除１９金額 = 1 AND [控除１９金額] IS NULL) OR ([控除１９金額] = @Original_控除１９金額)) AND"& _ 
                " ((@IsNull_控除２０ = 1 AND [控除２０] IS NULL) OR ([控除２０] = @Original_控除２０)) AND ((@IsNull_控除２０金額 = 1 AND ["& _ 
                "控除２０金額] IS NULL) OR ([控除２０金額] = @Original_控除２０金額)) AND ((@IsNull_銀行コード = 1 AND [銀行コード] IS NULL) OR ("& _ 
                "[銀行コード] = @Original_銀行コード)) AND ((@IsNull_支店コード = 1 AND [支店コード] IS NULL) OR ([支店コード] = @Original_支店コ"& _ 
                "ード)) AND ((@IsNull_銀行支店コード代入用 = 1 AND [銀行支店コード代入用] IS NULL) OR ([銀行支店コード代入用] = @Original_銀行支店コード代入用)"& _ 
                ") AND ((@IsNull_支店名代入用 = 1 AND [支店名代入用] IS NULL) OR ([支店名代入用] = @Original_支店名代入用)) AND ((@IsNull_種 ="& _ 
                " 1 AND [種] IS NULL) OR ([種] = @Original_種)) AND ((@IsNull_口座番号 = 1 AND [口座番号] IS NULL) OR ([口座番号] = "& _ 
                "@Original_口座番号)) AND ((@IsNull_電話番号 = 1 AND [電話番号] IS NULL) OR ([電話番号] = @Original_電話番号)) AND ((@IsN"& _ 
                "ull_口座名義 = 1 AND [口座名義] IS NULL) OR ([口座名義] = @Original_口座名義)) AND ((@IsNull_入力日 = 1 AND [入力日] IS NU"& _ 
                "LL) OR ([入力日] = @Original_入力日)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT 社員番号, 年度, 月分, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当"& _ 
                "６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１"& _ 
                "４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, "& _ 
                "控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金"& _ 
                "額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額,"& _ 
                " 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, "& _ 
                "電話番号, 口座名義, 入力日 FROM T社員給与情報マスター WHERE (社員番号 = @社員番号)"
            ' The update runs as a literal batch like the others. The refresh SELECT executes only
            ' after the UPDATE in the same round trip.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The current 社員番号 is used twice: in SET, so a changed key is written, and in the
            ' refresh SELECT, so the row is read back under its new value. The original key is a
            ' separate parameter further down.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 年度 is written as SmallInt from the current value; out-of-range values fail on
            ' conversion, as in the insert command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@年度", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年度", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@月分", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "月分", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@基本給", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 基本給金額 is written as Int. A DBNull current value sets the column to NULL, because the
            ' SET clause has no null handling of its own.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@基本給金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The 手当 SET parameters mirror the insert command's current-value parameters one for
            ' one. Both commands read the same columns from the same row version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@手当２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 控除 SET values are read from the current version, while the matching checks below
            ' read the Original version of the same columns. One parameter per column is needed
            ' for each side.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@控除２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 銀行コード is written as NVarChar text exactly as held in the row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行支店コード代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@種", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "種", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 入力日 closes the SET group. Exactly 94 Current-version parameters have been added up
            ' to here, one for each column in the SET list.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入力日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The Original-version section begins: 187 parameters, made up of the key plus a flag
            ' and a value for each of the other 93 columns, identical in name and type to the
            ' delete command's parameters. Together with the 94 SET parameters, the update command
            ' carries 281.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_社員番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "社員番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The flag again comes from the Original version with sourceColumnNullMapping True, so
            ' it reports whether 年度 was null when loaded, not whether it is null now. Example: 年度
            ' loaded as DBNull and then set to 5 sends flag 1 with a NULL original value, and the
            ' current value 5 goes into SET.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_年度", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年度", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The original 年度 is matched against the stored value, so an edit to 年度 in the DataRow
            ' never interferes with finding the row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_年度", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "年度", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_月分", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "月分", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 月分 is matched on its loaded text. A row whose 月分 another session edited is not
            ' overwritten; the update affects no rows instead.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_月分", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "月分", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_基本給", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The original 基本給 check works independently of the new value written by SET, so
            ' changing 基本給 in the row never blocks its own update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_基本給", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_基本給金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_基本給金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "基本給金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' For each 手当n the update repeats the delete command's flag-and-value pair. A
            ' concurrent edit to any single 手当 column, even one this row never changed, makes the
            ' whole update miss.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Full-width digits again: @Original_手当１０ must be spelled exactly as it appears in the
            ' WHERE text, or execution stops with an undeclared-variable error.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当１９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_手当２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_手当２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "手当２０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The 控除 checks start here. As with 手当, both the name column and the amount column of
            ' each pair must still match for the update to land.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Trace for 控除８金額: loaded as 300 and edited to 350 sends flag 0, original 300 and SET
            ' value 350. The row is updated only if the database still holds 300.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１１", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１１金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１１金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１２", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１２金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１２金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１３", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１３金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１３金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１４", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１４金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１４金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１５", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１５金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１５金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１６", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１６金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１６金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１７", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１７金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１７金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１８", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１８金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１８金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１９", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除１９金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除１９金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２０", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_控除２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_控除２０金額", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "控除２０金額", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The bank-related originals are compared as text. If another session edited them, the
            ' update is refused as a concurrency conflict.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行コード", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店コード", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_銀行支店コード代入用", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_銀行支店コード代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店コード代入用", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_支店名代入用", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_支店名代入用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名代入用", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' 種 uses the same pair as in the delete command; its original value is read from the
            ' row's Original version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_種", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "種", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_種", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "種", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_口座番号", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_電話番号", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' 口座名義 is matched as NVarChar text on its loaded value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_口座名義", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The flag for 入力日 is the last IsNull parameter. The update command carries 93 flags,
            ' one for every column except 社員番号.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_入力日", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' 入力日 is compared with "=" as DateTime on its loaded value, so only an unchanged
            ' timestamp in the database lets the update through.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_入力日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The new connection is created closed. The adapter opens it only for the duration of
            ' each Fill or Update call and closes it again afterwards.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read once, when the connection is built. Changing the
            ' setting afterwards does not affect this object; a new connection must be assigned
            ' through the Connection setter for the change to apply.
            Me._connection.ConnectionString = Global.VisualBasic人事システム.My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array declared with upper bound 0 has one element, so CommandCollection.Length is
            ' 1 and the setter loops run only for index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Bound through Me.Connection, so this may be the call that creates the connection if
            ' neither the adapter nor the connection existed yet.
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects all 94 columns from the whole table, with no WHERE clause, so every Fill or
            ' GetData call loads every row. The column names match the mapping list one for one,
            ' which lets Fill place each result column into the DataTable column of the same name.
            Me._commandCollection(0).CommandText = "SELECT 社員番号, 年度, 月分, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当"& _ 
                "６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１"& _ 
                "４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, "& _ 
                "控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金"& _ 
                "額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額,"& _ 
                " 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, "& _ 
                "電話番号, 口座名義, 入力日 FROM dbo.T社員給与情報マスター"
            ' The select runs as literal SQL. No parameters are added because the query takes no
            ' filter.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T社員給与情報マスターDataTable) As Integer
            ' The select command is assigned on every call, so the adapter always runs the command
            ' that the Connection and Transaction setters have updated, whatever was set as
            ' SelectCommand before.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Compares the flag with True explicitly. When it is False, the table keeps its
            ' existing rows and the loaded rows are added to them.
            If (Me.ClearBeforeFill = true) Then
                ' Clearing dereferences dataTable, so Nothing fails here when ClearBeforeFill is
                ' True. Clear also discards rows that have not been saved yet, so pending
                ' additions, edits and deletions are lost unless Update ran first.
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter added or refreshed. Example: with 40 rows in
            ' the database and a cleared table, the result is 40. Without clearing, a table that
            ' defines a primary key has matching rows refreshed in place; one without a key
            ' receives the rows again as duplicates.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.T社員給与情報マスターDataTable
            ' Uses the same unfiltered SELECT as Fill. The assignment is repeated here because
            ' GetData can be called without any earlier Fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new, empty table is created, so nothing needs clearing and ClearBeforeFill has no
            ' effect on this method.
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.T社員給与情報マスターDataTable = New __VisualBasic人事システム_SQLDataSet.T社員給与情報マスターDataTable()
            ' The row count returned by Fill is discarded. An empty result still produces an empty
            ' table rather than Nothing.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T社員給与情報マスターDataTable) As Integer
            ' Routes each row by its RowState: Added rows go to the insert command, Modified rows
            ' to the update command, Deleted rows to the delete command, and Unchanged rows are
            ' skipped. Returns the number of rows saved, so a table with no pending changes
            ' returns 0. If any command affects no rows, the adapter raises a
            ' DBConcurrencyException. Rows saved before that point keep their changes unless a
            ' transaction set through Transaction is rolled back.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Applies the same per-row routing to only the given rows. The rows are resolved
            ' through the table mapping of the table they belong to; an empty array saves nothing
            ' and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
