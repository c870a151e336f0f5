''' <summary>
''' Shows a report of class teachers dated by the DayOn setting and sized to nearly fill the primary
''' screen, while InitMe calls KlRukData.SetMe on the printing dataset.
''' </summary>
Public Class PrintKlRukForm
    Public Sub InitMe()
        PrintingDataSet.KlRukData.SetMe()
    End Sub
    Private Sub PrintKlRukForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim formWidth As Integer
        Dim formHeight As Integer
        Text = "Классные руководители на " & Format(My.Settings.DayOn, "dd MMMM yyyy")
        formWidth = Screen.PrimaryScreen.Bounds.Width - 20
        formHeight = Screen.PrimaryScreen.Bounds.Height - 80
        Location = New Point(0, 0)
        ClientSize = New Size(formWidth, formHeight)
        ReportViewer1.RefreshReport()
    End Sub
End Class
