<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 残業履歴
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T残業集計マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T残業集計マスターTableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T残業集計マスター"
        '
        'T残業集計マスターTableAdapter
        '
        Me.T残業集計マスターTableAdapter.ClearBeforeFill = True
        '
        '残業履歴
        '
        Me.Name = "残業履歴"
        Me.Text = "残業履歴"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T残業集計マスターTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T残業集計マスターTableAdapter
End Class
