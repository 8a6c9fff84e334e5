<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 研修履歴
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T研修履歴マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T研修履歴マスターTableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T研修履歴マスター"
        '
        'T研修履歴マスターTableAdapter
        '
        Me.T研修履歴マスターTableAdapter.ClearBeforeFill = True
        '
        '研修履歴
        '
        Me.Name = "研修履歴"
        Me.Text = "研修履歴"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T研修履歴マスターTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T研修履歴マスターTableAdapter
End Class
