''' <summary>
''' The password prompt in front of the administrator's RegisterForm2025. The administrator's
''' password is not part of this program's source, so no password typed here is accepted:
''' PassIsNice stays False and the registration form stays closed.
''' </summary>
Public Class PassForm
    Public PassIsNice As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("Неверный пароль", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
        Me.Close()
    End Sub
End Class
