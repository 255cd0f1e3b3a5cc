''' <summary>
''' Answers the modal windows that a click opens. Each step runs on the next window that comes up as
''' the newest open form, found by a Windows Forms timer that ticks inside that window's own loop. The
''' step is posted to the window, so that a window it opens in turn is found by the next tick (Mono
''' does not tick a timer again while its handler runs). A window that comes up when no step is left
''' is closed and counted as extra.
''' </summary>
Public Class DialogAnswers
    Implements IDisposable

    Private ReadOnly steps As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New List(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private extra As Integer

    Private Sub New(answers() As Action(Of Form))
        For Each answer In answers
            steps.Enqueue(answer)
        Next
        For Each openForm As Form In Application.OpenForms
            seen.Add(openForm)
        Next
        Ticker.Start()
    End Sub

    ''' <summary>Picks a file in an open or save dialog by typing its path in the file name box.</summary>
    Public Shared Sub ChooseFile(dialog As Form, path As String)
        Dim boxes As New Queue(Of Control)(dialog.Controls.Cast(Of Control))
        While boxes.Count > 0
            Dim box = boxes.Dequeue()
            If TypeOf box Is ComboBox AndAlso CType(box, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then box.Text = path
            For Each child As Control In box.Controls
                boxes.Enqueue(child)
            Next
        End While
        Accept(dialog)
    End Sub

    Public Shared Sub Accept(dialog As Form)
        dialog.AcceptButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action with these answers, then fails unless every step ran and no other window came up.
    ''' </summary>
    Public Shared Sub Run(action As Action, ParamArray answers() As Action(Of Form))
        Using dialogs As New DialogAnswers(answers)
            action()
            Assert.Equal(0, dialogs.steps.Count)
            Assert.Equal(0, dialogs.extra)
        End Using
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        If Application.OpenForms.Count = 0 Then Exit Sub
        Dim newest = Application.OpenForms(Application.OpenForms.Count - 1)
        If seen.Contains(newest) OrElse Not newest.Visible Then Exit Sub
        seen.Add(newest)
        If steps.Count = 0 Then
            extra += 1
            newest.Close()
        Else
            newest.BeginInvoke(steps.Dequeue(), newest)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
