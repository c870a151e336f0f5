''' <summary>
''' Changes through the school year, made in the open CurriculaForm's CurDataSet (saved by its
''' "Сохранить и закрыть"). CallFlag 1: the weekly hours of the loads of grades Parallel1 to
''' Parallel2 and plan type Mode, from a date: the hours period in force closes the day before and
''' a new one starts. Flags 2 and 3 get only what flag 1 shares.
''' </summary>
Public Class ChangeThroughTheYearForm
    Public UseMe As Boolean = False

    Private CDS As CurDataSet
    Private CallFlag As Integer
    Private AllSubjects As New AllLists.SubjectsDataTable
    Private HoursTable As New DataTable

    Public Sub SetMe(CallFlag As Integer, Mode As Object)
        Me.CallFlag = CallFlag
        CDS = ParentCurDataSet()
        DateTimePicker1.MinDate = FirstDayOfTheYear()
        DateTimePicker1.MaxDate = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        DateTimePicker1.Value = My.MySettings.Default.DayOn
        If CallFlag <> 1 Then Exit Sub

        Me.Text = "Изменение количества часов в неделю (" & My.MySettings.Default.Parallel1 & "-" & My.MySettings.Default.Parallel2 & " классы)"
        AllSubjects.SetMe()
        HoursTable.Columns.Add("CT2", GetType(Integer))
        HoursTable.Columns.Add("GroupName", GetType(String))
        HoursTable.Columns.Add("Subject", GetType(String))
        HoursTable.Columns.Add("HNow", GetType(String))
        HoursTable.Columns.Add("HNew", GetType(String))
        Dim Done As New List(Of Integer)
        For Each SGR As CurDataSet.SchoolGroupsRow In CDS.SchoolGroups.Select(FilterForSchoolGroups() & " AND TOG =" & Mode, "P, GN")
            For Each F As CurDataSet.FamiliesRow In CDS.Families.Select("CG =" & SGR.CG & " AND IsDeleted =0")
                Dim FTRs() As CurDataSet.FamilyTimesheetRow = CDS.FamilyTimesheet.Select("CF =" & F.CF & " AND IsDeleted =0", "CP, CT2")
                For Each FTR As CurDataSet.FamilyTimesheetRow In FTRs
                    If Done.Contains(FTR.CT2) Then Continue For
                    Done.Add(FTR.CT2)
                    Dim GroupName As String = FamilyGroupName(CDS.SchoolGroups, CDS.Families, F.CF)
                    ' Subgroups of one subject are numbered in CT2 order.
                    Dim Subgroups = FTRs.Where(Function(X) X.CP = FTR.CP).Select(Function(X) X.CT2).ToArray
                    If Subgroups.Length > 1 Then GroupName &= " гр." & (Array.IndexOf(Subgroups, FTR.CT2) + 1)
                    Dim SR As AllLists.SubjectsRow = AllSubjects.FindByCP(FTR.CP)
                    HoursTable.Rows.Add(FTR.CT2, GroupName, If(IsNothing(SR), "", SR.SubjectName), "", "")
                Next
            Next
        Next
        SetHoursNow()
        HoursBindingSource.DataSource = HoursTable
    End Sub

    ''' <summary>
    ''' The hours period of load CT2 in force on D, or Nothing.
    ''' </summary>
    Private Function PeriodInForce(CT2 As Integer, D As Date) As CurDataSet.Family_HRow
        Dim R() As CurDataSet.Family_HRow = CDS.Family_H.Select("CT2 =" & CT2 & " AND DayOn <= DayOff AND " & CurrentDateFilter(D))
        If R.Length > 0 Then Return R(0)
        Return Nothing
    End Function

    Private Sub SetHoursNow()
        For Each Row As DataRow In HoursTable.Rows
            Dim FH As CurDataSet.Family_HRow = PeriodInForce(Row("CT2"), DateTimePicker1.Value.Date)
            If IsNothing(FH) Then Row("HNow") = "" Else Row("HNow") = Math.Round(FH.H, 2).ToString
        Next
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If CallFlag = 1 Then SetHoursNow()
    End Sub

    Private Sub ChangeThroughTheYearForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If CallFlag <> 1 Then Exit Sub
        DataGridView1.Columns("CT2").Visible = False
        With DataGridView1.Columns("GroupName")
            .HeaderText = "Класс"
            .ReadOnly = True
            .Width = 120
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        With DataGridView1.Columns("Subject")
            .HeaderText = "Предмет"
            .ReadOnly = True
            .Width = 300
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
        With DataGridView1.Columns("HNow")
            .HeaderText = "Часов в неделю на дату"
            .ReadOnly = True
            .Width = 150
        End With
        With DataGridView1.Columns("HNew")
            .HeaderText = "Новое количество часов"
            .Width = 150
        End With
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    ''' <summary>
    ''' Each load given new hours gets them from the date: the period in force ends the day before
    ''' and a new one runs from the date to where the old one ended. A period starting on the date
    ''' itself just takes the new hours. With no period in force, the new one runs to the next
    ''' period or to the end of the year.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Select()
        HoursBindingSource.EndEdit()
        Dim D As Date = DateTimePicker1.Value.Date
        For Each Row As DataRow In HoursTable.Rows
            If Trim(Row("HNew") & "") = "" Then Continue For
            Dim H As Single = CorrectHoursValue(Row("HNew"))
            Dim FH As CurDataSet.Family_HRow = PeriodInForce(Row("CT2"), D)
            If Not IsNothing(FH) Then
                If Math.Round(FH.H, 2) = H Then Continue For
                If FH.DayOn = D Then
                    FH.H = H
                    Continue For
                End If
            End If
            Dim NFH As CurDataSet.Family_HRow = CDS.Family_H.NewFamily_HRow
            NFH.CT2 = Row("CT2")
            NFH.H = H
            NFH.DayOn = D
            If IsNothing(FH) Then
                NFH.DayOff = FirstDayOfTheYear().AddYears(1).AddDays(-1)
                For Each R As CurDataSet.Family_HRow In CDS.Family_H.Select("CT2 =" & NFH.CT2 & " AND DayOn <= DayOff AND DayOn >#" & D.Month & "/" & D.Day & "/" & D.Year & "#")
                    If R.DayOn.AddDays(-1) < NFH.DayOff Then NFH.DayOff = R.DayOn.AddDays(-1)
                Next
            Else
                NFH.DayOff = FH.DayOff
                FH.DayOff = D.AddDays(-1)
            End If
            NFH.DayOnOld = New Date(1963, 1, 28)
            NFH.DayOffOld = New Date(1963, 1, 28)
            CDS.Family_H.Rows.Add(NFH)
        Next
        UseMe = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        UseMe = False
        Me.Close()
    End Sub
End Class
