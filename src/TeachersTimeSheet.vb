Public Class TeachersTimeSheet
    ''' <summary>
    ''' True once "Сохранить и закрыть" has filled TeachersTimeSheetDataTable.
    ''' </summary>
    Public UseMe As Boolean = False
    ''' <summary>
    ''' One row per date: DayOn; CF1S and CT1S, ":"-lists with one item per CT2_ column (the
    ''' family_ct1 key of the period that starts on that date or 0 for a new one; its teacher's CT1,
    ''' or 0 when nothing starts there); CT2_&lt;ct2&gt; with the teacher shown.
    ''' </summary>
    Public TeachersTimeSheetDataTable As New DataTable

    Private CDS As CurDataSet
    Private CT2S As Integer() = {}
    Private Dates As New List(Of Date)
    ' Per date and column, the period starting there (CF1, 0 for none or a new one) and its teacher (CT1, 0 for no change).
    Private CF1 As New List(Of Integer())
    Private CT1 As New List(Of Integer())

    Private Sub TeachersTimeSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SW = Windows.Forms.Screen.PrimaryScreen.Bounds.Width - 20
        Dim SH = Windows.Forms.Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(SW / 8, SH / 8)
        Me.ClientSize = New Size(SW * 3 / 4, SH * 3 / 4)

        CDS = ParentCurDataSet()
        Dim Subjects As New AllLists.SubjectsDataTable
        Subjects.SetMe()
        ' The loads of the classes of grades Parallel1..Parallel2 that have hours this year.
        Dim CGs As Integer() = CDS.SchoolGroups.Select(FilterForSchoolGroups(), "P, GN").Select(Function(X) CType(X, CurDataSet.SchoolGroupsRow).CG).ToArray
        Dim Loads As New List(Of CurDataSet.FamilyTimesheetRow)
        For Each CG As Integer In CGs
            For Each F As CurDataSet.FamiliesRow In CDS.Families.Select("CG =" & CG & " AND IsDeleted =0")
                For Each L As CurDataSet.FamilyTimesheetRow In CDS.FamilyTimesheet.Select("CF =" & F.CF & " AND IsDeleted =0", "CP, CT2")
                    If L.FamiliesKeyRow.IsDeleted = 0 AndAlso Not Loads.Contains(L) AndAlso CDS.Family_H.Select("CT2 =" & L.CT2 & " AND DayOn <= DayOff").Length > 0 Then Loads.Add(L)
                Next
            Next
        Next
        CT2S = Loads.Select(Function(X) X.CT2).ToArray

        Dim YearEnd As Date = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        Dim Periods() As CurDataSet.family_ct1Row = CDS.family_ct1.Select("DayOn <= DayOff", "DayOn, CF1").Cast(Of CurDataSet.family_ct1Row).Where(Function(X) CT2S.Contains(X.CT2)).ToArray
        ' A date for the start of the year, each period's start and the day after each period's end.
        Dim AllDates As Date() = {FirstDayOfTheYear()}.Concat(Periods.Select(Function(X) X.DayOn)).
            Concat(Periods.Where(Function(X) X.DayOff < YearEnd).Select(Function(X) X.DayOff.AddDays(1))).Distinct.OrderBy(Function(X) X).ToArray
        For Each D As Date In AllDates
            Dim Row As Integer = AddDate(D)
            For j As Integer = 0 To UBound(CT2S)
                Dim Starts = Periods.Where(Function(X) X.CT2 = CT2S(j) AndAlso X.DayOn = D).ToArray
                If Starts.Length > 0 Then
                    CF1(Row)(j) = Starts(0).CF1
                    CT1(Row)(j) = Starts(0).CT1
                End If
            Next
        Next

        DataGridView1.Columns.Add("DayOn", "С даты")
        DataGridView1.Columns("DayOn").Frozen = True
        DataGridView1.Columns("DayOn").Width = 100
        For j As Integer = 0 To UBound(CT2S)
            Dim SR As AllLists.SubjectsRow = Subjects.FindByCP(Loads(j).CP)
            DataGridView1.Columns.Add("CT2_" & CT2S(j), FamilyGroupName(CDS.SchoolGroups, CDS.Families, Loads(j).CF) & vbLf & If(IsNothing(SR), "", SR.SubjectName))
            DataGridView1.Columns("CT2_" & CT2S(j)).Width = 120
        Next
        For Each C As DataGridViewColumn In DataGridView1.Columns
            C.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ShowAll()
    End Sub

    ''' <summary>
    ''' Adds date D in date order with no changes on it and returns its index; an existing date
    ''' just gives its index.
    ''' </summary>
    Private Function AddDate(D As Date) As Integer
        Dim i As Integer = Dates.IndexOf(D)
        If i >= 0 Then Return i
        i = Dates.Where(Function(X) X < D).Count
        Dates.Insert(i, D)
        CF1.Insert(i, New Integer(UBound(CT2S)) {})
        CT1.Insert(i, New Integer(UBound(CT2S)) {})
        Return i
    End Function

    ''' <summary>
    ''' The teacher of column j on date row i: the latest period started on or before it, unless
    ''' that one is an existing period already ended; 0 for none.
    ''' </summary>
    Private Function TeacherOn(i As Integer, j As Integer) As Integer
        For k As Integer = i To 0 Step -1
            If CT1(k)(j) <> 0 Then
                If CF1(k)(j) <> 0 AndAlso CDS.family_ct1.FindByCF1(CF1(k)(j)).DayOff < Dates(i) Then Return 0
                Return CT1(k)(j)
            End If
        Next
        Return 0
    End Function

    Private Sub ShowAll()
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To Dates.Count - 1
            Dim n As Integer = DataGridView1.Rows.Add()
            DataGridView1.Rows(n).Cells("DayOn").Value = Format(Dates(i), "dd.MM.yyyy")
            For j As Integer = 0 To UBound(CT2S)
                With DataGridView1.Rows(n).Cells("CT2_" & CT2S(j))
                    .Value = CDS.Tarif1.FIOShort(TeacherOn(i, j))
                    ' Where a period starts the cell is white; where the teacher carries on, grey.
                    .Style.BackColor = If(CT1(i)(j) <> 0, Color.White, SystemColors.Control)
                End With
            Next
        Next
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex < 0 Or e.ColumnIndex < 1 Then Exit Sub
        Dim ChTeach As New ChooseATeacher
        ChTeach.ShowDialog()
        If ChTeach.ChoosedCT1 = 0 Then Exit Sub
        CT1(e.RowIndex)(e.ColumnIndex - 1) = ChTeach.ChoosedCT1
        ShowAll()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim ChooseDT As New DayOnForm
        ChooseDT.DateTimePicker1.Value = My.MySettings.Default.DayOn
        ChooseDT.ShowDialog()
        If Not ChooseDT.UseMe Then Exit Sub
        Dim D As Date = ChooseDT.DateTimePicker1.Value.Date
        If D < FirstDayOfTheYear() Or D > FirstDayOfTheYear().AddYears(1).AddDays(-1) Then
            MsgBox("Дата должна быть внутри учебного года", MsgBoxStyle.Information, My.MySettings.Default.ProjectNick)
            Exit Sub
        End If
        AddDate(D)
        ShowAll()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        With TeachersTimeSheetDataTable
            .Columns.Add("DayOn", GetType(Date))
            .Columns.Add("CF1S", GetType(String))
            .Columns.Add("CT1S", GetType(String))
            For Each CT2 As Integer In CT2S
                .Columns.Add("CT2_" & CT2, GetType(String))
            Next
            For i As Integer = 0 To Dates.Count - 1
                Dim R As DataRow = .NewRow
                R("DayOn") = Dates(i)
                R("CF1S") = String.Join(":", CF1(i))
                R("CT1S") = String.Join(":", CT1(i))
                For j As Integer = 0 To UBound(CT2S)
                    R("CT2_" & CT2S(j)) = DataGridView1.Rows(i).Cells(j + 1).Value
                Next
                .Rows.Add(R)
            Next
        End With
        UseMe = True
        Me.Close()
    End Sub
End Class
