' Declares the fields of a Windows Forms form: text boxes, tool strips and their items, binding
' sources, typed TableAdapters from the dataset class, DataGridView text columns, buttons, a
' ToolTip, a Timer and one string field. Every control and component field is Friend and
' WithEvents, so any code in the assembly can reach it, and Handles clauses in the class bind to
' whatever instance the field currently holds. Each field starts as Nothing until something
' assigns it. The DesignerGenerated attribute marks this class for the Windows Forms designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 社員給与情報マスター
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each numbered item has a pair of TextBox fields, one with and one without 金額 in the name.
    ''' Because they are WithEvents, assigning a new TextBox to a field unhooks Handles-based
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents 控除１３金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１４金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１５TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１５金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１６TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１６金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１７TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１７金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１８TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１８金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１９TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除１９金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除２０TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 控除２０金額TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 口座番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' This ToolStrip and the three items that follow make one group. The trailing digits in
    ''' 社員番号ToolStripLabel2 and 社員番号ToolStripTextBox1 exist only because other tool strips reuse the
    ''' same base names, and field names must be unique within the class.
    ''' </summary>
    Friend WithEvents FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 社員番号ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 社員番号ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton1 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A BindingSource sits between bound controls and a data source. Swapping its DataSource or
    ''' moving its Position changes what every control bound through it shows.
    ''' </summary>
    Friend WithEvents T社員給与情報マスターBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This field and __VisualBasic人事システム_SQLDataSet1 share the same typed dataset class. They can
    ''' hold two independent instances, so rows filled into one are not seen through the other
    ''' unless both fields reference the same object.
    ''' </summary>
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    Friend WithEvents 社員番号ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 社員番号ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 社員番号ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 氏名ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 氏名ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 社員番号FillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 社員番号ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 社員番号FillToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 銀行コードFillToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 銀行コードFillToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 銀行コードFillToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillToolStripButton3 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Each TableAdapter field has its own adapter class from the dataset's TableAdapters
    ''' namespace. This field, like the others, is Nothing until an instance is assigned to it.
    ''' </summary>
    Friend WithEvents Q銀行支店TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q銀行支店TableAdapter
    Friend WithEvents Q社員マスターコンボTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターコンボTableAdapter
    Friend WithEvents Q資格免許明細マスターサブTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q資格免許明細マスターサブTableAdapter
    Friend WithEvents Q社内履歴マスターサブTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社内履歴マスターサブTableAdapter
    Friend WithEvents Q通勤経路サブTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q通勤経路サブTableAdapter
    Friend WithEvents Q通勤費合計抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q通勤費合計抽出TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q通勤費合計抽出TableAdapter
    Friend WithEvents Q家族個人情報マスターサブTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q家族個人情報マスターサブTableAdapter
    Friend WithEvents Q給与情報最終TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与情報最終TableAdapter
    Friend WithEvents Q給与情報件数TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q給与情報件数TableAdapter
    Friend WithEvents Q家族個人情報マスター扶養有合計サブTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q家族個人情報マスター扶養有合計サブTableAdapter
    Friend WithEvents Q支店抽出TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q支店抽出TableAdapter
    Friend WithEvents QフリガナTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.QフリガナTableAdapter
    Friend WithEvents GINKOUクエリTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.GINKOUクエリTableAdapter
    Friend WithEvents SITENクエリBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SITENクエリTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.SITENクエリTableAdapter
    Friend WithEvents Q社員給与情報マスター合計TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員給与情報マスター合計TableAdapter
    Friend WithEvents T社員給与マスターTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T社員給与マスターTableAdapter
    ''' <summary>
    ''' ToolTip1 is one component that can give tooltip text to any number of controls, so no
    ''' per-control tooltip field is needed.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Q社員給与情報マスタークエリTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員給与情報マスタークエリTableAdapter
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so a
    ''' Tick handler can update these controls directly. It never fires while the form's thread is
    ''' busy in another handler.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Q社員給与情報マスター合計抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q社員給与情報マスター合計抽出TableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員給与情報マスター合計抽出TableAdapter
    Friend WithEvents __VisualBasic人事システム_SQLDataSet1 As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet
    Friend WithEvents Q銀行支店BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The TextBox2 fields are separate controls from the same-named TextBox fields declared above.
    ''' Changing one does not affect the other, and handlers must name the exact field they mean.
    ''' </summary>
    Friend WithEvents 控除１７TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 控除１８TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 控除１９TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 控除２０TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 基本給TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 控除１５TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 手当１８TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each DataGridViewTextBoxColumn field holds a column object that can be added to a grid.
    ''' Declaring it WithEvents keeps the column reachable by name from code in the class.
    ''' </summary>
    Friend WithEvents 社員番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 社員氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年月日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 続柄DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族氏名フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族生年月日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家族年齢DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 扶養義務の有無DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 明細コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Q社員マスターメインBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q社員マスターメインTableAdapter As VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.Q社員マスターメインTableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents インポートButton As System.Windows.Forms.Button
    Friend WithEvents 一括削除Button As System.Windows.Forms.Button
    ''' <summary>
    ''' 銀行コードDataGridViewTextBoxColumn1 and 銀行コードDataGridViewTextBoxColumn are different columns
    ''' despite the shared base name, and the same holds for the two 銀行名 columns. Code that looks a
    ''' column up must use the exact field.
    ''' </summary>
    Friend WithEvents 銀行コードDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 銀行名DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支店コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 銀行コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 銀行名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This column field has no DataGridViewTextBoxColumn suffix, unlike its neighbours, so
    ''' searches on that suffix will miss it.
    ''' </summary>
    Friend WithEvents 銀行コード_支店コード As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level declares a Private instance field, so each open form has its own value
    ''' and it is not visible outside the class. It is not WithEvents, and it holds Nothing, not a
    ''' string, until assigned.
    ''' </summary>
    Dim パス As String

End Class
