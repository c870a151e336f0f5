''' <summary>
''' Keeps the list of people in CurDataSet.Tarif1: typed names are normalized and appended, dates
''' are edited in the grid, a person is closed off by a row-header click, and changes are saved
''' through ApplySQLArrayToDB. ShowAllButton derives each row's UseIt status from its DayOn/DayOff
''' against My.Settings.DayOn, and PaintPeople colors the grid rows from that status. The binding
''' source filter, chosen in ComboBox1, shows rows by UseIt. Every edit path first moves focus to
''' Button1 and calls EndEdit, so the status is computed from committed dates.
''' </summary>
Public Class Tarif1Form
    Public Sub InitMe()
        CurDataSet.Tarif1.SetMe()
        CurDataSet.InterfaceFlag.SetToChoosePeople()
    End Sub

    Private Sub Tarif1Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim W, H As Integer
        W = Screen.PrimaryScreen.Bounds.Width - 20
        ' The form fills the primary screen less fixed margins, e.g. a 1920x1080 screen gives a
        ' 1900x1000 client area.
        H = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New System.Drawing.Point(0, 0)
        Me.ClientSize = New System.Drawing.Size(W, H)
        With DataGridView1
            .Columns("CT1DataGridViewTextBoxColumn").Visible = False
            .Columns("UseItDataGridViewTextBoxColumn").Visible = False
            .Columns("DayOnDataGridViewTextBoxColumn").Width = 100
            .Columns("DayOffDataGridViewTextBoxColumn").Width = .Columns("DayOnDataGridViewTextBoxColumn").Width
            ' FIO takes the width left after both date columns and a 45-pixel allowance, e.g. a
            ' 1000-pixel grid leaves 1000 - 45 - 200 = 755.
            .Columns("FIODataGridViewTextBoxColumn").Width = DataGridView1.Width - 20 - 25 - 2 * .Columns("DayOnDataGridViewTextBoxColumn").Width
        End With
        Me.Text = "Список сотрудников на " & Format(My.Settings.DayOn, "dd.MM.yyyy")
        ' This matches ComboBox1 value 1 set next, so the grid opens with status-1 rows only.
        Tarif1BindingSource.Filter = "UseIt=1"
        Tarif1BindingSource.Sort = "FIO"
        ComboBox1.SelectedValue = 1
        ShowAllButton()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Blank lines are replaced by this marker so that one Except can drop them all later; no
        ' normalized name may equal it.
        Dim DONTCHANGE As String = "werUU12::9Q"
        Dim s As String
        Dim smas(), tmas(), xmas(), addmas(), Jmas() As String
        Dim d As Integer
        'Загоняем в массив и чуть-чуть чистим
        smas = RichTextBox1.Lines.Select(Function(L) L).ToArray
        d = UBound(smas)
        For i = 0 To d
            s = ""
            If IsDBNull(smas(i)) Then
            Else
                s = Trim(smas(i))
            End If
            If s <> "" Then
                ' Halves runs of spaces until the length stops changing, e.g. "a    b" becomes "a
                ' b", then "a b".
                Do Until Len(s) = Len(Replace(s, "  ", " "))
                    s = Replace(s, "  ", " ")
                Loop
            End If
            If s = "" Then
                s = DONTCHANGE
            Else
                ' A single letter becomes an uppercase initial with a dot, and a longer word is
                ' capitalized with the rest lowercased, e.g. "иванов и п" gives "Иванов И. П.".
                addmas = Split(s, " ")
                s = ""
                For Each item As String In addmas
                    Dim Q As String = ""
                    If item.Length = 1 Then
                        Q = UCase(item) & "."
                    ElseIf item.Length > 1 Then
                        Q = UCase(Strings.Left(item, 1)) & LCase(Strings.Right(item, item.Length - 1))
                    End If
                    If s = "" Then
                        s = Q
                    Else
                        s = s & " " & Q
                    End If

                Next
            End If
            smas(i) = s
        Next

        'Время проверить на непрошибку
        'Уберем void, оставим только уникальные ФИО
        tmas = smas.Union(New String() {}).ToArray
        tmas = tmas.Except({DONTCHANGE}).ToArray

        'Выведем повторения
        xmas = CurDataSet.Tarif1.Select(Function(X) X.FIO).ToArray
        ' Names already in the table are found by exact match; stored names are not normalized, so
        ' they match only if they were stored in the same form.
        Jmas = tmas.Intersect(xmas).ToArray

        'Сообщим о повторах
        If Jmas.Length > 0 Then
            Array.Sort(Jmas)
            s = "Воизбежание повторений ФИО" & vbLf & "не будет внесено в список " & Jmas.Length & " чел.:"
            ' One name uses the singular verb form and shows that name alone.
            If Jmas.Length = 1 Then
                s = "Воизбежание повторений ФИО" & vbLf & "не будет внесен в список " & Jmas.Length & " чел.:" _
                    & vbLf & vbLf & Jmas(0)
            Else
                ' Lists at most the first three sorted names, then a count of the rest, e.g. five
                ' repeats show three names and "и еще 2".
                s = s & vbLf & vbLf & "1. " & Jmas(0)
                For i = 1 To 2
                    If i > UBound(Jmas) Then Exit For
                    s = s & vbLf & i + 1 & ". " & Jmas(i)
                Next
                If Jmas.Length > 3 Then
                    s = s & vbLf & vbLf & "и еще " & Jmas.Length - 3 & " чел."
                End If
            End If
            MsgBox(s, MsgBoxStyle.Information, My.Settings.ProjectNick)
            ' Repeated names are left out of the rows to be added.
            tmas = tmas.Except(Jmas).ToArray
        End If

        'Вычислим минимальный CT1 (нужно для дальнейшего)
        Dim minCT1 As Integer = 0
        ' New rows get negative CT1 values below every existing one. For existing CT1 {5, -3} the
        ' start is -3, so new rows get -4, -5. If all values are positive, the start is 0 and new
        ' rows get -1, -2.
        Dim xarr() As Integer = CurDataSet.Tarif1.Select(Function(X) X.CT1).ToArray
        If xarr.Length > 0 Then
            minCT1 = xarr.Min
            If minCT1 >= 0 Then minCT1 = 0
        End If

        'Добавим новеньких в таблицу
        If tmas.Length > 0 Then
            For Each item As String In tmas
                minCT1 = minCT1 - 1
                ' The values are positional: CT1, FIO, DayOn, DayOff, UseIt, in the table's column
                ' order.
                CurDataSet.Tarif1.Rows.Add(minCT1, item, My.Settings.DayOn, #8/31/2999#, 1)
            Next
        Else
            MsgBox("Нет сотрудников для добавления в список", MsgBoxStyle.Information, My.Settings.ProjectNick)
        End If

        RichTextBox1.Lines = {}
        ShowAllButton()
    End Sub

    Private Sub ShowAllButton()
        For Each item As CurDataSet.Tarif1Row In CurDataSet.Tarif1.Rows
            ' Reversed dates give status 2. A period wholly before or after the settings date
            ' gives 0. A period covering it, both ends included, gives 1.
            If item.DayOn > item.DayOff Then
                item.UseIt = 2
            ElseIf item.DayOff < My.Settings.DayOn Then
                item.UseIt = 0
            ElseIf item.DayOn > My.Settings.DayOn Then
                item.UseIt = 0
            Else
                item.UseIt = 1
            End If
        Next
        PaintPeople()
    End Sub

    Private Sub PaintPeople()
        ' Styles are set per grid row, so this must run again after every filter or status change.
        For Each Row As DataGridViewRow In DataGridView1.Rows
            If Not Row.IsNewRow Then
                If Row.Cells("UseItDataGridViewTextBoxColumn").Value = 0 Then
                    Row.DefaultCellStyle.BackColor = Color.Salmon
                    Row.DefaultCellStyle.SelectionBackColor = Color.FromArgb(192, 0, 0)
                    ' Rows still holding the DayOff value given at creation show that date in
                    ' dimmed text.
                    If Row.Cells("DayOffDataGridViewTextBoxColumn").Value = #8/31/2999# Then
                        Row.Cells("DayOffDataGridViewTextBoxColumn").Style.ForeColor = SystemColors.ControlDark
                        Row.Cells("DayOffDataGridViewTextBoxColumn").Style.SelectionForeColor = SystemColors.Control
                    End If
                ElseIf Row.Cells("UseItDataGridViewTextBoxColumn").Value = 2 Then
                    Row.DefaultCellStyle.BackColor = Color.LightBlue
                    Row.DefaultCellStyle.SelectionBackColor = Color.SkyBlue
                    If Row.Cells("DayOffDataGridViewTextBoxColumn").Value = #8/31/2999# Then
                        Row.Cells("DayOffDataGridViewTextBoxColumn").Style.ForeColor = SystemColors.ControlDark
                        Row.Cells("DayOffDataGridViewTextBoxColumn").Style.SelectionForeColor = SystemColors.Control
                    End If
                Else
                    Row.DefaultCellStyle.BackColor = Color.White
                    Row.DefaultCellStyle.SelectionBackColor = SystemColors.Highlight
                    If Row.Cells("DayOffDataGridViewTextBoxColumn").Value = #8/31/2999# Then
                        Row.Cells("DayOffDataGridViewTextBoxColumn").Style.ForeColor = SystemColors.ControlDark
                        Row.Cells("DayOffDataGridViewTextBoxColumn").Style.SelectionForeColor = SystemColors.Control
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Header cells report index -1 and are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Select Case DataGridView1.Columns(e.ColumnIndex).Name
            Case "DayOffDataGridViewTextBoxColumn", "DayOnDataGridViewTextBoxColumn"
                Try
                    ' Moving focus ends the grid's cell edit so EndEdit can commit the row before
                    ' statuses are recomputed. A failed commit is swallowed, and the statuses stay
                    ' as they were.
                    Button1.Select()
                    Tarif1BindingSource.EndEdit()
                    ShowAllButton()
                Catch ex As Exception
                End Try
        End Select
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' 0 shows all rows, 1 shows status 1, and 2 shows statuses 0 and 1. Any other value
        ' filters on UseIt=5, which ShowAllButton never assigns.
        If ComboBox1.SelectedValue = 0 Then
            Tarif1BindingSource.Filter = ""
        ElseIf ComboBox1.SelectedValue = 1 Then
            Tarif1BindingSource.Filter = "UseIt=1"
        ElseIf ComboBox1.SelectedValue = 2 Then
            Tarif1BindingSource.Filter = "UseIt=0 OR UseIt=1"
        Else
            Tarif1BindingSource.Filter = "UseIt=5"
        End If
        PaintPeople()
    End Sub

    Private Sub DataGridView1_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        If e.RowIndex < 0 Then Exit Sub
        Dim s As String = DataGridView1.Rows(e.RowIndex).Cells("FIODataGridViewTextBoxColumn").Value
        If MsgBox("Удалить сотрудника " & s & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.ProjectNick) = MsgBoxResult.Yes Then
            ' The row is not removed. Its DayOff becomes the day before the settings date, so it
            ' gets status 0, or 2 when its DayOn is on or after that date, as for rows added
            ' today.
            DataGridView1.Rows(e.RowIndex).Cells("DayOffDataGridViewTextBoxColumn").Value = My.Settings.DayOn.AddDays(-1)

            Button1.Select()
            Tarif1BindingSource.EndEdit()
            ShowAllButton()
        End If
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' The message steers the user to the row-header click that closes off a person, instead of
        ' typing an invalid date.
        If e.RowIndex > -1 And e.Context > -1 Then
            Dim s As String = "Дорогой пользователь!" & vbLf
            s += vbLf & "Обнаружен некорректный формат данных."
            s += vbLf & "Возможно, Вы хотите удалить сотрудника."
            s += vbLf & "Если это так, щелкните мышкой по заголовку строки." & vbLf
            s += vbLf & "(заголовок строки расположен чуть левее фамилии сотрудника)"
            MsgBox(s, MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Moving focus commits any open cell edit before the table changes are turned into SQL.
        Button1.Select()
        Try
            Tarif1BindingSource.EndEdit()
            Dim s() As String
            s = CurDataSet.Tarif1.ChangesToSQLArray

            ' The form closes only when applying succeeds. A failure, or any exception, shows the
            ' same retry message and keeps the edits in place.
            If ApplySQLArrayToDB(s, False, True) Then
                Me.Close()
            Else
                MsgBox("Не сохраняется(" & vbLf & "(попробуйте еще раз)", MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
            End If
        Catch ex As Exception
            MsgBox("Не сохраняется(" & vbLf & "(попробуйте еще раз)", MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
        End Try
    End Sub
End Class
