''' <summary>
''' The teachers of one metagroup (CT2) in the open FamilyMaster, shown inside ListForm: the form
''' edits a copy, and "Сохранить" writes it back to FamilyMaster's AllLists and closes ListForm.
''' </summary>
Public Class MetagroupTeachers
    ''' <summary>
    ''' Lists of the open FamilyMaster, kept from InitMe as the target Button1 writes the edited
    ''' teachers back into.
    ''' </summary>
    Dim FamilyLists As AllLists
    Public Sub InitMe(CT2 As Integer)
        ' With no open FamilyMaster nothing is copied and FamilyLists stays Nothing; with several,
        ' the last one found wins.
        For Each f As Form In Application.OpenForms
            If f.Name = "FamilyMaster" Then
                Dim f2 As FamilyMaster = f
                AllLists.Tarif1.SetMe(f2.AllLists.Tarif1)
                ' Emptied before CopyIn runs, so the list starts with no rows on each call.
                AllLists.MetaGroupTeachers.Clear()
                FamilyLists = f2.AllLists
                ListForm.CopyIn(CT2, FamilyLists, AllLists, "MetaGroupTeachers")
            End If
        Next
    End Sub
    Private Sub MetagroupTeachers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Columns("CF1DataGridViewTextBoxColumn").Visible = False
        DataGridView1.Columns("DayOnDataGridViewTextBoxColumn").Visible = True
        DataGridView1.Columns("DayOnDataGridViewTextBoxColumn").Width = 70
        DataGridView1.Columns("DayOffDataGridViewTextBoxColumn").Visible = True
        DataGridView1.Columns("DayOffDataGridViewTextBoxColumn").Width = DataGridView1.Columns("DayOnDataGridViewTextBoxColumn").Width
        DataGridView1.Columns("CT1DataGridViewTextBoxColumn").Visible = True
        ' The teacher column takes the leftover width: a 400-pixel grid gives 400 - 25 - 2 × 70 =
        ' 235.
        DataGridView1.Columns("CT1DataGridViewTextBoxColumn").Width = DataGridView1.Width - 25 - 2 * DataGridView1.Columns("DayOnDataGridViewTextBoxColumn").Width

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Commits the cell still being edited, so it reaches the list that WriteBack copies.
        DataGridView1.EndEdit()
        MetaGroupTeachersBindingSource.EndEdit()
        ListForm.WriteBack(AllLists.MetaGroupTeachers, FamilyLists.MetaGroupTeachers)
        ParentForm.Close()
    End Sub
End Class
