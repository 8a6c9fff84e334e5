<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 資格免許
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T資格免許明細マスターTableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T資格免許明細マスターTableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T資格免許明細マスター"
        '
        'T資格免許明細マスターTableAdapter
        '
        Me.T資格免許明細マスターTableAdapter.ClearBeforeFill = True
        '
        '資格免許
        '
        Me.Name = "資格免許"
        Me.Text = "資格免許"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T資格免許明細マスターTableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T資格免許明細マスターTableAdapter
End Class
