Public Class DayOnForm
    ''' <summary>
    ''' True only when the date in DateTimePicker1 was accepted with "Принять".
    ''' </summary>
    Public UseMe As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        UseMe = True
        Me.Close()
    End Sub
End Class
