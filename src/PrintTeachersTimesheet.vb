' Shows a teachers' workload report dated by the DayOn setting, while InitMe passes a DataGridView
' to TeachersTimeSheet.SetMe on the printing dataset.
Imports AssistantPro.PrintingDataSet

Public Class PrintTeachersTimesheet

    Public Sub InitMe(DGV As DataGridView)
        PrintingDataSet.TeachersTimeSheet.SetMe(DGV)
    End Sub

    Private Sub PrintTeachersTimesheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim formWidth As Integer
        Dim formHeight As Integer
        Text = "Нагрузка учителей на " & Format(My.Settings.DayOn, "dd MMMM yyyy")
        ' The client area is the primary screen less 20 pixels wide and 80 high, placed at the
        ' top-left corner.
        formWidth = Screen.PrimaryScreen.Bounds.Width - 20
        formHeight = Screen.PrimaryScreen.Bounds.Height - 80
        Location = New Point(0, 0)
        ClientSize = New Size(formWidth, formHeight)
        ReportViewer1.RefreshReport()
    End Sub

End Class
