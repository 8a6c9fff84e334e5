<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 保護
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.保護するCheckBox = New System.Windows.Forms.CheckBox()
        Me.保護を解除するCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        '閉じるButton
        '
        Me.閉じるButton.ForeColor = System.Drawing.Color.Green
        Me.閉じるButton.Location = New System.Drawing.Point(83, 124)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 1023
        Me.閉じるButton.Text = "閉じる"
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        '保護するCheckBox
        '
        Me.保護するCheckBox.AutoSize = True
        Me.保護するCheckBox.ForeColor = System.Drawing.Color.Green
        Me.保護するCheckBox.Location = New System.Drawing.Point(63, 35)
        Me.保護するCheckBox.Name = "保護するCheckBox"
        Me.保護するCheckBox.Size = New System.Drawing.Size(83, 19)
        Me.保護するCheckBox.TabIndex = 1024
        Me.保護するCheckBox.Text = "保護する"
        Me.保護するCheckBox.UseVisualStyleBackColor = True
        '
        '保護を解除するCheckBox
        '
        Me.保護を解除するCheckBox.AutoSize = True
        Me.保護を解除するCheckBox.ForeColor = System.Drawing.Color.Green
        Me.保護を解除するCheckBox.Location = New System.Drawing.Point(63, 75)
        Me.保護を解除するCheckBox.Name = "保護を解除するCheckBox"
        Me.保護を解除するCheckBox.Size = New System.Drawing.Size(124, 19)
        Me.保護を解除するCheckBox.TabIndex = 1025
        Me.保護を解除するCheckBox.Text = "保護を解除する"
        Me.保護を解除するCheckBox.UseVisualStyleBackColor = True
        '
        '保護
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(255, 183)
        Me.Controls.Add(Me.保護を解除するCheckBox)
        Me.Controls.Add(Me.保護するCheckBox)
        Me.Controls.Add(Me.閉じるButton)
        Me.Name = "保護"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "保護"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 閉じるButton As System.Windows.Forms.Button
    Friend WithEvents 保護するCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 保護を解除するCheckBox As System.Windows.Forms.CheckBox
End Class
