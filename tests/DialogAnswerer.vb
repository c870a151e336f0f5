Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that the program opens while a test runs: each message box is
''' recorded in Messages and answered with Answer; an InputBox gets InputText; any other modal form
''' is handed to OnForm (closed as OK when there is none). Works on the test's own thread, inside
''' the dialog's modal loop.
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Public InputText As String = ""
    Public OnForm As Action(Of Form)
    Private ReadOnly Seen As New HashSet(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    Public Sub New(Optional OnForm As Action(Of Form) = Nothing)
        Me.OnForm = OnForm
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray
            If Not F.Modal OrElse Seen.Contains(F) Then Continue For
            Seen.Add(F)
            If F.GetType.Name = "MessageBoxForm" Then
                Dim Text = F.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
                Messages.Add(CStr(Text))
                F.DialogResult = Answer
            ElseIf F.GetType Is GetType(Form) AndAlso F.Controls.OfType(Of TextBox).Any Then
                F.Controls.OfType(Of TextBox).First.Text = InputText
                F.Controls.OfType(Of Button).First(Function(B) B.DialogResult = DialogResult.OK OrElse B.Text = "OK").PerformClick()
            ElseIf OnForm IsNot Nothing Then
                OnForm(F)
            Else
                F.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        Ticker.Dispose()
    End Sub
End Class
