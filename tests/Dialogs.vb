Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs a click that opens modal windows and answers them, so that no test waits for a person:
' each MsgBox is recorded and closed, each other window that opens gets the next answer in turn,
' and a window left over when the answers run out is closed.
Friend Class Dialogs
    Private ReadOnly messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly before As New List(Of Form)
    Private ReadOnly busy As New List(Of Form)
    Private ReadOnly closed As New List(Of Form)
    Private failure As Exception

    Public Shared Function Run(ByVal click As Action, ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim d As New Dialogs
        For Each a As Action(Of Form) In answers
            d.answers.Enqueue(a)
        Next
        For Each f As Form In Application.OpenForms
            d.before.Add(f)
        Next
        d.Pump(click)
        If d.failure IsNot Nothing Then Throw d.failure
        Return d.messages
    End Function

    ' Mono fires no timer again while its Tick runs, so each modal level gets a timer of its own.
    Private Sub Pump(ByVal action As Action)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, AddressOf Answer
            timer.Start()
            action()
        End Using
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        If Application.OpenForms.Count = 0 Then Exit Sub
        Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If before.Contains(top) OrElse busy.Contains(top) OrElse Not top.Visible Then Exit Sub
        If top.GetType().Name = "MessageBoxForm" Then
            messages.Add(top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(top))
        ElseIf answers.Count > 0 AndAlso failure Is Nothing Then
            busy.Add(top)
            Try
                Dim answer As Action(Of Form) = answers.Dequeue()
                Pump(Sub() answer(top))
            Catch ex As Exception
                failure = ex
            End Try
            busy.Remove(top)
            If failure Is Nothing Then Exit Sub
        End If
        If closed.Contains(top) Then
            ' It would not close (Mono leaves a form disabled under a modal one that was only disposed).
            top.Dispose()
        Else
            closed.Add(top)
            top.Close()
        End If
    End Sub
End Class
