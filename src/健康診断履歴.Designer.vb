<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 健康診断履歴
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T健康診断履歴マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T健康診断履歴マスターTableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T健康診断履歴マスター"
        '
        'T健康診断履歴マスターTableAdapter
        '
        Me.T健康診断履歴マスターTableAdapter.ClearBeforeFill = True
        '
        '健康診断履歴
        '
        Me.Name = "健康診断履歴"
        Me.Text = "健康診断履歴"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T健康診断履歴マスターTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T健康診断履歴マスターTableAdapter
End Class
