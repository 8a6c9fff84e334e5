' Defines the typed row for EmployeeDetailDataTable. Its constructor caches the owning table in
' employeeTable, and each property reads or writes one column through that table's column objects.
' Getters convert the stored Object with CType. For every property except 社員番号, a DBNull value
' makes that conversion fail, and the resulting InvalidCastException is rethrown as
' StrongTypingException with the original as its inner exception. Setters write straight through
' the row indexer, so the usual DataRow rules apply: constraints are checked, change events fire
' and RowState moves to Modified. Reading a property therefore needs a real value in its column;
' check with the row's IsNull first when DBNull is possible.
Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class EmployeeDetailRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' A DataRowBuilder is only supplied by the owning DataTable, so rows come from that table
        ''' (for example through NewRow). Friend keeps the constructor out of reach of other
        ''' assemblies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Has to run first, because the base constructor binds the row to its table and
            ' Me.Table is only meaningful afterwards.
            MyBase.New(rb)
            ' Casting once here spares every property a cast on each access. If the row's table is
            ' not an EmployeeDetailDataTable, this throws InvalidCastException and the row is not
            ' created.
            Me.employeeTable = CType(Me.Table, EmployeeDetailDataTable)
        End Sub

        ''' <summary>
        ''' Unlike every other property here, the getter has no Try block, so a DBNull 社員番号 surfaces
        ''' as the raw InvalidCastException from CType rather than as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 社員番号() As String
            Get
                ' CType on an Object follows Visual Basic conversion rules, so a boxed number
                ' stored in this column would come back as its string form rather than failing.
                Return CType(Me(Me.employeeTable.社員番号Column), String)
            End Get
            Set(ByVal value As String)
                ' The indexer raises ColumnChanging and ColumnChanged around the store, so
                ' table-level handlers can inspect or reject the new 社員番号.
                Me(Me.employeeTable.社員番号Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Shows the pattern the remaining string properties share: the getter catches the cast
        ''' failure caused by DBNull, and the setter writes the value as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 氏名() As String
            Get
                ' Only InvalidCastException is caught. Anything else from the indexer, such as
                ' DeletedRowInaccessibleException on a deleted row, passes through unchanged.
                Try
                    Return CType(Me(Me.employeeTable.氏名Column), String)
                Catch e As Global.System.InvalidCastException
                    ' The message names table 'Q社員マスターメイン１１' and the column. The failed cast is
                    ' kept as InnerException for callers that need the underlying error.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '氏名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.氏名Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads フリガナ through the same guarded cast; a DBNull value gives StrongTypingException
        ''' naming 'フリガナ'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property フリガナ() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.フリガナColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.フリガナColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String-typed, so any stored text is returned as is. Only DBNull makes the read fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 性別() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.性別Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '性別' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.性別Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A Date cannot carry DBNull, so both directions need a real date: reading a DBNull 生年月日
        ''' throws, and this setter has no way to write DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 生年月日() As Date
            Get
                Try
                    ' CType to Date returns a boxed DateTime unchanged, and Visual Basic
                    ' conversion also accepts a stored string that parses as a date.
                    Return CType(Me(Me.employeeTable.生年月日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '生年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.employeeTable.生年月日Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Worked case: a stored 42 returns 42, while a stored DBNull throws StrongTypingException
        ''' naming '年齢'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 年齢() As Integer
            Get
                Try
                    ' If the column held a Double or Decimal, CType would round to even, so 29.5
                    ' gives 30 and 30.5 gives 30. A value outside the Integer range raises
                    ' OverflowException, which this Catch does not handle.
                    Return CType(Me(Me.employeeTable.年齢Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '年齢' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.employeeTable.年齢Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded Date read as 生年月日, applied to 入社年月日.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 入社年月日() As Date
            Get
                Try
                    Return CType(Me(Me.employeeTable.入社年月日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '入社年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.employeeTable.入社年月日Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Each column is stored on its own. Setting 入社年月日 or any other property never updates 勤続１,
        ''' so related values must each be assigned by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 勤続１() As Integer
            Get
                Try
                    Return CType(Me(Me.employeeTable.勤続１Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '勤続１' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed on assignment; the column then holds it under its own
                ' DataType.
                Me(Me.employeeTable.勤続１Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A row whose 退職年月日 holds DBNull throws on read, so test the column with IsNull before
        ''' using this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 退職年月日() As Date
            Get
                Try
                    Return CType(Me(Me.employeeTable.退職年月日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '退職年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.employeeTable.退職年月日Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of 勤続１ and 退職年月日; the getter returns only what was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 勤続２() As Integer
            Get
                Try
                    Return CType(Me(Me.employeeTable.勤続２Column), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '勤続２' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.employeeTable.勤続２Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Each 自宅 column (郵便番号, 住所１, 住所２) has its own guarded getter, so one DBNull field does not
        ''' stop the others from being read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 自宅郵便番号() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.自宅郵便番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '自宅郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.自宅郵便番号Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 自宅住所１() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.自宅住所１Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '自宅住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writing 自宅住所１ leaves 自宅住所２ as it was; the two columns have separate setters.
                Me(Me.employeeTable.自宅住所１Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 自宅住所２() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.自宅住所２Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '自宅住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.自宅住所２Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A failed read names '電話番号' in the StrongTypingException message, which tells this column
        ''' apart from the other string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 電話番号() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.電話番号Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.電話番号Column) = value
            End Set
        End Property

        ''' <summary>
        ''' 最終学歴, 学校名 and 履修専攻 are stored separately; none of their setters checks or fills the
        ''' others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 最終学歴() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.最終学歴Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '最終学歴' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.最終学歴Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 学校名() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.学校名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '学校名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.学校名Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 履修専攻() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.履修専攻Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '履修専攻' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.履修専攻Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Another Date column: DBNull cannot be returned as a Date, hence the
        ''' StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 卒業年月日() As Date
            Get
                Try
                    Return CType(Me(Me.employeeTable.卒業年月日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '卒業年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.employeeTable.卒業年月日Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as String, so this getter and setter move text only, using the same DBNull guard
        ''' as the other strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 写真() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.写真Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '写真' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.写真Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored 卒業中退 text, or throws StrongTypingException when the column is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 卒業中退() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.卒業中退Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '卒業中退' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.卒業中退Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter mirror the other Date properties; a stored DateTime comes back exactly
        ''' as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 異動年月日() As Date
            Get
                Try
                    Return CType(Me(Me.employeeTable.異動年月日Column), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '異動年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.employeeTable.異動年月日Column) = value
            End Set
        End Property

        ''' <summary>
        ''' 部署コード and 部署名 are separate columns. Assigning a new 部署コード leaves 部署名 unchanged unless it
        ''' is also set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 部署コード() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.部署コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '部署コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.部署コードColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The guarded read reports '部署名' in its message when the column holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 部署名() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.部署名Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '部署名' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.employeeTable.部署名Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded string read for 役職コード, the last column exposed by this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property 役職コード() As String
            Get
                Try
                    Return CType(Me(Me.employeeTable.役職コードColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員マスターメイン１１' にある列 '役職コード' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Between BeginEdit and EndEdit, writes like this one are held as proposed values,
                ' and the row's change notifications are suspended until EndEdit.
                Me(Me.employeeTable.役職コードColumn) = value
            End Set
        End Property

    End Class

End Class
