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
    Partial Public Class T社員給与マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Data adapter behind every read and write in this class. The parameter-list Update writes
        ''' directly into this adapter's UpdateCommand parameters by index, so that method depends
        ''' on the order of this command's parameter collection.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Lazily created connection. The parameter-list Update opens and closes it through
        ''' UpdateCommand.Connection rather than through this field, so both need to point to the
        ''' same object, which the Connection setter keeps in step.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Last transaction handed to the Transaction property; the setter, not this field, is what
        ''' makes the commands run inside it, because each command carries its own copy.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' One-slot array holding the SELECT on dbo.T社員給与マスター, used by Fill and GetData.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Flag read by Fill to decide whether the target table is emptied first.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Clearing is the default, so a repeated Fill replaces the loaded rows; set
            ' ClearBeforeFill to False to keep rows already in the table.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter is built on the first read and kept. Because the same UpdateCommand
                ' object is reused, values written by one call of the parameter-list Update stay
                ' on its parameters until the next call overwrites them.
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
                ' Nothing is read from the settings until this first access; a connection assigned
                ' through the setter before then is used instead.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Every command keeps its own Connection, so the new one must be copied onto each
                ' existing command; otherwise the parameter-list Update, which goes through
                ' UpdateCommand.Connection, would still use the previous connection.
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
                ' Touching CommandCollection creates the select command if it did not exist yet,
                ' so it too ends up on the new connection.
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
                ' The transaction is copied onto the select command and onto each adapter command,
                ' so Fill and every kind of Update run inside it; SqlClient rejects a command
                ' whose transaction was begun on a different connection.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Absent adapter commands are skipped, so setting a transaction never fails just
                ' because one of the delete, insert or update commands was not created.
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
                ' Built once on first read; later reads return the same array, so connection and
                ' transaction changes applied to it persist.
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
            ' Created closed; Fill and the table-based Update open and close it as needed, and the
            ' parameter-list Update opens it itself.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Read once when the connection is first created; later edits of the setting do not
            ' reach an existing adapter.
            Me._connection.ConnectionString = Global.VisualBasic人事システム.My.MySettings.Default._VisualBasic人事システム_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' VB bound 0 means a single element, so index 0 is the only select command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE clause: Fill and GetData read every row, including the 自, 至, 自２ and 至２
            ' columns that the parameter-list Update treats as nullable dates.
            Me._commandCollection(0).CommandText = "SELECT 手当１, 手当２, 手当３, 手当４, 手当５, 手当６, 手当７, 手当８, 手当９, 手当１０, 手当１１, 手当１２, 手当１３, 手当１４, 手当１５, 手当１６, 手当１７, "& _ 
                "手当１８, 手当１９, 手当２０, 控除１, 控除２, 控除３, 控除４, 控除５, 控除６, 控除７, 控除８, 控除９, 控除１０, 控除１１, 控除１２, 控除１３, 控除１４, 控除１５, 控"& _ 
                "除１６, 控除１７, 控除１８, 控除１９, 控除２０, その他の年金１, その他の年金２, その他の年金３, その他の年金４, その他の年金５, その他の年金６, 項目１, 項目２, 項目３, 自,"& _ 
                " 至, 自２, 至２, 社員画像フォルダパス, 履歴書画像フォルダパス FROM dbo.T社員給与マスター"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T社員給与マスターDataTable) As Integer
            ' The select command is set on each call so Fill always runs the index 0 query,
            ' whatever SelectCommand was before.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When False, the table keeps its rows; rows with a matching primary key are refreshed
            ' and others are appended.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Number of rows the adapter added or refreshed; 0 when the database table is empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __VisualBasic人事システム_SQLDataSet.T社員給与マスターDataTable
            ' Always a fresh table, so ClearBeforeFill has no effect here and the row count from
            ' Fill is dropped.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __VisualBasic人事システム_SQLDataSet.T社員給与マスターDataTable = New __VisualBasic人事システム_SQLDataSet.T社員給与マスターDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __VisualBasic人事システム_SQLDataSet.T社員給与マスターDataTable) As Integer
            ' Rows are written according to their RowState, each with the adapter's insert, update
            ' or delete command; the result is the number of rows written, and a row needing an
            ' absent command causes the adapter to throw.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Same as the table overload, limited to the rows passed in; rows without changes are
            ' skipped.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Writes one row directly through the adapter's UpdateCommand, bypassing any DataTable. It
        ''' takes 55 new values and then 55 original values in the same column order. New values
        ''' fill parameters 0 to 54, Original_手当１ fills 55 on its own, and each of the other 54
        ''' originals fills a flag and value pair from 56 to 163. Because it indexes up to 163,
        ''' UpdateCommand must hold at least 164 parameters in this order. The result is the
        ''' affected-row count from ExecuteNonQuery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 手当１ As String,  _
                    ByVal 手当２ As String,  _
                    ByVal 手当３ As String,  _
                    ByVal 手当４ As String,  _
                    ByVal 手当５ As String,  _
                    ByVal 手当６ As String,  _
                    ByVal 手当７ As String,  _
                    ByVal 手当８ As String,  _
                    ByVal 手当９ As String,  _
                    ByVal 手当１０ As String,  _
                    ByVal 手当１１ As String,  _
                    ByVal 手当１２ As String,  _
                    ByVal 手当１３ As String,  _
                    ByVal 手当１４ As String,  _
                    ByVal 手当１５ As String,  _
                    ByVal 手当１６ As String,  _
                    ByVal 手当１７ As String,  _
                    ByVal 手当１８ As String,  _
                    ByVal 手当１９ As String,  _
                    ByVal 手当２０ As String,  _
                    ByVal 控除１ As String,  _
                    ByVal 控除２ As String,  _
                    ByVal 控除３ As String,  _
                    ByVal 控除４ As String,  _
                    ByVal 控除５ As String,  _
                    ByVal 控除６ As String,  _
                    ByVal 控除７ As String,  _
                    ByVal 控除８ As String,  _
                    ByVal 控除９ As String,  _
                    ByVal 控除１０ As String,  _
                    ByVal 控除１１ As String,  _
                    ByVal 控除１２ As String,  _
                    ByVal 控除１３ As String,  _
                    ByVal 控除１４ As String,  _
                    ByVal 控除１５ As String,  _
                    ByVal 控除１６ As String,  _
                    ByVal 控除１７ As String,  _
                    ByVal 控除１８ As String,  _
                    ByVal 控除１９ As String,  _
                    ByVal 控除２０ As String,  _
                    ByVal その他の年金１ As String,  _
                    ByVal その他の年金２ As String,  _
                    ByVal その他の年金３ As String,  _
                    ByVal その他の年金４ As String,  _
                    ByVal その他の年金５ As String,  _
                    ByVal その他の年金６ As String,  _
                    ByVal 項目１ As String,  _
                    ByVal 項目２ As String,  _
                    ByVal 項目３ As String,  _
                    ByVal 自 As Global.System.Nullable(Of Date),  _
                    ByVal 至 As Global.System.Nullable(Of Date),  _
                    ByVal 自２ As Global.System.Nullable(Of Date),  _
                    ByVal 至２ As Global.System.Nullable(Of Date),  _
                    ByVal 社員画像フォルダパス As String,  _
                    ByVal 履歴書画像フォルダパス As String,  _
                    ByVal Original_手当１ As String,  _
                    ByVal Original_手当２ As String,  _
                    ByVal Original_手当３ As String,  _
                    ByVal Original_手当４ As String,  _
                    ByVal Original_手当５ As String,  _
                    ByVal Original_手当６ As String,  _
                    ByVal Original_手当７ As String,  _
                    ByVal Original_手当８ As String,  _
                    ByVal Original_手当９ As String,  _
                    ByVal Original_手当１０ As String,  _
                    ByVal Original_手当１１ As String,  _
                    ByVal Original_手当１２ As String,  _
                    ByVal Original_手当１３ As String,  _
                    ByVal Original_手当１４ As String,  _
                    ByVal Original_手当１５ As String,  _
                    ByVal Original_手当１６ As String,  _
                    ByVal Original_手当１７ As String,  _
                    ByVal Original_手当１８ As String,  _
                    ByVal Original_手当１９ As String,  _
                    ByVal Original_手当２０ As String,  _
                    ByVal Original_控除１ As String,  _
                    ByVal Original_控除２ As String,  _
                    ByVal Original_控除３ As String,  _
                    ByVal Original_控除４ As String,  _
                    ByVal Original_控除５ As String,  _
                    ByVal Original_控除６ As String,  _
                    ByVal Original_控除７ As String,  _
                    ByVal Original_控除８ As String,  _
                    ByVal Original_控除９ As String,  _
                    ByVal Original_控除１０ As String,  _
                    ByVal Original_控除１１ As String,  _
                    ByVal Original_控除１２ As String,  _
                    ByVal Original_控除１３ As String,  _
                    ByVal Original_控除１４ As String,  _
                    ByVal Original_控除１５ As String,  _
                    ByVal Original_控除１６ As String,  _
                    ByVal Original_控除１７ As String,  _
                    ByVal Original_控除１８ As String,  _
                    ByVal Original_控除１９ As String,  _
                    ByVal Original_控除２０ As String,  _
                    ByVal Original_その他の年金１ As String,  _
                    ByVal Original_その他の年金２ As String,  _
                    ByVal Original_その他の年金３ As String,  _
                    ByVal Original_その他の年金４ As String,  _
                    ByVal Original_その他の年金５ As String,  _
                    ByVal Original_その他の年金６ As String,  _
                    ByVal Original_項目１ As String,  _
                    ByVal Original_項目２ As String,  _
                    ByVal Original_項目３ As String,  _
                    ByVal Original_自 As Global.System.Nullable(Of Date),  _
                    ByVal Original_至 As Global.System.Nullable(Of Date),  _
                    ByVal Original_自２ As Global.System.Nullable(Of Date),  _
                    ByVal Original_至２ As Global.System.Nullable(Of Date),  _
                    ByVal Original_社員画像フォルダパス As String,  _
                    ByVal Original_履歴書画像フォルダパス As String) As Integer
            ' 手当１ is the only new value that may not be Nothing. The exception is raised before
            ' any parameter is written or the connection is touched, so the command is left
            ' exactly as the previous call left it.
            If (手当１ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("手当１")
            Else
                ' New 手当 values go to index n minus 1, so 手当１ lands at 0 and 手当２ at 1.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(手当１,String)
            End If
            ' Nothing becomes DBNull.Value, which SqlClient sends as SQL NULL. An empty string is
            ' not Nothing and is sent as an empty string, so callers that want NULL must pass
            ' Nothing.
            If (手当２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(手当２,String)
            End If
            If (手当３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(手当３,String)
            End If
            If (手当４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(手当４,String)
            End If
            If (手当５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(手当５,String)
            End If
            If (手当６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(手当６,String)
            End If
            If (手当７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(手当７,String)
            End If
            If (手当８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(手当８,String)
            End If
            If (手当９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(手当９,String)
            End If
            ' Following the n minus 1 rule, 手当１０ lands at index 9.
            If (手当１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(手当１０,String)
            End If
            If (手当１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(手当１１,String)
            End If
            If (手当１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(手当１２,String)
            End If
            If (手当１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(手当１３,String)
            End If
            If (手当１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(手当１４,String)
            End If
            If (手当１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(手当１５,String)
            End If
            ' 手当１６ lands at index 15; each slot is overwritten on every call, so no value leaks
            ' from an earlier call into these positions.
            If (手当１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(手当１６,String)
            End If
            If (手当１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(手当１７,String)
            End If
            If (手当１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(手当１８,String)
            End If
            If (手当１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(手当１９,String)
            End If
            ' 手当２０ is the last 手当 and fills index 19; the next group starts at 20.
            If (手当２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(手当２０,String)
            End If
            ' New 控除 values go to index 19 plus n, so 控除１ lands at 20. Like every new value after
            ' 手当１, Nothing is accepted here and sent as NULL.
            If (控除１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(控除１,String)
            End If
            If (控除２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(控除２,String)
            End If
            If (控除３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(控除３,String)
            End If
            If (控除４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(控除４,String)
            End If
            If (控除５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(控除５,String)
            End If
            If (控除６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(控除６,String)
            End If
            If (控除７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(控除７,String)
            End If
            If (控除８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(控除８,String)
            End If
            If (控除９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(控除９,String)
            End If
            ' By the 19 plus n rule, 控除１０ lands at index 29.
            If (控除１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(控除１０,String)
            End If
            If (控除１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(控除１１,String)
            End If
            If (控除１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(控除１２,String)
            End If
            If (控除１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(控除１３,String)
            End If
            If (控除１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(控除１４,String)
            End If
            If (控除１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(控除１５,String)
            End If
            If (控除１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(控除１６,String)
            End If
            If (控除１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(控除１７,String)
            End If
            If (控除１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(控除１８,String)
            End If
            If (控除１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(控除１９,String)
            End If
            ' 控除２０ fills index 39, closing the 控除 group.
            If (控除２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(控除２０,String)
            End If
            ' New その他の年金 values go to index 39 plus n, so その他の年金１ lands at 40.
            If (その他の年金１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(その他の年金１,String)
            End If
            If (その他の年金２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(その他の年金２,String)
            End If
            If (その他の年金３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(その他の年金３,String)
            End If
            If (その他の年金４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(その他の年金４,String)
            End If
            If (その他の年金５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(その他の年金５,String)
            End If
            ' その他の年金６ is the last of its group and fills index 45.
            If (その他の年金６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(その他の年金６,String)
            End If
            ' New 項目 values go to index 45 plus n, so 項目１ lands at 46 and 項目３ at 48.
            If (項目１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(項目１,String)
            End If
            If (項目２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(項目２,String)
            End If
            If (項目３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(項目３,String)
            End If
            ' Dates arrive as Nullable(Of Date), so the test is HasValue rather than Is Nothing,
            ' and the branches are in the opposite order from the string blocks. A missing 自
            ' becomes DBNull at index 49; a present one is sent as a Date.
            If (自.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(自.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            ' 至 uses index 50 under the same HasValue rule.
            If (至.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(至.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            ' 自２ uses index 51.
            If (自２.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(自２.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            ' 至２ uses index 52, the last date among the new values.
            If (至２.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(至２.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            ' The two folder path strings close the new values: 社員画像フォルダパス at 53 and, next,
            ' 履歴書画像フォルダパス at 54.
            If (社員画像フォルダパス Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(社員画像フォルダパス,String)
            End If
            ' After this block every new-value slot, 0 through 54, has been written.
            If (履歴書画像フォルダパス Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(履歴書画像フォルダパス,String)
            End If
            ' Original_手当１ is required and has no flag parameter. If it is Nothing, the exception
            ' comes after parameters 0 to 54 have already been overwritten; those values stay on
            ' the shared UpdateCommand, but nothing is executed.
            If (Original_手当１ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_手当１")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_手当１,String)
            End If
            ' From here each original takes two slots: a flag set to 1 with DBNull when the
            ' original is Nothing, or a flag of 0 with the value otherwise. Original 手当 n uses
            ' flag 52 plus 2n and value 53 plus 2n, so Original_手当２ uses 56 and 57.
            If (Original_手当２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                ' Both slots of the pair are written in either branch, so a flag and its value
                ' always describe the same original.
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_手当２,String)
            End If
            If (Original_手当３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_手当３,String)
            End If
            If (Original_手当４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_手当４,String)
            End If
            If (Original_手当５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_手当５,String)
            End If
            If (Original_手当６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_手当６,String)
            End If
            If (Original_手当７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_手当７,String)
            End If
            If (Original_手当８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_手当８,String)
            End If
            If (Original_手当９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_手当９,String)
            End If
            ' By 52 plus 2n, Original_手当１０ uses flag 72 and value 73.
            If (Original_手当１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_手当１０,String)
            End If
            If (Original_手当１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_手当１１,String)
            End If
            If (Original_手当１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_手当１２,String)
            End If
            If (Original_手当１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_手当１３,String)
            End If
            If (Original_手当１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_手当１４,String)
            End If
            If (Original_手当１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_手当１５,String)
            End If
            If (Original_手当１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_手当１６,String)
            End If
            If (Original_手当１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_手当１７,String)
            End If
            If (Original_手当１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_手当１８,String)
            End If
            If (Original_手当１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_手当１９,String)
            End If
            ' Original_手当２０ uses 92 and 93, ending the 手当 pairs.
            If (Original_手当２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_手当２０,String)
            End If
            ' Original 控除 n uses flag 92 plus 2n and value 93 plus 2n, so Original_控除１ uses 94 and
            ' 95.
            If (Original_控除１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_控除１,String)
            End If
            If (Original_控除２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_控除２,String)
            End If
            If (Original_控除３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_控除３,String)
            End If
            If (Original_控除４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_控除４,String)
            End If
            If (Original_控除５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_控除５,String)
            End If
            If (Original_控除６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_控除６,String)
            End If
            If (Original_控除７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_控除７,String)
            End If
            If (Original_控除８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_控除８,String)
            End If
            If (Original_控除９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_控除９,String)
            End If
            ' By the same rule, Original_控除１０ uses flag 112 and value 113.
            If (Original_控除１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_控除１０,String)
            End If
            If (Original_控除１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_控除１１,String)
            End If
            If (Original_控除１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_控除１２,String)
            End If
            If (Original_控除１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_控除１３,String)
            End If
            If (Original_控除１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_控除１４,String)
            End If
            If (Original_控除１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_控除１５,String)
            End If
            If (Original_控除１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_控除１６,String)
            End If
            If (Original_控除１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_控除１７,String)
            End If
            If (Original_控除１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_控除１８,String)
            End If
            If (Original_控除１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_控除１９,String)
            End If
            ' Original_控除２０ uses 132 and 133, the last 控除 pair.
            If (Original_控除２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_控除２０,String)
            End If
            ' Original その他の年金 n uses flag 132 plus 2n, so Original_その他の年金１ uses 134 and 135.
            If (Original_その他の年金１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_その他の年金１,String)
            End If
            If (Original_その他の年金２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_その他の年金２,String)
            End If
            If (Original_その他の年金３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_その他の年金３,String)
            End If
            If (Original_その他の年金４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_その他の年金４,String)
            End If
            If (Original_その他の年金５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_その他の年金５,String)
            End If
            ' Original_その他の年金６ uses 144 and 145.
            If (Original_その他の年金６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_その他の年金６,String)
            End If
            ' Original 項目 n uses flag 144 plus 2n, so Original_項目１ uses 146 and 147.
            If (Original_項目１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_項目１,String)
            End If
            If (Original_項目２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_項目２,String)
            End If
            ' Original_項目３ uses 150 and 151, the last string pair before the dates.
            If (Original_項目３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_項目３,String)
            End If
            ' Date originals test HasValue, so the flag of 0 with the value comes first here and
            ' the flag of 1 with DBNull comes second, the reverse of the string blocks; the
            ' resulting values per case are the same. Original_自 uses 152 and 153.
            If (Original_自.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_自.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            ' Original_至 uses 154 and 155.
            If (Original_至.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_至.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            ' Original_自２ uses 156 and 157.
            If (Original_自２.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_自２.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            ' Original_至２ uses 158 and 159.
            If (Original_至２.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_至２.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            ' Original_社員画像フォルダパス uses 160 and 161.
            If (Original_社員画像フォルダパス Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_社員画像フォルダパス,String)
            End If
            ' Original_履歴書画像フォルダパス uses 162 and 163, the highest index written, which makes 164
            ' parameters in all.
            If (Original_履歴書画像フォルダパス Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_履歴書画像フォルダパス,String)
            End If
            ' The state is recorded before anything is opened, so the Finally block can restore
            ' the connection to how the caller left it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the Open bit is masked out instead of
            ' comparing the whole value for equality.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' The command runs on its own Connection, which is the one the Connection setter
                ' assigned, not necessarily a connection the caller opened separately.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows affected, so 0 means no row was
                ' changed by this call.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only if this method opened it from Closed. For example,
                ' a caller who opened it to run a transaction finds it still open afterwards,
                ' while a closed connection is opened for the call and closed again, even if
                ' ExecuteNonQuery throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
