''' <summary>
''' Lets the user choose a school part and a parallel from two grids and keeps each chosen key in
''' application settings. A click on a data row saves that row's key, then tells matching open forms
''' to refresh. SetSizes shows only the name columns, sorts both lists and reselects the rows whose
''' keys match the saved settings.
''' </summary>
Public Class FilterControl
    Public Sub InitMe()
        CurDataSet.Paralleles.SetMe()
        CurDataSet.SchoolParts.SetMe()
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' события по строке
        ' проверяем номер строки
        If e.RowIndex < 0 Then
            ' Header clicks report RowIndex -1, which would throw in the Rows lookup below.
            Exit Sub ' выходим если строка не определена 
        End If
        ' The saved key is what SetSizes later uses to reselect this row.
        My.Settings.FilterSP = CInt(DataGridView1.Rows(e.RowIndex).Cells("CSPDataGridViewTextBoxColumn").Value)
        CallParantProcedure()
    End Sub

    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        ' события по строке
        ' проверяем номер строки
        If e.RowIndex < 0 Then
            Exit Sub ' выходим если строка не определена 
        End If
        ' Same flow as the first grid, but it stores the parallel key instead.
        My.Settings.FilterCP = CInt(DataGridView2.Rows(e.RowIndex).Cells("CPDataGridViewTextBoxColumn").Value)
        CallParantProcedure()
    End Sub

    Private Sub CallParantProcedure()
        ' process open forms
        For Each form As Form In Application.OpenForms
            ' Access the form  
            If form.Name = "NumberOfStudentsForm" Then
                Dim _NumberOfStudentsForm = CType(form, NumberOfStudentsForm)
                _NumberOfStudentsForm.SetCurrentDGV()
            ElseIf form.Name = "CurriculaForm" Then
                Dim _CurriculaForm = CType(form, CurriculaForm)
                _CurriculaForm.SetCurrentDGV()
            ElseIf form.Name = "SchoolGroupsForm" Then
                Dim _SchoolGroupsForm = CType(form, SchoolGroupsForm)
                _SchoolGroupsForm.SetSchoolGroupsFilter()
            End If
        Next
    End Sub

    Public Sub SetSizes()
        ' шкала по схевой ширине
        With DataGridView1
            .Columns("CSPDataGridViewTextBoxColumn").Visible = False
            .Columns("FullNameDataGridViewTextBoxColumn").Visible = False
            .Columns("FullNameOldDataGridViewTextBoxColumn").Visible = False
            .Columns("ShortNameOldDataGridViewTextBoxColumn").Visible = False
            .Columns("ShortNameDataGridViewTextBoxColumn").Visible = True
            ' The column fills the grid less 25 pixels; for example, a grid 200 wide gives a
            ' column 175 wide.
            .Columns("ShortNameDataGridViewTextBoxColumn").Width = DataGridView1.Width - 25
        End With
        With DataGridView2
            .Columns("CPDataGridViewTextBoxColumn").Visible = False
            .Columns("ParTextDataGridViewTextBoxColumn").Width = DataGridView2.Width - 25
        End With
        ' Sorting happens before the selection loops, so the rows are scanned in their displayed
        ' order.
        SchoolPartsBindingSource.Sort = "ShortName"
        ParallelesBindingSource.Sort = "CP"
        ' выделяем записи
        For Each Row As DataGridViewRow In DataGridView1.Rows
            ' Only the first match is selected; if none matches, the selection stays as it was.
            If Row.Cells("CSPDataGridViewTextBoxColumn").Value = My.Settings.FilterSP Then
                Row.Cells("ShortNameDataGridViewTextBoxColumn").Selected = True
                Exit For
            End If
        Next

        For Each Row As DataGridViewRow In DataGridView2.Rows
            If Row.Cells("CPDataGridViewTextBoxColumn").Value = My.Settings.FilterCP Then
                Row.Cells("ParTextDataGridViewTextBoxColumn").Selected = True
                Exit For
            End If
        Next
    End Sub

End Class
