''' <summary>
''' Edits a default curriculum in a grid bound to the DefaultCur table, with one row per subject, a
''' column per grade from 1 to 11 and three subject-area columns. Load fills the data tables and
''' lays out the columns. Button1 adds a subject chosen in SearchSubject, the U and D cells move a
''' row up or down, and a row-header click removes a row. A removed row stays in the table with
''' IsNewSubject set to 2, and the binding filter and every Select call use "IsNewSubject &lt;2" to
''' keep such rows out. Pri holds the visible order, and Button2 saves and closes the form.
''' </summary>
Public Class SetDefaultCur
    Private Sub SetDefaultCur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is placed at the top left and sized to the primary screen, less 20 pixels of
        ' width and 80 of height.
        Dim W As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim H As Integer = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(W, H)
        Me.CurDataSet.PR1Subject.SetMe()
        Me.CurDataSet.PR5Subject.SetMe()
        Me.CurDataSet.PR10Subject.SetMe()
        Me.CurDataSet.DefaultCur.SetMe()
        Me.AllLists.Subjects.SetMe()
        Me.DataGridView1.Columns("PriDataGridViewTextBoxColumn").Visible = False
        Me.DataGridView1.Columns("OLDPriDataGridViewTextBoxColumn").Visible = False
        Me.DataGridView1.Columns("IsNewSubjectDataGridViewTextBoxColumn").Visible = False

        With Me.DataGridView1.Columns("U")
            .Width = 20
            .DisplayIndex = 0
        End With

        With Me.DataGridView1.Columns("D")
            .Width = 20
            .DisplayIndex = 1
        End With

        With Me.DataGridView1.Columns("CPDataGridViewTextBoxColumn")
            .Width = 300
            .HeaderText = "Предметы"
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .ReadOnly = True
            .Resizable = DataGridViewTriState.False
            .DisplayIndex = 2
            .Frozen = True
        End With

        ' Takes from the grid width 25, the 300-wide subject column, 43, 20 and 450 (three
        ' 150-wide area columns), then shares the rest among the 11 grade columns; for example, a
        ' 1346-wide grid gives 508, and 508 / 11 rounds to 46.
        Dim wClas As Integer = Me.DataGridView1.Width - 25 - Me.DataGridView1.Columns("CPDataGridViewTextBoxColumn").Width - 43 - 20 - 450
        wClas = CInt(wClas / 11)

        ' Display order is U, D, the subject column, grades 1–4 at 3–6, PR1 at 7, grades 5–9 at
        ' 8–12, PR5 at 13, grades 10–11 at 14–15 and PR10 at 16; each grade's OLD column is
        ' hidden.
        For i As Integer = 1 To 4
            Me.DataGridView1.Columns("OLD" & i & "DataGridViewTextBoxColumn").Visible = False

            With Me.DataGridView1.Columns("KL" & i & "DataGridViewTextBoxColumn")
                .Width = wClas
                .HeaderText = i & vbLf & "кл"
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .DisplayIndex = i + 2
            End With

        Next

        With Me.DataGridView1.Columns("PR1")
            .Width = 150
            .HeaderText = "Предм. обл." & vbLf & "1-4 кл."
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .ReadOnly = False
            .Resizable = DataGridViewTriState.False
            .DisplayIndex = 7
        End With


        For i As Integer = 5 To 9
            Me.DataGridView1.Columns("OLD" & i & "DataGridViewTextBoxColumn").Visible = False

            With Me.DataGridView1.Columns("KL" & i & "DataGridViewTextBoxColumn")
                .Width = wClas
                .HeaderText = i & vbLf & "кл"
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .DisplayIndex = i + 3
            End With

        Next

        With Me.DataGridView1.Columns("PR5")
            .Width = 150
            .HeaderText = "Предм. обл." & vbLf & "5-9 кл."
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .ReadOnly = False
            .Resizable = DataGridViewTriState.False
            .DisplayIndex = 13
        End With

        For i As Integer = 10 To 11
            Me.DataGridView1.Columns("OLD" & i & "DataGridViewTextBoxColumn").Visible = False

            With Me.DataGridView1.Columns("KL" & i & "DataGridViewTextBoxColumn")
                .Width = wClas
                .HeaderText = i & vbLf & "кл"
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .DisplayIndex = i + 4
            End With

        Next

        With Me.DataGridView1.Columns("PR10")
            .Width = 150
            .HeaderText = "Предм. обл." & vbLf & "10-11 кл."
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .ReadOnly = False
            .Resizable = DataGridViewTriState.False
            .DisplayIndex = 16
        End With

        ' The filter hides rows marked as removed, and sorting by Pri makes the grid follow the
        ' order that the U/D clicks change.
        Me.DefaultCurBindingSource.Filter = "IsNewSubject <2"
        Me.DefaultCurBindingSource.Sort = "Pri"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' Moving focus to the button takes it off the grid, so a cell still being edited is
            ' committed before EndEdit.
            Me.Button2.Select()
            Me.DefaultCurBindingSource.EndEdit()
            ' The form closes only when SaveMe returns True; an exception is shown in a message
            ' box and the form stays open.
            If Me.CurDataSet.DefaultCur.SaveMe = True Then
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, My.MySettings.Default.ProjectNick)
        End Try

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim SearchWindow As New SearchSubject
        SearchWindow.InitMe()
        SearchWindow.ShowDialog()
        ' A value of 0 or less means no subject was chosen.
        If SearchWindow.SelectedCP > 0 Then

            ' A subject made in the dialog joins the list, so its name shows in the subject column.
            If SearchWindow.IsNewSubject = True Then
                Me.AllLists.Subjects.SetMe()
            End If

            ' FindByCP looks the subject up by its key whether or not it is marked removed, so a
            ' removed subject also counts as already in the list.
            If IsNothing(Me.CurDataSet.DefaultCur.FindByCP(SearchWindow.SelectedCP)) Then
                Dim wrow As CurDataSet.DefaultCurRow = Me.CurDataSet.DefaultCur.NewDefaultCurRow
                wrow.CP = SearchWindow.SelectedCP

                Dim DefaultCur As DataRow() = Me.CurDataSet.DefaultCur.Select("IsNewSubject <2")

                Dim m As Integer = 0

                ' The new row goes last: visible Pri values 1 to 5 give it 6, and an empty list
                ' gives it 1.
                Dim PRIs() As Integer = (From X As CurDataSet.DefaultCurRow In DefaultCur Select X.Pri).ToArray
                If PRIs.Length > 0 Then
                    m = PRIs.Max
                End If
                wrow.Pri = m + 1
                Me.CurDataSet.DefaultCur.Rows.Add(wrow)
            Else
                MsgBox("Этот предмет уже есть в списке", vbExclamation + vbOKOnly, My.MySettings.Default.ProjectNick)
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
            Exit Sub
        End If

        If Me.DataGridView1.Columns(e.ColumnIndex).Name = "U" Then

            ' Sorted rows with Pri up to the clicked one end with the clicked row, just after the
            ' row above it; adding -1/+1 swaps them, so clicked Pri 3 becomes 2 and the old 2
            ' becomes 3. This is a swap only while Pri values have no gaps, which adding and
            ' removing rows preserve.
            Dim Pri As Integer = CInt(Me.DataGridView1.Rows(e.RowIndex).Cells("PriDataGridViewTextBoxColumn").Value)

            Dim wdr As CurDataSet.DefaultCurRow()
            wdr = Me.CurDataSet.DefaultCur.Select("IsNewSubject <2 AND Pri <=" & Pri, "Pri")

            ' On the top row only one row matches, so nothing changes.
            If wdr.Length > 1 Then
                wdr(UBound(wdr)).Pri -= 1
                wdr(UBound(wdr) - 1).Pri += 1
            End If

            Me.Button2.Select()
            Me.DefaultCurBindingSource.EndEdit()

        ElseIf Me.DataGridView1.Columns(e.ColumnIndex).Name = "D" Then

            Dim Pri As Integer = CInt(Me.DataGridView1.Rows(e.RowIndex).Cells("PriDataGridViewTextBoxColumn").Value)

            Dim wdr As CurDataSet.DefaultCurRow()
            ' Here the first row is the clicked one and the second is the row below it; on the
            ' bottom row only one row matches and nothing changes.
            wdr = Me.CurDataSet.DefaultCur.Select("IsNewSubject <2 AND Pri >=" & Pri, "Pri")


            If wdr.Length > 1 Then
                wdr(1).Pri -= 1
                wdr(0).Pri += 1
            End If

            Me.Button2.Select()
            Me.DefaultCurBindingSource.EndEdit()
        End If
    End Sub


    Private Sub DataGridView1_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' The grid's placeholder row for new entries has no data row behind it.
        If Me.DataGridView1.Rows(e.RowIndex).IsNewRow Then
            Exit Sub
        End If

        If (MsgBox("Удалить предмет?", vbYesNo + vbQuestion, My.MySettings.Default.ProjectNick)) = MsgBoxResult.Yes Then
            ' The row is marked, not deleted, so the filter and the Select calls leave it out from
            ' now on.
            Me.DataGridView1.Rows(e.RowIndex).Cells("IsNewSubjectDataGridViewTextBoxColumn").Value = 2
            Me.Button2.Select()
            Me.DefaultCurBindingSource.EndEdit()

            ' Renumbers the remaining rows 1..n in their current order to close the gap; for
            ' example, Pri 1, 2, 4 become 1, 2, 3.
            Dim DefaultCur As CurDataSet.DefaultCurRow() = CType(Me.CurDataSet.DefaultCur.Select("IsNewSubject <2", "Pri"), CurDataSet.DefaultCurRow())

            For i As Integer = 0 To UBound(DefaultCur)
                DefaultCur(i).Pri = i + 1
            Next

        End If
    End Sub

    ''' <summary>
    ''' Closes without calling SaveMe.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handling the event keeps the grid from showing its default error dialog for bad cell data.
    ''' </summary>
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub
End Class
