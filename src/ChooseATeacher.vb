Public Class ChooseATeacher
    ''' <summary>
    ''' The picked teacher; 0 when the dialog is closed without one (or with "---").
    ''' </summary>
    Public ChoosedCT1 As Integer = 0
    Public MyFIO As String = ""

    Private Sub ChooseATeacher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The staff employed on the working date, after the "---" entry.
        CurDataSet.Tarif1.SetMe()
        CurDataSet.ListOfTeachers.SetMe(CurDataSet.Tarif1)
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex < 0 Then Exit Sub
        ChoosedCT1 = DataGridView1.Rows(e.RowIndex).Cells("CT1DataGridViewTextBoxColumn").Value
        If ChoosedCT1 <> 0 Then MyFIO = DataGridView1.Rows(e.RowIndex).Cells("FIODataGridViewTextBoxColumn").Value
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
