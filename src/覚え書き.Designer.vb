<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 覚え書き
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T覚え書きTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T覚え書きTableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T覚え書き"
        '
        'T覚え書きTableAdapter
        '
        Me.T覚え書きTableAdapter.ClearBeforeFill = True
        '
        '覚え書き
        '
        Me.Name = "覚え書き"
        Me.Text = "覚え書き"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T覚え書きTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T覚え書きTableAdapter
End Class
