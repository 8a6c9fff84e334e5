<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 賞罰履歴
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T賞罰履歴マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T賞罰履歴マスターTableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T賞罰履歴マスター"
        '
        'T賞罰履歴マスターTableAdapter
        '
        Me.T賞罰履歴マスターTableAdapter.ClearBeforeFill = True
        '
        '賞罰履歴
        '
        Me.Name = "賞罰履歴"
        Me.Text = "賞罰履歴"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T賞罰履歴マスターTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T賞罰履歴マスターTableAdapter
End Class
