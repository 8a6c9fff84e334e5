''' <summary>
''' Closes the product-key screen first with an empty key and then with a wrong one, checking each
''' message, that 会社情報 closes too, and that T会社情報 keeps an empty key.
''' </summary>
Public Class プロダクトキーTests

    <Fact>
    Public Sub ClosingWithAnEmptyOrAWrongKeyShowsItsMessageAndStoresNothing()
        StandIn.Start()
        Dim forms = VisualBasic人事システム.My.MyProject.Forms
        For Each attempt In {({"", "プロダクトキーを入れてください。"}), ({"ABCD-1234-EFGH", "プロダクトキーが違っています。"})}
            forms.会社情報.Show()
            forms.プロダクトキー.Show()
            forms.プロダクトキー.プロダクトキーTextBox.Text = attempt(0)
            Using boxes As New MessageBoxes()
                forms.プロダクトキー.Close()
                Assert.Equal({attempt(1)}, boxes.Texts)
            End Using
            Assert.Empty(Application.OpenForms.OfType(Of 会社情報)())
        Next
        Assert.Equal("", StandIn.Query("SELECT プロダクトキー FROM dbo.T会社情報").Rows(0)(0))
    End Sub

End Class
