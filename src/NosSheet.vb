''' <summary>
''' Pupil counts of the chosen loads (CT2) by date: a row per date on which a count may change, a
''' column CT2_&lt;CT2&gt; per load with "NC/NC1/NC2", and in CFN, per load, where the value comes
''' from as RealNumberOfStudentsInTheGroup reports it: "family_nc=&lt;CFN&gt;" set by the user,
''' "def" computed from the classes, "" nothing. An entry typed here holds from its row's date: its
''' item becomes "" (a new count from that date), or stays "family_nc=&lt;CFN&gt;" on the row where
''' that count starts. The rows it reaches show it too, marked "def" so that they are not saved
''' again. The caller's SaveNOSData writes the table into its CurDataSet.
''' </summary>
Public Class NosSheet
    Public UseMe As Boolean = False
    Public NOSDataTable As New DataTable

    Private CDS As CurDataSet
    Private CT2S As Integer() = {}
    Private Reasons As String() = {}
    ''' <summary>
    ''' Per row and load: how the value was reached, and whether the user typed it here (1) or it
    ''' follows from an entry typed above (2).
    ''' </summary>
    Private HowS As New Dictionary(Of DataRow, String())
    Private Touched As New Dictionary(Of DataRow, Integer())
    Private OldValue As String = ""

    Public Sub InitMe(Total As Integer(), Reasons As String(), CDS As CurDataSet)
        Me.CDS = CDS
        CT2S = Total
        Me.Reasons = Reasons
        NOSDataTable.Columns.Add("CFN", GetType(String))
        NOSDataTable.Columns.Add("DayOn", GetType(Date))
        For Each CT2 As Integer In CT2S
            NOSDataTable.Columns.Add("CT2_" & CT2, GetType(String))
        Next
        For Each D As Date In KeyDates()
            AddDateRow(D)
        Next
        NOSBindingSource.DataSource = NOSDataTable
        NOSBindingSource.Sort = "DayOn"

        DateTimePicker1.MinDate = FirstDayOfTheYear()
        DateTimePicker1.MaxDate = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        DateTimePicker1.Value = My.MySettings.Default.DayOn
    End Sub

    Private Shared Function DateFilter(D As Date) As String
        Return "#" & D.Month & "/" & D.Day & "/" & D.Year & "#"
    End Function

    ''' <summary>
    ''' The first day of the year and every date of the year on which a count of these loads may
    ''' change: a count set for the load starts or ends, or a count of its classes is recorded.
    ''' </summary>
    Private Function KeyDates() As Date()
        Dim D0 As Date = FirstDayOfTheYear()
        Dim D2 As Date = D0.AddYears(1).AddDays(-1)
        Dim R As New List(Of Date) From {D0}
        For Each CT2 As Integer In CT2S
            For Each N As CurDataSet.family_ncRow In CDS.family_nc.Select("CT2 =" & CT2 & " AND DayOn <= DayOff")
                R.Add(N.DayOn)
                R.Add(N.DayOff.AddDays(1))
            Next
            Dim FTR As CurDataSet.FamilyTimesheetRow = CDS.FamilyTimesheet.FindByCT2(CT2)
            If IsNothing(FTR) Then Continue For
            For Each F As CurDataSet.FamiliesRow In CDS.Families.Select("CF =" & FTR.CF & " AND IsDeleted =0")
                Dim SGR As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.FindByCG(F.CG)
                If IsNothing(SGR) Then Continue For
                For Each G As CurDataSet.SchoolGroupsRow In CDS.SchoolGroups.Select("GN ='" & SGR.GN & "' AND CY =" & CodeOfTheYear())
                    For Each N As CurDataSet.schoolGroupnosRow In CDS.schoolGroupnos.Select("CG =" & G.CG)
                        R.Add(N.DayOn)
                    Next
                Next
            Next
        Next
        Return R.Where(Function(D) D >= D0 And D <= D2).Distinct.OrderBy(Function(D) D).ToArray
    End Function

    ''' <summary>
    ''' A row for date D with the counts as the data gives them; entries already typed in the sheet
    ''' that reach D are then laid over it.
    ''' </summary>
    Private Function AddDateRow(D As Date) As DataRow
        Dim Row As DataRow = NOSDataTable.NewRow
        Row("DayOn") = D
        Dim Items(UBound(CT2S)) As String
        Dim How(UBound(CT2S)) As String
        For i As Integer = 0 To UBound(CT2S)
            Dim Addr As String = "", HowItWas As String = ""
            Dim V As Integer() = RealNumberOfStudentsInTheGroup(CT2S(i), CDS, D, Addr, HowItWas)
            Items(i) = Addr
            If Addr = "" Then
                Row("CT2_" & CT2S(i)) = ""
                How(i) = "Численность не задана"
            Else
                Row("CT2_" & CT2S(i)) = V(0) & "/" & V(1) & "/" & V(2)
                How(i) = HowItWas
            End If
        Next
        Row("CFN") = Join(Items, ":")
        NOSDataTable.Rows.Add(Row)
        HowS(Row) = How
        Touched(Row) = New Integer(UBound(CT2S)) {}
        For i As Integer = 0 To UBound(CT2S)
            For Each R As DataRow In NOSDataTable.Select("DayOn <" & DateFilter(D), "DayOn")
                If Touched(R)(i) = 1 Then Propagate(R, i)
            Next
        Next
        Return Row
    End Function

    Private Sub SetItem(Row As DataRow, i As Integer, Item As String)
        Dim Items As String() = Split(Row("CFN"), ":")
        Items(i) = Item
        Row("CFN") = Join(Items, ":")
    End Sub

    ''' <summary>
    ''' The entry of load i typed on Row reaches the later rows it will hold for: to the end of its
    ''' count's period when it changes an existing count, else up to the next count set for the
    ''' load; an entry typed further down stops it.
    ''' </summary>
    Private Sub Propagate(Row As DataRow, i As Integer)
        Dim D As Date = Row("DayOn")
        Dim Until As Date = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        Dim Item As String = Split(Row("CFN"), ":")(i)
        If InStr(Item, "family_nc=") = 1 Then
            Until = CDS.family_nc.FindByCFN(Val(Mid(Item, 11))).DayOff
        Else
            For Each N As CurDataSet.family_ncRow In CDS.family_nc.Select("CT2 =" & CT2S(i) & " AND DayOn <= DayOff AND DayOn >" & DateFilter(D))
                If N.DayOn.AddDays(-1) < Until Then Until = N.DayOn.AddDays(-1)
            Next
        End If
        For Each R As DataRow In NOSDataTable.Select("DayOn >" & DateFilter(D) & " AND DayOn <=" & DateFilter(Until), "DayOn")
            If Touched(R)(i) = 1 Then Exit For
            R("CT2_" & CT2S(i)) = Row("CT2_" & CT2S(i))
            SetItem(R, i, "def")
            HowS(R)(i) = HowS(Row)(i)
            Touched(R)(i) = 2
        Next
    End Sub

    Private Sub NosSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.Columns("CFN").Visible = False
        With DataGridView1.Columns("DayOn")
            .HeaderText = "С даты"
            .ReadOnly = True
            .Frozen = True
            .Width = 100
            .DefaultCellStyle.Format = "dd.MM.yyyy"
        End With
        Dim Lines As Integer = 1
        For i As Integer = 0 To UBound(CT2S)
            With DataGridView1.Columns("CT2_" & CT2S(i))
                .HeaderText = Reasons(i)
                .Width = 150
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            Lines = Math.Max(Lines, Split(Reasons(i), vbLf).Length)
        Next
        DataGridView1.Columns("DayOn").SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.ColumnHeadersHeight = 18 * Lines + 8
    End Sub

    ''' <summary>
    ''' Loads with a count set by the user, here or before, are shown in yellow.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim i As Integer = LoadIndex(e.ColumnIndex)
        If i < 0 Then Exit Sub
        Dim Row As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
        If InStr(Split(Row("CFN"), ":")(i), "family_nc=") = 1 Or Touched(Row)(i) > 0 Then e.CellStyle.BackColor = Color.LightYellow
    End Sub

    Private Function LoadIndex(ColumnIndex As Integer) As Integer
        Dim Name As String = DataGridView1.Columns(ColumnIndex).Name
        If InStr(Name, "CT2_") <> 1 Then Return -1
        Return Array.IndexOf(CT2S, CInt(Val(Replace(Name, "CT2_", ""))))
    End Function

    Private Sub DataGridView1_CurrentCellChanged(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellChanged
        ShowHow()
    End Sub

    ''' <summary>
    ''' Under the grid: the current cell's group, date, count and how it was reached.
    ''' </summary>
    Private Sub ShowHow()
        Label1.Text = ""
        If IsNothing(DataGridView1.CurrentCell) Then Exit Sub
        Dim i As Integer = LoadIndex(DataGridView1.CurrentCell.ColumnIndex)
        If i < 0 Then Exit Sub
        Dim Row As DataRow = CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row
        Label1.Text = Replace(Reasons(i), vbLf, ", ") & " с " & Format(Row("DayOn"), "dd.MM.yyyy") & ": " & Row("CT2_" & CT2S(i)) & vbLf & HowS(Row)(i)
    End Sub

    Private Sub DataGridView1_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        OldValue = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & ""
    End Sub

    ''' <summary>
    ''' An entry reads "NC/NC1/NC2" ("25" is 25/0/0). An empty or unchanged entry leaves the cell as
    ''' it was.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim i As Integer = LoadIndex(e.ColumnIndex)
        If i < 0 Then Exit Sub
        Dim Cell As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Dim NewValue As String = New NOSClass(CStr(Cell.Value & "")).NosString
        If NewValue = "" Or NewValue = OldValue Then
            Cell.Value = OldValue
            Exit Sub
        End If
        Cell.Value = NewValue
        Dim Row As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
        Dim Item As String = Split(Row("CFN"), ":")(i)
        ' Only on the row where a set count starts is that count changed; anywhere else a new one
        ' starts.
        Dim KeepsItsCount As Boolean = False
        If InStr(Item, "family_nc=") = 1 Then KeepsItsCount = (CDS.family_nc.FindByCFN(Val(Mid(Item, 11))).DayOn = Row("DayOn"))
        If Not KeepsItsCount Then SetItem(Row, i, "")
        HowS(Row)(i) = "Назначено пользователем с " & Format(Row("DayOn"), "dd.MM.yyyy")
        Touched(Row)(i) = 1
        Propagate(Row, i)
        DataGridView1.Invalidate()
        ShowHow()
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim D As Date = DateTimePicker1.Value.Date
        If NOSDataTable.Select("DayOn =" & DateFilter(D)).Length = 0 Then AddDateRow(D)
        NOSBindingSource.Position = NOSBindingSource.Find("DayOn", D)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Select()
        NOSBindingSource.EndEdit()
        UseMe = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        UseMe = False
        Me.Close()
    End Sub
End Class
