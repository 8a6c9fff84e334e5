' Test helper: lets a test go through the program's modal windows. MessageBoxes answers the message boxes that
' MsgBox/MessageBox show (Mono's modal MessageBoxForm) from a timer on the test's own thread, in the order given, and
' keeps their texts; WhenShown runs the test's steps on a form once it is up (for one opened with ShowDialog); Click
' raises a control's Click, or a LinkLabel's LinkClicked, as the mouse would; EnterRow clicks the cells of a grid's
' last bound row (where the navigator's add puts the new row) and types values into them, from the first column on.
Friend Class MessageBoxes
    Implements IDisposable

    Private ReadOnly answers As Queue(Of DialogResult)
    Private WithEvents Ticker As New Timer() With {.Interval = 50}
    Friend ReadOnly Texts As New List(Of String)

    ' One answer per box, in order; a box past the last answer is answered OK.
    Friend Sub New(ParamArray answers() As DialogResult)
        Me.answers = New Queue(Of DialogResult)(answers)
        Ticker.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each box As Form In Application.OpenForms
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Texts.Add(CStr(text.GetValue(box)).Trim())
                box.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                box.Close()
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class

Friend Module Dialogs

    Friend Sub WhenShown(Of T As Form)(steps As Action(Of T))
        Dim ticker As New Timer() With {.Interval = 50}
        AddHandler ticker.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    If TypeOf form Is T AndAlso form.Visible Then
                        ticker.Dispose()
                        steps(DirectCast(form, T))
                        Return
                    End If
                Next
            End Sub
        ticker.Start()
    End Sub

    Friend Sub Click(control As Control)
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        If TypeOf control Is LinkLabel Then
            Dim link = DirectCast(control, LinkLabel)
            GetType(LinkLabel).GetMethod("OnLinkClicked", flags).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        End If
        GetType(Control).GetMethod("OnClick", flags).Invoke(control, {EventArgs.Empty})
    End Sub

    Friend Sub EnterRow(grid As DataGridView, ParamArray values() As String)
        Dim row = grid.Rows(DirectCast(grid.DataSource, BindingSource).Count - 1)
        For i = 0 To values.Length - 1
            grid.CurrentCell = row.Cells(i)
            grid.CurrentCell.Value = values(i)
        Next
    End Sub

End Module
