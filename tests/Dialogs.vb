' Test helper: lets a test go through the program's modal windows. MessageBoxes answers the message boxes that
' MsgBox/MessageBox show (Mono's modal MessageBoxForm) from a timer on the test's own thread, in the order given, and
' keeps their texts; WhileShown opens a modal form (open: the click that opens it) and runs the test's steps on it
' once it is up, a failing step closing it and failing the test; Click raises a control's Click, or a LinkLabel's
' LinkClicked, as the mouse would; EnterRow clicks the cells of a grid's last bound row (where the navigator's add
' puts the new row) and types values into them, from the first column on; PickDate clicks a day on a calendar
' (which takes the focus, as a click does).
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

    Friend Sub WhileShown(Of T As Form)(open As Action, steps As Action(Of T))
        Dim failure As Exception = Nothing
        Dim ticker As New Timer() With {.Interval = 50}
        AddHandler ticker.Tick,
            Sub()
                Dim form = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If form Is Nothing Then Return
                ticker.Stop()
                Try
                    steps(form)
                Catch ex As Exception
                    failure = ex
                    form.Close()
                End Try
            End Sub
        ticker.Start()
        open()
        ticker.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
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

    Friend Sub PickDate(calendar As MonthCalendar, day As Date)
        calendar.Select()
        calendar.SetDate(day)
        GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(calendar, {New DateRangeEventArgs(day, day)})
    End Sub

End Module
