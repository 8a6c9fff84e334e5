' Adds a matching pair of helpers for each of several nullable columns to the row class nested
' inside the partial DataSet: an Is…Null function that asks DataRow.IsNull whether the column
' holds DBNull, and a Set…Null sub that writes Convert.DBNull into it through the row indexer.
' Every helper reaches its column through the tableQ社員マスターメイン１０ field, so that field has to be
' assigned before any of them runs. The Is forms only read the row. The Set forms are real edits:
' they fire the table's column-change events and can move the row's RowState.
Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Q社員マスターメイン１０Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Clears 役職コード. The indexer checks the write against the column, so if that column has
        ''' AllowDBNull set to False, this call throws NoNullAllowedException instead of clearing
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set役職コードNull()
            ' Convert.DBNull is the same object as DBNull.Value, which is the marker IsNull tests
            ' for.
            Me(Me.tableQ社員マスターメイン１０.役職コードColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only while 役職名 holds DBNull. Any stored value, including zero or a
        ''' blank-looking one, gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is役職名Null() As Boolean
            ' IsNull reads the row's default version, so during BeginEdit it reports on the
            ' proposed value rather than the committed one.
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.役職名Column)
        End Function

        ''' <summary>
        ''' Clearing counts as a change: a row that was Unchanged becomes Modified until
        ''' AcceptChanges is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set役職名Null()
            Me(Me.tableQ社員マスターメイン１０.役職名Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' After Set等級コードNull, this returns True until another value is assigned to 等級コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is等級コードNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.等級コードColumn)
        End Function

        ''' <summary>
        ''' ColumnChanging and ColumnChanged fire for this write exactly as for a normal value, with
        ''' DBNull as the proposed value seen by handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set等級コードNull()
            Me(Me.tableQ社員マスターメイン１０.等級コードColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Unlike a CType of the raw value, this never throws on DBNull, so it is the check to make
        ''' before converting 等級名.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is等級名Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.等級名Column)
        End Function

        ''' <summary>
        ''' On a row already marked Deleted, this indexer write throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set等級名Null()
            Me(Me.tableQ社員マスターメイン１０.等級名Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pure read: calling it any number of times leaves RowState and the column value
        ''' untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IstxtImageNoteNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.txtImageNoteColumn)
        End Function

        ''' <summary>
        ''' Overwrites whatever txtImageNote held; the previous current value is not kept in the
        ''' Current version afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SettxtImageNoteNull()
            Me(Me.tableQ社員マスターメイン１０.txtImageNoteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for 備考; a row just created with NewRow gives True here unless the column has a
        ''' non-null default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is備考Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.備考Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set備考Null()
            Me(Me.tableQ社員マスターメイン１０.備考Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull test as the others, applied to 携帯電話.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is携帯電話Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.携帯電話Column)
        End Function

        ''' <summary>
        ''' Clears only 携帯電話; no other contact column in this row is touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set携帯電話Null()
            Me(Me.tableQ社員マスターメイン１０.携帯電話Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsＥメールNull() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.ＥメールColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetＥメールNull()
            Me(Me.tableQ社員マスターメイン１０.ＥメールColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The four 赴任先 columns are tested one at a time; a False here says nothing about 赴任先住所１,
        ''' 住所２ or 電話番号.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is赴任先郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.赴任先郵便番号Column)
        End Function

        ''' <summary>
        ''' To blank every 赴任先 field, call all four Set…Null subs; each clears only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set赴任先郵便番号Null()
            Me(Me.tableQ社員マスターメイン１０.赴任先郵便番号Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is赴任先住所１Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.赴任先住所１Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set赴任先住所１Null()
            Me(Me.tableQ社員マスターメイン１０.赴任先住所１Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is赴任先住所２Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.赴任先住所２Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set赴任先住所２Null()
            Me(Me.tableQ社員マスターメイン１０.赴任先住所２Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is赴任先電話番号Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.赴任先電話番号Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set赴任先電話番号Null()
            Me(Me.tableQ社員マスターメイン１０.赴任先電話番号Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only when 本籍 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is本籍Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.本籍Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set本籍Null()
            Me(Me.tableQ社員マスターメイン１０.本籍Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull is not zero here: a row holding 0 in 繰越日数 gives False, while one cleared by
        ''' Set繰越日数Null gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is繰越日数Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.繰越日数Column)
        End Function

        ''' <summary>
        ''' Replaces any day count, including 0, with DBNull, so a later numeric read of the raw
        ''' value has to allow for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set繰越日数Null()
            Me(Me.tableQ社員マスターメイン１０.繰越日数Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same distinction as 繰越日数: a stored 0 is a value and gives False; only DBNull gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is新規取得日数Null() As Boolean
            Return Me.IsNull(Me.tableQ社員マスターメイン１０.新規取得日数Column)
        End Function

        ''' <summary>
        ''' Any event handler or constraint that rejects DBNull on 新規取得日数 makes this call throw
        ''' instead of clearing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set新規取得日数Null()
            Me(Me.tableQ社員マスターメイン１０.新規取得日数Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
