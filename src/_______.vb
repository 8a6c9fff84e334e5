''' <summary>
''' Checks a product key on a form bound to the company-info table. Loading fills that table. On
''' close, the typed key is compared with a fixed string: a match hands it to the 会社情報 form and
''' clicks that form's save button, anything else only shows a message.
''' </summary>
Public Class プロダクトキー


    Private Sub プロダクトキーLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles プロダクトキーLinkLabel.LinkClicked

        ' The wait cursor stays on while the browser starts, then goes back to the default.
        Cursor = Cursors.WaitCursor
        プロダクトキーLinkLabel.LinkVisited = True

        Dim hp As String
        hp = "https://www.software-shop.example/productkey"
        ' Opens the address with the system's default handler.
        Process.Start(hp)

        Cursor = Cursors.Default

    End Sub


    Private Sub プロダクトキー_Closed(sender As Object, e As EventArgs) Handles Me.Closed


        If プロダクトキーTextBox.Text = "YOUR_PRODUCT_KEY" Then
            会社情報.プロダクトキーTextBox.Text = プロダクトキーTextBox.Text
            会社情報.保存Button.PerformClick()
            MsgBox("              ありがとうございました。    ")
        ElseIf プロダクトキーTextBox.Text = "" Then
            MsgBox("      プロダクトキーを入れてください。")
            会社情報.Close()
        Else
            MsgBox("      プロダクトキーが違っています。")
            会社情報.Close()
        End If


        ' This runs after every branch, so 会社情報 is closed even after a successful save.
        Call 会社情報.Close()

    End Sub


    Private Sub T会社情報BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T会社情報BindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value and EndEdit moves the pending row edit into
        ' the dataset, so that UpdateAll writes it to the database.
        Me.Validate()
        Me.T会社情報BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__VisualBasic人事システム_SQLDataSet)

    End Sub

    Private Sub プロダクトキー_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T会社情報TableAdapter.Fill(Me.__VisualBasic人事システム_SQLDataSet.T会社情報)

    End Sub
End Class
