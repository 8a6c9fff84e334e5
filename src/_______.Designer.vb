<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class プロダクトキー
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(プロダクトキー))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.プロダクトキーの入力Label = New System.Windows.Forms.Label()
        Me.プロダクトキーTextBox = New System.Windows.Forms.TextBox()
        Me.プロダクトキーLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.__VisualBasic人事システム_SQLDataSet = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSet()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報TableAdapter = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.TableAdapterManager = New VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T会社情報BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.T会社情報BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Panel1.SuspendLayout()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T会社情報BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.プロダクトキーの入力Label)
        Me.Panel1.Controls.Add(Me.プロダクトキーTextBox)
        Me.Panel1.Controls.Add(Me.プロダクトキーLinkLabel)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(452, 193)
        Me.Panel1.TabIndex = 7
        '
        'プロダクトキーの入力Label
        '
        Me.プロダクトキーの入力Label.AutoSize = True
        Me.プロダクトキーの入力Label.ForeColor = System.Drawing.Color.Blue
        Me.プロダクトキーの入力Label.Location = New System.Drawing.Point(16, 12)
        Me.プロダクトキーの入力Label.Name = "プロダクトキーの入力Label"
        Me.プロダクトキーの入力Label.Size = New System.Drawing.Size(135, 15)
        Me.プロダクトキーの入力Label.TabIndex = 5
        Me.プロダクトキーの入力Label.Text = "プロダクトキーの入力："
        '
        'プロダクトキーTextBox
        '
        Me.プロダクトキーTextBox.Location = New System.Drawing.Point(141, 63)
        Me.プロダクトキーTextBox.Name = "プロダクトキーTextBox"
        Me.プロダクトキーTextBox.Size = New System.Drawing.Size(166, 22)
        Me.プロダクトキーTextBox.TabIndex = 0
        '
        'プロダクトキーLinkLabel
        '
        Me.プロダクトキーLinkLabel.AutoSize = True
        Me.プロダクトキーLinkLabel.Location = New System.Drawing.Point(90, 128)
        Me.プロダクトキーLinkLabel.Name = "プロダクトキーLinkLabel"
        Me.プロダクトキーLinkLabel.Size = New System.Drawing.Size(263, 15)
        Me.プロダクトキーLinkLabel.TabIndex = 3
        Me.プロダクトキーLinkLabel.TabStop = True
        Me.プロダクトキーLinkLabel.Text = "https://www.software-shop.example/productkey"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(43, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(362, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ぜひとも下記サイトより「プロダクトキー」をご購入ください。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '__VisualBasic人事システム_SQLDataSet
        '
        Me.__VisualBasic人事システム_SQLDataSet.DataSetName = "__VisualBasic人事システム_SQLDataSet"
        Me.__VisualBasic人事システム_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__VisualBasic人事システム_SQLDataSet
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.Tセキュリティアクセス保護TableAdapter = Nothing
        Me.TableAdapterManager.Tセキュリティ起動時TableAdapter = Nothing
        Me.TableAdapterManager.Tその他コンボTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T人事考課TableAdapter = Nothing
        Me.TableAdapterManager.T人事考課セキュリティ２TableAdapter = Nothing
        Me.TableAdapterManager.T人事考課セキュリティTableAdapter = Nothing
        Me.TableAdapterManager.T人事関連書類TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Me.T会社情報TableAdapter
        Me.TableAdapterManager.T健康診断履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T大学名TableAdapter = Nothing
        Me.TableAdapterManager.T家族個人情報マスターTableAdapter = Nothing
        Me.TableAdapterManager.T年月TableAdapter = Nothing
        Me.TableAdapterManager.T年次有給休暇TableAdapter = Nothing
        Me.TableAdapterManager.T役職マスターTableAdapter = Nothing
        Me.TableAdapterManager.T手紙文TableAdapter = Nothing
        Me.TableAdapterManager.T最終学歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T期日制限TableAdapter = Nothing
        Me.TableAdapterManager.T残業集計マスターTableAdapter = Nothing
        Me.TableAdapterManager.T研修マスターTableAdapter = Nothing
        Me.TableAdapterManager.T研修履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社内履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与情報マスターTableAdapter = Nothing
        Me.TableAdapterManager.T社員給与情報マスター累積TableAdapter = Nothing
        Me.TableAdapterManager.T等級マスターTableAdapter = Nothing
        Me.TableAdapterManager.T覚え書きTableAdapter = Nothing
        Me.TableAdapterManager.T覚え書き項目TableAdapter = Nothing
        Me.TableAdapterManager.T資格免許マスターTableAdapter = Nothing
        Me.TableAdapterManager.T資格免許明細マスターTableAdapter = Nothing
        Me.TableAdapterManager.T賞罰マスターTableAdapter = Nothing
        Me.TableAdapterManager.T賞罰履歴マスターTableAdapter = Nothing
        Me.TableAdapterManager.T車両マスターTableAdapter = Nothing
        Me.TableAdapterManager.T車両履歴TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T通勤経路TableAdapter = Nothing
        Me.TableAdapterManager.T部署マスターTableAdapter1 = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = VisualBasic人事システム.__VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T会社情報BindingNavigator
        '
        Me.T会社情報BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T会社情報BindingNavigator.BindingSource = Me.T会社情報BindingSource
        Me.T会社情報BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T会社情報BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T会社情報BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T会社情報BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T会社情報BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T会社情報BindingNavigatorSaveItem})
        Me.T会社情報BindingNavigator.Location = New System.Drawing.Point(0, 177)
        Me.T会社情報BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T会社情報BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T会社情報BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T会社情報BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T会社情報BindingNavigator.Name = "T会社情報BindingNavigator"
        Me.T会社情報BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T会社情報BindingNavigator.Size = New System.Drawing.Size(463, 27)
        Me.T会社情報BindingNavigator.TabIndex = 8
        Me.T会社情報BindingNavigator.Text = "BindingNavigator1"
        Me.T会社情報BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'T会社情報BindingNavigatorSaveItem
        '
        Me.T会社情報BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T会社情報BindingNavigatorSaveItem.Image = CType(resources.GetObject("T会社情報BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T会社情報BindingNavigatorSaveItem.Name = "T会社情報BindingNavigatorSaveItem"
        Me.T会社情報BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T会社情報BindingNavigatorSaveItem.Text = "データの保存"
        '
        'プロダクトキー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 204)
        Me.Controls.Add(Me.T会社情報BindingNavigator)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "プロダクトキー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "プロダクトキー"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.__VisualBasic人事システム_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T会社情報BindingNavigator.ResumeLayout(False)
        Me.T会社情報BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents プロダクトキーLinkLabel As LinkLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents プロダクトキーの入力Label As Label
    Friend WithEvents プロダクトキーTextBox As TextBox
    Friend WithEvents __VisualBasic人事システム_SQLDataSet As __VisualBasic人事システム_SQLDataSet
    Friend WithEvents T会社情報BindingSource As BindingSource
    Friend WithEvents T会社情報TableAdapter As __VisualBasic人事システム_SQLDataSetTableAdapters.T会社情報TableAdapter
    Friend WithEvents TableAdapterManager As __VisualBasic人事システム_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T会社情報BindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents T会社情報BindingNavigatorSaveItem As ToolStripButton
End Class
