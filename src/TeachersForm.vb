Public Class TeachersForm
    ' The open CurriculaForm's data: teachers set here go straight into its family_ct1 and are
    ' written by its "Сохранить и закрыть".
    Private CDS As CurDataSet
    Private myCPS As Integer() = {}
    Private Subjects As New AllLists.SubjectsDataTable

    ''' <summary>
    ''' One block per subject in CPS: the subject's row, then per class the hours on the working
    ''' date of each teacher and, as "ВАКАНСИЯ", those nobody teaches.
    ''' </summary>
    Public Sub InitMe(CPS As Integer())
        myCPS = CPS.Distinct.ToArray
        CDS = ParentCurDataSet()
        Subjects.SetMe()
        FillGrid()
    End Sub

    Private Sub TeachersForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SW = Windows.Forms.Screen.PrimaryScreen.Bounds.Width - 20
        Dim SH = Windows.Forms.Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(SW / 8, SH / 8)
        Me.ClientSize = New Size(SW * 3 / 4, SH * 3 / 4)
        Me.Text = "Расстановка учителей на " & Format(My.MySettings.Default.DayOn, "dd MMMM yyyy")
    End Sub

    Private Sub FillGrid()
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        For Each C As String() In {({"CP", "CP"}), ({"CT1", "CT1"}), ({"Subject", "Предмет"}), ({"FIO", "Учитель"}), ({"TotalH", "Всего часов"})}
            DataGridView1.Columns.Add(C(0), C(1))
        Next
        DataGridView1.Columns("CP").Visible = False
        DataGridView1.Columns("CT1").Visible = False
        DataGridView1.Columns("Subject").Width = 200
        DataGridView1.Columns("FIO").Width = 250
        DataGridView1.Columns("TotalH").Width = 100
        ' The classes of the curriculum grid, named as it names them.
        Dim Groups() As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.Select(SchoolGroupFilter(), "P, GN, TOG")
        For Each G As CurDataSet.SchoolGroupsRow In Groups
            Dim Name As String = G.GN
            If G.TOG = 2 Then
                Dim Halves As Integer() = CDS.SchoolGroups.Select("TOG =2 AND GN ='" & G.GN & "'", "CG").Select(Function(X) CType(X, CurDataSet.SchoolGroupsRow).CG).ToArray
                Name &= "H" & If(Halves.Length > 1, (Array.IndexOf(Halves, G.CG) + 1).ToString, "")
            End If
            DataGridView1.Columns.Add("CG_" & G.CG, Name)
            DataGridView1.Columns("CG_" & G.CG).Width = 55
        Next
        For Each C As DataGridViewColumn In DataGridView1.Columns
            C.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Each teacher's hours over all loads, for TotalH.
        Dim Total As New Dictionary(Of Integer, Single)
        For Each L As CurDataSet.FamilyTimesheetRow In CDS.FamilyTimesheet.Select("IsDeleted =0")
            If L.FamiliesKeyRow.IsDeleted <> 0 Then Continue For
            Dim T As Integer = TeacherOf(L.CT2)
            If T <> 0 Then Total(T) = If(Total.ContainsKey(T), Total(T), 0) + HoursOf(L.CT2)
        Next

        For Each CP As Integer In myCPS
            ' Hours per class for each teacher of the subject; key 0 holds the vacant hours.
            Dim Hours As New Dictionary(Of Integer, Single())
            Hours(0) = New Single(UBound(Groups)) {}
            For i As Integer = 0 To UBound(Groups)
                For Each L As CurDataSet.FamilyTimesheetRow In LoadsOf(Groups(i).CG, CP)
                    Dim T As Integer = TeacherOf(L.CT2)
                    If Not Hours.ContainsKey(T) Then Hours(T) = New Single(UBound(Groups)) {}
                    Hours(T)(i) += HoursOf(L.CT2)
                Next
            Next
            Dim SR As AllLists.SubjectsRow = Subjects.FindByCP(CP)
            Dim n As Integer = DataGridView1.Rows.Add(RowValues(CP, 0, If(IsNothing(SR), CP.ToString, SR.SubjectName), "", "", New Single(UBound(Groups)) {}))
            DataGridView1.Rows(n).DefaultCellStyle.BackColor = SystemColors.Control
            DataGridView1.Rows(n).DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
            If Hours(0).Sum > 0 Then
                n = DataGridView1.Rows.Add(RowValues(CP, 0, "", "ВАКАНСИЯ", "", Hours(0)))
                DataGridView1.Rows(n).DefaultCellStyle.ForeColor = Color.DarkRed
            End If
            For Each T As Integer In Hours.Keys.Where(Function(X) X <> 0).OrderBy(Function(X) CDS.Tarif1.FindByCT1(X).FIO)
                If Hours(T).Sum = 0 Then Continue For
                DataGridView1.Rows.Add(RowValues(CP, T, "", CDS.Tarif1.FindByCT1(T).FIO, Math.Round(Total(T), 2), Hours(T)))
            Next
        Next
    End Sub

    Private Function RowValues(CP As Integer, CT1 As Integer, Subject As String, FIO As String, TotalH As Object, H As Single()) As Object()
        ' An empty cell means no hours, as the printing reads it.
        Return {CP, CT1, Subject, FIO, TotalH}.Concat(H.Select(Function(X) If(X = 0, Nothing, CObj(Math.Round(X, 2))))).ToArray
    End Function

    ''' <summary>
    ''' The live loads of subject CP in class CG, by CT2.
    ''' </summary>
    Private Function LoadsOf(CG As Integer, CP As Integer) As CurDataSet.FamilyTimesheetRow()
        Dim CFs As Integer() = CDS.Families.Select("CG =" & CG & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamiliesRow).CF).ToArray
        Return CDS.FamilyTimesheet.Select("CP =" & CP & " AND IsDeleted =0", "CT2").Cast(Of CurDataSet.FamilyTimesheetRow).
            Where(Function(X) CFs.Contains(X.CF) AndAlso X.FamiliesKeyRow.IsDeleted = 0 AndAlso HoursOf(X.CT2) > 0).ToArray
    End Function

    Private Function HoursOf(CT2 As Integer) As Single
        Dim R() As DataRow = CDS.Family_H.Select("CT2 =" & CT2 & " AND DayOn <= DayOff AND " & CurrentDateFilter())
        If R.Length = 0 Then Return 0
        Return CType(R(0), CurDataSet.Family_HRow).H
    End Function

    ''' <summary>
    ''' The teacher of the load on the working date; 0 when there is none or they are not on the staff.
    ''' </summary>
    Private Function TeacherOf(CT2 As Integer) As Integer
        Dim R() As DataRow = CDS.family_ct1.Select("CT2 =" & CT2 & " AND DayOn <= DayOff AND " & CurrentDateFilter(), "DayOn")
        If R.Length = 0 Then Return 0
        Dim CT1 As Integer = CType(R(0), CurDataSet.family_ct1Row).CT1
        If IsNothing(CDS.Tarif1.FindByCT1(CT1)) Then Return 0
        Return CT1
    End Function

    ''' <summary>
    ''' Load CT2 is taught by CT1 from the working date: a period that starts that day changes its
    ''' teacher; one that started earlier ends the day before and the new one runs to its end;
    ''' with none, the new one runs to the next period or to the end of the year.
    ''' </summary>
    Private Sub AssignTeacher(CT2 As Integer, CT1 As Integer)
        Dim D As Date = My.MySettings.Default.DayOn.Date
        Dim DayOff As Date = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        Dim Cur() As DataRow = CDS.family_ct1.Select("CT2 =" & CT2 & " AND DayOn <= DayOff AND " & CurrentDateFilter(), "DayOn")
        If Cur.Length > 0 Then
            Dim R As CurDataSet.family_ct1Row = Cur(0)
            If R.DayOn = D Then
                R.CT1 = CT1
                Exit Sub
            End If
            DayOff = R.DayOff
            R.DayOff = D.AddDays(-1)
        Else
            Dim NextOnes() As DataRow = CDS.family_ct1.Select("CT2 =" & CT2 & " AND DayOn <= DayOff AND DayOn >#" & D.Month & "/" & D.Day & "/" & D.Year & "#", "DayOn")
            If NextOnes.Length > 0 Then DayOff = CType(NextOnes(0), CurDataSet.family_ct1Row).DayOn.AddDays(-1)
        End If
        Dim NR As CurDataSet.family_ct1Row = CDS.family_ct1.Newfamily_ct1Row
        NR.CT2 = CT2
        NR.CT1 = CT1
        NR.DayOn = D
        NR.DayOff = DayOff
        NR.DayOnOld = New Date(1963, 1, 28) : NR.DayOffOld = New Date(1963, 1, 28)
        CDS.family_ct1.Rows.Add(NR)
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim ColName As String = DataGridView1.Columns(e.ColumnIndex).Name
        Dim R As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        If InStr(ColName, "CG_") <> 1 OrElse R.Cells(e.ColumnIndex).Value & "" = "" Then Exit Sub
        Dim CT1 As Integer = R.Cells("CT1").Value
        Dim AllLoads() As CurDataSet.FamilyTimesheetRow = LoadsOf(Val(Replace(ColName, "CG_", "")), R.Cells("CP").Value)
        ' The subgroups of the cell: the vacant ones on the ВАКАНСИЯ row, the teacher's own on a teacher's row.
        Dim Loads() As CurDataSet.FamilyTimesheetRow = AllLoads.Where(Function(X) TeacherOf(X.CT2) = CT1).ToArray
        If Loads.Length = 0 Then Exit Sub
        Dim CT2 As Integer = Loads(0).CT2
        If Loads.Length > 1 Then
            Dim HR() As CurDataSet.Family_HRow = Loads.Select(Function(X) CType(CDS.Family_H.Select("CT2 =" & X.CT2 & " AND DayOn <= DayOff AND " & CurrentDateFilter())(0), CurDataSet.Family_HRow)).ToArray
            Dim Labels() As String = Loads.Select(Function(X) "Группа " & (Array.IndexOf(AllLoads, X) + 1) & " (" & HoursOf(X.CT2) & " ч.)").ToArray
            Dim WG As New WhichGroupToPut
            WG.InitMeByT1(HR, Labels, False)
            WG.ShowDialog()
            If WG.MyCFH = 0 Then Exit Sub
            CT2 = CDS.Family_H.FindByCFH(WG.MyCFH).CT2
        End If
        Dim ChTeach As New ChooseATeacher
        ChTeach.ShowDialog()
        If ChTeach.ChoosedCT1 = 0 Then Exit Sub
        AssignTeacher(CT2, ChTeach.ChoosedCT1)
        FillGrid()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim PT As New PrintTeachersTimesheet
        PT.InitMe(DataGridView1)
        PT.ShowDialog()
    End Sub
End Class
