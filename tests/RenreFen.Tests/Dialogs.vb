Imports System.Reflection

' Answers the modal windows that a job opens while a test drives it: message boxes are noted and
' closed with the chosen button, and a window of a given type is handed to the test's own answer.
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public MessageAnswer As DialogResult = DialogResult.OK
    Private ReadOnly answers As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents tick As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub Answer(Of T As Form)(ByVal action As Action(Of T))
        answers(GetType(T)) = Sub(f) action(DirectCast(f, T))
    End Sub

    Private Sub tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType.Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = MessageAnswer
            ElseIf f.Modal AndAlso answers.ContainsKey(f.GetType) AndAlso seen.Add(f) Then
                answers(f.GetType)(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Dispose()
    End Sub

End Class
