Imports System.Reflection

' Answers the modal windows that a job opens while a test drives it: message boxes are noted and
' closed with the chosen button, and a window of a given type is handed to the test's own answer.
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public MessageAnswer As DialogResult = DialogResult.OK
    Private ReadOnly answers As New Dictionary(Of String, Action(Of Form))
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents tick As New Timer With {.Interval = 50, .Enabled = True}

    Public Sub Answer(Of T As Form)(ByVal action As Action(Of T))
        Answer(GetType(T).Name, Sub(f) action(DirectCast(f, T)))
    End Sub

    ' A window known only by its type's name, such as the file dialog's ("DialogForm").
    Public Sub Answer(ByVal sTypeName As String, ByVal action As Action(Of Form))
        answers(sTypeName) = action
    End Sub

    Private Sub tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType.Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = MessageAnswer
            ElseIf f.Modal AndAlso answers.ContainsKey(f.GetType.Name) AndAlso seen.Add(f) Then
                answers(f.GetType.Name)(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Dispose()
    End Sub

End Class
