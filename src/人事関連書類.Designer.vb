<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 人事関連書類
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T人事関連書類TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T人事関連書類TableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T人事関連書類"
        '
        'T人事関連書類TableAdapter
        '
        Me.T人事関連書類TableAdapter.ClearBeforeFill = True
        '
        '人事関連書類
        '
        Me.Name = "人事関連書類"
        Me.Text = "人事関連書類"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T人事関連書類TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T人事関連書類TableAdapter
End Class
