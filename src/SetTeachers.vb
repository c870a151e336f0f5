' Edits which teachers carry each workload group, and over which date periods, then checks the
' periods before the caller saves them. InitMe must run before the form is shown, because Load
' sizes the rows and selects the first group from what InitMe loaded. InitMe fills
' TimeSheetTeacher1 with one row per group and TimeSheetTeacher2 with one row per teacher period;
' both share a CPS key, through which the second grid's binding source shows the periods of the
' group selected in the first grid. A period is removed by making DayOff earlier than DayOn, which
' the filter hides. Button2 runs AllIsCorrect and sets UseMe only when it passes.
Imports System.ComponentModel
Public Class SetTeachers
    ''' <summary>
    ''' The caller reads this after the form closes; only Button2, after AllIsCorrect returns True,
    ''' sets it.
    ''' </summary>
    Public UseMe As Boolean = False
    ''' <summary>
    ''' CT2_GR(i) lists the CT2 keys of group i; Tea_DT(i) holds that group's periods as
    ''' "+"-separated entries of the form "CT1=DayOn=DayOff" or "0"; myCF1(i)(k) belongs to the k-th
    ''' entry.
    ''' </summary>
    Public Sub InitMe(ByVal CT2_GR()() As Integer, ByVal Tea_DT() As String, ByVal CDS As CurDataSet, ByVal myCF1()() As String)

        ' The tables are reached through the type name, so they are cleared first or a second call
        ' would stack old rows under the new ones.
        CurDataSet.TimeSheetTeacher2.Clear()
        CurDataSet.TimeSheetTeacher1.Clear()

        Dim mySubjects As New AllLists.SubjectsDataTable
        ' Used only to append each group's subject name by its CP.
        mySubjects.SetMe()

        For i = 0 To UBound(CT2_GR)
            Dim GroupsDescription As String = ""
            For j = 0 To UBound(CT2_GR(i))
                Dim F1 As CurDataSet.FamilyTimesheetRow = CDS.FamilyTimesheet.FindByCT2(CT2_GR(i)(j))
                If Not IsNothing(F1) Then
                    Dim GR As String = FamilyGroupName(CDS.SchoolGroups, CDS.Families, F1.CF)
                    ' Exactly one Family_H row must match the CT2 and the current-date filter; its
                    ' H gives the hours shown.
                    Dim F2() As CurDataSet.Family_HRow = CDS.Family_H.Select("CT2 =" & CT2_GR(i)(j) & " AND " & CurrentDateFilter())

                    If F2.Length = 1 Then
                        ' A line reads as the group name, then the hours, then the subject, e.g.
                        ' "<group> (4 ч.) <subject>".
                        GR &= " (" & F2(0).H & " ч.) "
                        GR &= mySubjects.FindByCP(F1.CP).SubjectName
                        ' One line per CT2, joined by vbLf; Load sizes each row to this line
                        ' count.
                        If GroupsDescription = "" Then
                            GroupsDescription = GR
                        Else
                            GroupsDescription &= vbLf & GR
                        End If
                    Else
                        Stop ' И такого быть не должно
                    End If
                Else
                    Stop ' такого быть не должно
                End If
            Next
            ' CT2 keys 101 and 102 give the key "101:102"; the same string goes into every
            ' period's CPS, and AllIsCorrect selects by it.
            CurDataSet.TimeSheetTeacher1.Rows.Add(String.Join(":", CT2_GR(i)), GroupsDescription)
            Dim AllTeacher As String() = Split(Tea_DT(i), "+")
            For k = 0 To UBound(AllTeacher)
                Dim OneTeacher As String = AllTeacher(k)
                ' "0" means no teacher, and no row is made; k still advances, so myCF1(i)(k) stays
                ' aligned with the entry's position.
                If OneTeacher <> "0" Then
                    Dim Data As String() = Split(OneTeacher, "=")
                    If Data.Length = 3 Then
                        Dim CT1 As Integer = Val(Data(0))
                        Dim DayOn As Date = Data(1)
                        Dim DayOff As Date = Data(2)
                        Dim TS = CurDataSet.TimeSheetTeacher2.NewTimeSheetTeacher2Row
                        TS.CPS = String.Join(":", CT2_GR(i))
                        TS.CT1 = Val(Data(0))
                        ' The FIO is looked up in Tarif1 by the CT1 just parsed.
                        TS.FIO = CDS.Tarif1.FindByCT1(TS.CT1).FIO
                        TS.DayOn = Data(1)
                        TS.DayOff = Data(2)
                        TS.CF1S = myCF1(i)(k)
                        CurDataSet.TimeSheetTeacher2.Rows.Add(TS)
                    Else
                        Stop ' такого тоже быть не должно
                    End If
                End If
            Next
        Next
        ' These defaults apply only to rows added after loading, such as those added by
        ' "Добавить учителя". DayOff is one year after DayOn minus one day, so a new range spans
        ' exactly one year inclusive.
        CurDataSet.TimeSheetTeacher2.CF1SColumn.DefaultValue = "0"
        CurDataSet.TimeSheetTeacher2.DayOnColumn.DefaultValue = FirstDayOfTheYear()
        CurDataSet.TimeSheetTeacher2.DayOffColumn.DefaultValue = FirstDayOfTheYear.AddYears(1).AddDays(-1)
        ' Mono's BindingSource finds the periods of the chosen workload only once the workloads
        ' list is reset, and its grid takes the columns from them only if that happens before it
        ' is shown.
        TimeSheetTeacher1BindingSource.ResetBindings(False)

    End Sub

    Private Sub SetTeachers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With a 1920×1080 screen, SW=1900 and SH=1000, so the form sits at (238, 125), where
        ' 237.5 rounds to even, and measures 1425×750.
        Dim SW = Windows.Forms.Screen.PrimaryScreen.Bounds.Width - 20
        Dim SH = Windows.Forms.Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(SW / 8, SH / 8)
        Me.ClientSize = New Size(SW * 3 / 4, SH * 3 / 4)

        DataGridView1.Columns("CPSDataGridViewTextBoxColumn").Visible = False
        With DataGridView1.Columns("GroupsDescriptionDataGridViewTextBoxColumn")
            .Width = DataGridView1.Width - 25
            .HeaderText = "Выбранные нагрузки"
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .DefaultCellStyle.BackColor = SystemColors.Control
            .DefaultCellStyle.SelectionBackColor = SystemColors.ControlDarkDark
        End With


        DataGridView2.Columns("CPSDataGridViewTextBoxColumn1").Visible = False
        DataGridView2.Columns("CT1DataGridViewTextBoxColumn").Visible = False

        With DataGridView2.Columns("DayOnDataGridViewTextBoxColumn")
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .Width = 70
            .ReadOnly = True
            .HeaderText = "C..."
        End With

        With DataGridView2.Columns("DayOffDataGridViewTextBoxColumn")
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .Width = DataGridView2.Columns("DayOnDataGridViewTextBoxColumn").Width
            .ReadOnly = True
            .HeaderText = "По..."
        End With
        With DataGridView2.Columns("FIODataGridViewTextBoxColumn")
            .SortMode = DataGridViewColumnSortMode.NotSortable
            ' The name column fills what the two 70-pixel date columns and the margins leave: a
            ' 600-pixel grid gives 600−25−20−140 = 415.
            .Width = DataGridView2.Width - 25 - 20 - 2 * DataGridView2.Columns("DayOnDataGridViewTextBoxColumn").Width
            .DefaultCellStyle.BackColor = SystemColors.Control
            .DefaultCellStyle.SelectionBackColor = SystemColors.ControlDarkDark
            .ReadOnly = True
            .HeaderText = "Учитель"
        End With

        For Each r As DataGridViewRow In DataGridView1.Rows
            If Not r.IsNewRow Then
                ' One text line per CT2 in the key: "101:102:103" gives 14·3+6 = 48 pixels.
                r.Height = 14 * Split(r.Cells("CPSDataGridViewTextBoxColumn").Value, ":").Length + 6
            End If
        Next

        ' Hides periods marked deleted. The sort equals the one AllIsCorrect uses, so its array
        ' indexes match the grid rows it colours.
        FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.Filter = "DayOn <= DayOff"
        FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.Sort = "DayOn, DayOff, FIO"

        ' Selecting the first group makes the second grid show that group's periods.
        DataGridView1.Rows(0).Cells("GroupsDescriptionDataGridViewTextBoxColumn").Selected = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        ' Header clicks come with an index of −1.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
            Exit Sub
        End If
        Dim CurNameColumn As String = DataGridView2.Columns(e.ColumnIndex).Name

        If CurNameColumn = "FIODataGridViewTextBoxColumn" Then
            Dim ChTeach As New ChooseATeacher()
            ChTeach.ShowDialog()
            ' A ChoosedCT1 of 0 means no teacher was picked; EndEdit pushes both cell values into
            ' the table row.
            If ChTeach.ChoosedCT1 <> 0 Then
                DataGridView2.Rows(e.RowIndex).Cells("CT1DataGridViewTextBoxColumn").Value = ChTeach.ChoosedCT1
                DataGridView2.Rows(e.RowIndex).Cells("FIODataGridViewTextBoxColumn").Value = ChTeach.MyFIO
                FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.EndEdit()
            End If
        ElseIf CurNameColumn = "DayOnDataGridViewTextBoxColumn" Or CurNameColumn = "DayOffDataGridViewTextBoxColumn" Then
            ' Dates may be set only after a teacher is assigned.
            If DataGridView2.Rows(e.RowIndex).Cells("CT1DataGridViewTextBoxColumn").Value = 0 Then
                MsgBox("Сначала необходимо назначить учителя", MsgBoxStyle.Information, My.Settings.ProjectNick)
            Else
                Dim ChooseDT As New DayOnForm
                ' The picker starts at the cell's date, and the cell changes only if the picker's
                ' UseMe is set.
                ChooseDT.DateTimePicker1.Value = DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
                ChooseDT.ShowDialog()
                If ChooseDT.UseMe Then
                    DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ChooseDT.DateTimePicker1.Value
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView2_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.RowHeaderMouseClick
        If e.RowIndex < 0 Then Exit Sub

        If DataGridView2.Rows(e.RowIndex).IsNewRow Then
            Dim Mesage As String = "Это строка подготовлена системой для ввода новых данных"
            Mesage &= vbLf & "(ее невозможно удалить)"
            MsgBox(Mesage, MsgBoxStyle.Information, My.Settings.ProjectNick)
        Else
            ' The row is kept but its DayOff becomes the day before DayOn. Once committed, the
            ' filter hides it, and AllIsCorrect's Select skips it.
            If MsgBox("Удалить запись?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Settings.ProjectNick) = MsgBoxResult.Yes Then
                Dim i0 As Date = DataGridView2.Rows(e.RowIndex).Cells("DayOnDataGridViewTextBoxColumn").Value
                DataGridView2.Rows(e.RowIndex).Cells("DayOffDataGridViewTextBoxColumn").Value = i0.AddDays(-1)
                ' Moving focus off the grid ends any cell edit before EndEdit commits.
                Button1.Select()
                FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.EndEdit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new period of the chosen workload, with the teacher picked and the whole year; the grid has
    ''' no row for new input, as Mono's grid writes that row over the others when it is entered.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' With no group selected there is nothing to attach the period to.
        If IsNothing(TimeSheetTeacher1BindingSource.Current) Then Exit Sub
        Dim ChTeach As New ChooseATeacher()
        ChTeach.ShowDialog()
        If ChTeach.ChoosedCT1 <> 0 Then
            Dim TS = CurDataSet.TimeSheetTeacher2.NewTimeSheetTeacher2Row
            ' The group's key ties the new period to the selected group; the dates and CF1S come
            ' from the column defaults set in InitMe.
            TS.CPS = TimeSheetTeacher1BindingSource.Current("CPS")
            TS.CT1 = ChTeach.ChoosedCT1
            TS.FIO = ChTeach.MyFIO
            CurDataSet.TimeSheetTeacher2.Rows.Add(TS)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If AllIsCorrect() Then
            UseMe = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs two passes over all groups. An overlap rejects at once; a gap only asks the user, and
    ''' Yes moves on to the next group.
    ''' </summary>
    Private Function AllIsCorrect()
        ' Ends any grid edit first, so the last typed values take part in the checks.
        Button1.Select()
        FKTimeSheetTeacher1TimeSheetTeacher2BindingSource.EndEdit()

        For Each MainRaw As DataGridViewRow In DataGridView1.Rows
            If Not MainRaw.IsNewRow Then

                Dim MyMessage As String() = {}

                Dim AG As Integer() = {}
                Dim Gr As String = MainRaw.Cells("CPSDataGridViewTextBoxColumn").Value
                ' Same filter and order as the grid, so periods ascend by DayOn and then by
                ' DayOff.
                Dim DT As CurDataSet.TimeSheetTeacher2Row() = CurDataSet.TimeSheetTeacher2.Select("CPS ='" & Gr & "' AND DayOn <= DayOff", "DayOn, DayOff, FIO")
                For i = 1 To UBound(DT)
                    ' Only neighbours are compared. If one period ends on day 10 and the next
                    ' starts on day 10, both cover that day, which is an overlap; a start on day
                    ' 11 is contiguous.
                    If DT(i).DayOn <= DT(i - 1).DayOff Then
                        ' AG keeps the later index i; the pair shown is row i−1's DayOff and row
                        ' i's DayOn.
                        AG = AG.Append(i).ToArray()
                        Dim S As String = "C " & Format(DT(i).DayOn, "dd MMMM yyyy") & " по " & Format(DT(i - 1).DayOff, "dd MMMM yyyy")
                        S &= " нагрузка передана одновременно нескольким учителям"
                        MyMessage = MyMessage.Append(S).ToArray()
                    End If
                Next

                If AG.Length > 0 Then
                    ' Selecting the group switches the second grid to its periods; DoEvents lets
                    ' the binding refill the grid before its cells are styled.
                    MainRaw.Cells("GroupsDescriptionDataGridViewTextBoxColumn").Selected = True
                    Application.DoEvents()
                    ' Earlier highlights are cleared on every row before the new ones are painted.
                    For Each R As DataGridViewRow In DataGridView2.Rows
                        If Not R.IsNewRow Then
                            With R.Cells("DayOnDataGridViewTextBoxColumn").Style
                                .BackColor = Color.White
                                .SelectionBackColor = SystemColors.Highlight
                            End With
                            With R.Cells("DayOffDataGridViewTextBoxColumn").Style
                                .BackColor = Color.White
                                .SelectionBackColor = SystemColors.Highlight
                            End With
                        End If
                    Next
                    For k = 0 To UBound(AG)
                        ' AG values index the grid rows directly, which works only because the
                        ' grid and DT share one filter and sort.
                        With DataGridView2.Rows(AG(k) - 1).Cells("DayOffDataGridViewTextBoxColumn").Style
                            .BackColor = Color.Salmon
                            .SelectionBackColor = Color.DarkRed
                        End With
                        With DataGridView2.Rows(AG(k)).Cells("DayOnDataGridViewTextBoxColumn").Style
                            .BackColor = Color.Salmon
                            .SelectionBackColor = Color.DarkRed
                        End With
                    Next
                    MsgBox("ВНИМАНИЕ!" & vbLf & vbLf & String.Join(vbLf, MyMessage), MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
                    ' Validation stops at the first group with an overlap, leaving later groups
                    ' unchecked.
                    Return False
                End If
            End If
        Next

        For Each MainRaw As DataGridViewRow In DataGridView1.Rows
            If Not MainRaw.IsNewRow Then

                Dim MyMessage As String() = {}

                Dim AG As Integer() = {}
                Dim Gr As String = MainRaw.Cells("CPSDataGridViewTextBoxColumn").Value
                Dim DT As CurDataSet.TimeSheetTeacher2Row() = CurDataSet.TimeSheetTeacher2.Select("CPS ='" & Gr & "' AND DayOn <= DayOff", "DayOn, DayOff, FIO")
                For i = 1 To UBound(DT)
                    ' A gap means at least one day with no teacher: an end on day 10 and a start
                    ' on day 13 give 12 > 10, reported as days 11 to 12.
                    If DT(i).DayOn.AddDays(-1) > DT(i - 1).DayOff Then
                        AG = AG.Append(i).ToArray()
                        Dim S As String = "C " & Format(DT(i - 1).DayOff.AddDays(1), "dd MMMM yyyy") & " по " & Format(DT(i).DayOn.AddDays(-1), "dd MMMM yyyy")
                        S &= " нагрузку никто не ведет"
                        MyMessage = MyMessage.Append(S).ToArray()
                    End If
                Next

                If AG.Length > 0 Then
                    MainRaw.Cells("GroupsDescriptionDataGridViewTextBoxColumn").Selected = True
                    Application.DoEvents()
                    For Each R As DataGridViewRow In DataGridView2.Rows
                        If Not R.IsNewRow Then
                            With R.Cells("DayOnDataGridViewTextBoxColumn").Style
                                .BackColor = Color.White
                                .SelectionBackColor = SystemColors.Highlight
                            End With
                            With R.Cells("DayOffDataGridViewTextBoxColumn").Style
                                .BackColor = Color.White
                                .SelectionBackColor = SystemColors.Highlight
                            End With
                        End If
                    Next
                    For k = 0 To UBound(AG)
                        With DataGridView2.Rows(AG(k) - 1).Cells("DayOffDataGridViewTextBoxColumn").Style
                            .BackColor = Color.Salmon
                            .SelectionBackColor = Color.DarkRed
                        End With
                        With DataGridView2.Rows(AG(k)).Cells("DayOnDataGridViewTextBoxColumn").Style
                            .BackColor = Color.Salmon
                            .SelectionBackColor = Color.DarkRed
                        End With
                    Next
                    ' No cancels the save; Yes accepts the gap and goes on to the next group.
                    If MsgBox("ВНИМАНИЕ!" & vbLf & vbLf & String.Join(vbLf, MyMessage) & "." & vbLf & vbLf &
                                  "Продолжить сохранение?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.ProjectNick) = MsgBoxResult.No Then
                        Return False
                    End If
                End If
            End If
        Next

        ' Reached only if no group overlapped and every gap was accepted.
        Return True
    End Function
End Class
