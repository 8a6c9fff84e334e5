<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 車両履歴
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T車両履歴TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T車両履歴TableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T車両履歴"
        '
        'T車両履歴TableAdapter
        '
        Me.T車両履歴TableAdapter.ClearBeforeFill = True
        '
        '車両履歴
        '
        Me.Name = "車両履歴"
        Me.Text = "車両履歴"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T車両履歴TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T車両履歴TableAdapter
End Class
