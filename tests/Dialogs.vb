Imports System.Reflection

''' <summary>
''' Answers the modal windows (message boxes, password and problem dialogs) that the add-in opens
''' while a test runs, the way a person would, and records the message boxes' texts.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Private ReadOnly timer As New Timer() With {.Interval = 30}
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    ''' <summary>The next modal window other than a message box gets this answer.</summary>
    Public Sub Answer(action As Action(Of Form))
        answers.Enqueue(action)
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        ' The newest window first: a message box over a dialog is answered before the dialog.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            If Not form.Modal OrElse Not form.Visible Then Continue For
            Dim textField As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If textField IsNot Nothing Then
                Messages.Add(CStr(textField.GetValue(form)))
                form.Close()
            ElseIf answers.Count > 0 Then
                ' Run outside the tick: Mono does not tick again while a tick handler waits in a
                ' message box.
                form.BeginInvoke(answers.Dequeue(), form)
            Else
                form.Close()
            End If
            Exit For
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class
