' Declares the controls, the typed dataset and the binding sources and table adapters of the
' family form, each as a Friend WithEvents field so that the Handles clauses of the form's
' handlers can attach to it. The Q family query source feeds the list, the count and the filter.
' The T family source and adapter take every write. The two adapters share one dataset, so a
' refill of either table changes what its bound controls show.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 家族
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 抽出Button builds the filter from this box and 抽出ComboBox: the combo text is taken as a column
    ''' name and this text as the value. For example, column 続柄 and text 長男 give "[続柄] = '長男'". A
    ''' name that is not a column makes the Filter setter throw, and the handler reports that to the
    ''' user.
    ''' </summary>
    Friend WithEvents 抽出TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 抽出条件Label As System.Windows.Forms.Label
    Friend WithEvents 抽出ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 抽出Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Removes the filter from the Q source and recounts, so 件数TextBox again shows every query row.
    ''' </summary>
    Friend WithEvents 抽出解除Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Status line set by the data handlers while they work; it is cleared after each confirmation
    ''' message box.
    ''' </summary>
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents クリアButton As System.Windows.Forms.Button
    Friend WithEvents 変更Button As System.Windows.Forms.Button
    Friend WithEvents 削除Button As System.Windows.Forms.Button
    Friend WithEvents 新規登録Button As System.Windows.Forms.Button
    ''' <summary>
    ''' Validates the form, ends the pending edit on the T source, updates the table and then
    ''' refills through Button1.
    ''' </summary>
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 社員情報Button As System.Windows.Forms.Button
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents メニューButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds both family tables, the employee tables and the combo tables; every adapter fills or
    ''' updates a table of this dataset.
    ''' </summary>
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    ''' <summary>
    ''' Its Current row supplies the 明細コード that 選択行へ移動 looks up in the T source, so the list
    ''' selection decides which T row is changed or deleted.
    ''' </summary>
    Friend WithEvents Q家族個人情報マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q家族個人情報マスターTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q家族個人情報マスターTableAdapter
    Friend WithEvents TableAdapterManager As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q家族個人情報マスターBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Q家族個人情報マスターBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T家族個人情報マスターTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T家族個人情報マスターTableAdapter
    ''' <summary>
    ''' Changes and deletes act on this source's Current row, so its Position must be set from the
    ''' list before each write.
    ''' </summary>
    Friend WithEvents T家族個人情報マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q社員マスターBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q社員マスターTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターTableAdapter
    Friend WithEvents 年月日DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 続柄DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族氏名DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族フリガナDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族生年月日DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 扶養義務の有無DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These six columns have the same names as the set above without the trailing 1; each field is
    ''' a separate column object.
    ''' </summary>
    Friend WithEvents 年月日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 続柄DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 家族氏名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 家族フリガナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 家族生年月日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 扶養義務の有無DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As DataGridViewTextBoxColumn
    Friend WithEvents 選択行TextBox As TextBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents 社員番号ToolStripComboBox As ToolStripComboBox
    Friend WithEvents IME変換 As Imecomp

    ''' <summary>
    ''' Windows API call that returns the milliseconds since the system started as a UInteger. The
    ''' value wraps to zero after 2^32 ms, about 49.7 days.
    ''' </summary>
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger
End Class
