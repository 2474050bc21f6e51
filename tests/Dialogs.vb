Imports System.Reflection

' Answers the modal message boxes that a test's forms open: records what each said and closes it
' with the wanted answer. A WinForms timer on the test's thread ticks inside the modal loop.
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult
    ' Called once for each other form that opens while this is active (e.g. a modal picker).
    Public OnForm As Action(Of Form)
    Private ReadOnly Seen As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.Yes)
        Me.Answer = answer
        For Each f As Form In Application.OpenForms
            Seen.Add(f)
        Next
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In New ArrayList(Application.OpenForms)
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Texts.Add(Trim(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))))
                f.DialogResult = Answer
            ElseIf f.Visible AndAlso Seen.Add(f) AndAlso OnForm IsNot Nothing Then
                OnForm(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
