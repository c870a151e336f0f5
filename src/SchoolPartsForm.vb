''' <summary>
''' A form for editing school parts in a grid bound to the SchoolParts table of CurDataSet,
''' including a colour for each part. On load the form fills the screen, hides the raw R, G and B
''' columns, shows only rows whose CSP is non-zero sorted by full name, and paints the RGB swatch
''' column. Clicking a swatch picks a new colour into the R, G and B cells. Saving commits the
''' current edit, checks short-name length, turns the table's changes into SQL and closes the form
''' only if the database accepts them.
''' </summary>
Public Class SchoolPartsForm
    Public Sub InitMe()
        CurDataSet.SchoolParts.SetMe()
    End Sub

    Private Sub SchoolPartsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form takes the primary screen less 20 px of width and 80 px of height, so a
        ' 1920x1080 screen gives a 1900x1000 client area.
        Dim intScrWid As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim intScrHei As Integer = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(intScrWid, intScrHei)

        With DataGridView1
            .Columns("R").Visible = False
            .Columns("G").Visible = False
            .Columns("B").Visible = False
            .Columns("RGB").Width = Button2.Width
            .Columns("CSPDataGridViewTextBoxColumn").Visible = False
            ' Full name takes 60% of the grid and short name 40% less the swatch, each minus 5 px;
            ' a 1000 px grid with a 75 px Button2 gives 595 and 320.
            .Columns("FullNameDataGridViewTextBoxColumn").Width = DataGridView1.Width * 6 / 10 - 5
            .Columns("ShortNameDataGridViewTextBoxColumn").Width = DataGridView1.Width * 4 / 10 - 5 - Button2.Width
        End With


        SchoolPartsBindingSource.Filter = "CSP <>0"
        SchoolPartsBindingSource.Sort = "FullName"

        ' Colours are applied through cell styles rather than bound data, so this pass over the
        ' grid rows is needed to show them.
        SetColors()
    End Sub

    Private Sub SetColors()
        For Each rw As DataGridViewRow In DataGridView1.Rows
            If rw.IsNewRow Then Continue For

            ' A row whose R+G+B sums to 0 gets white, so pure black is shown the same as no
            ' colour.
            Dim clr As Color = Color.FromArgb(255, 255, 255)
            If (rw.Cells("R").Value + rw.Cells("G").Value + rw.Cells("B").Value) > 0 Then
                clr = Color.FromArgb(rw.Cells("R").Value, rw.Cells("G").Value, rw.Cells("B").Value)
            End If
            rw.Cells("RGB").Style.BackColor = clr
            rw.Cells("RGB").Style.SelectionBackColor = clr

        Next


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Try

            Button1.Select() ' возврат фокуса для сохранения текущей ячейки перед окончательным сохраниением

            ' This pushes the pending grid edit into the row, so the length check and
            ' ChangesToSQLArray both see it.
            SchoolPartsBindingSource.EndEdit()

            If Not ProperLenth() Then Exit Sub

            Dim sql() As String = CurDataSet.SchoolParts.ChangesToSQLArray

            ' On failure the form stays open with its edits kept, so the user can try saving
            ' again.
            If ApplySQLArrayToDB(sql, False, True) Then
                Me.Close()
            Else
                MsgBox("Не сохранилось(" & vbLf & "(попробуйте еще раз)", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)

            End If

        Catch ex As Exception
            MsgBox("Не сохраняется(" & vbLf & "(попробуйте еще раз)", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
        End Try


    End Sub

    ''' <summary>
    ''' This stops at the first visible row whose short name is over 8 characters and names it; a
    ''' null short name counts as empty and passes.
    ''' </summary>
    Private Function ProperLenth() As Boolean
        For Each rw As DataGridViewRow In DataGridView1.Rows
            If rw.IsNewRow Then Continue For
            Dim strShName As String = ""
            If Not IsDBNull(rw.Cells("ShortNameDataGridViewTextBoxColumn").Value) Then strShName = rw.Cells("ShortNameDataGridViewTextBoxColumn").Value
            If strShName.Length > 8 Then
                MsgBox("Краткое наименование" & vbLf & vbLf & "'" & strShName & "'" & vbLf & vbLf & "содержит больше 8 символов" & vbLf & "(сохранение невозможно)", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
                Return False
            End If

        Next
        Return True
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A click on a header gives an index of -1.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub

        Dim rw As DataGridViewRow = DataGridView1.Rows.Item(e.RowIndex)

        If rw.IsNewRow Then Exit Sub

        If DataGridView1.Columns.Item(e.ColumnIndex).Name = "RGB" Then
            Dim dlgClr As New ColorDialog()
            dlgClr.AllowFullOpen = True
            dlgClr.ShowHelp = True
            If dlgClr.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Setting the bound R, G and B cells marks the row as changed, so the colour is
                ' saved; the swatch is repainted here because SetColors runs only on load.
                rw.Cells("R").Value = dlgClr.Color.R
                rw.Cells("G").Value = dlgClr.Color.G
                rw.Cells("B").Value = dlgClr.Color.B
                rw.Cells("RGB").Style.BackColor = dlgClr.Color
                rw.Cells("RGB").Style.SelectionBackColor = dlgClr.Color
            End If
        End If

    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Dim st As String = e.Exception.Message
        Dim er As String = "Какая-то непонятная ошибка сохранения данных"
        ' The message is chosen by searching the exception text for "nulls" and then the column
        ' name; any other error shows the generic text.
        If InStr(st, "nulls") > 0 Then
            If InStr(st, "ShortName") > 0 Then
                er = "Поле" & vbLf & "'Краткое наименование'" & vbLf & "не может оставаться пустым"
            ElseIf InStr(st, "FullName") > 0 Then
                er = "Поле" & vbLf & "'Полное наименование структурного подразделения'" & vbLf & "не может оставаться пустым"
            End If
        End If
        MsgBox(er, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)

    End Sub

End Class
