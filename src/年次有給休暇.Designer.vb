<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 年次有給休暇
    Inherits 明細画面

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.T年次有給休暇TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T年次有給休暇TableAdapter()
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '明細BindingSource
        '
        Me.明細BindingSource.DataMember = "T年次有給休暇"
        '
        'T年次有給休暇TableAdapter
        '
        Me.T年次有給休暇TableAdapter.ClearBeforeFill = True
        '
        '年次有給休暇
        '
        Me.Name = "年次有給休暇"
        Me.Text = "年次有給休暇"
        CType(Me.明細BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents T年次有給休暇TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T年次有給休暇TableAdapter
End Class
