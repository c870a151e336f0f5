Imports System.Reflection
Imports AssistantPro

''' <summary>
''' Teachers set from the curriculum form: for the selected hours (SetTeachers), for the selected
''' subjects (TeachersForm) and through the year (TeachersTimeSheet); CurriculaForm saves them.
''' </summary>
Public Class TeachersTests
    ' Classes 5А (cg 1) and 5Б (cg 2); teachers Иванова (ct1 1), Петров (2). Математика (cp 8), 5 hours
    ' in each class: 5А (ct2 1) taught by Иванова all year, 5Б (ct2 2) by nobody. Английский (cp 6)
    ' in 5А in two subgroups of 3 hours (cf 3; ct2 3, 4), nobody teaches them.
    Private Shared Sub SeedSchool()
        TestSchool.Reset()
        Exec("INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванова Анна Петровна', '2020-01-01', '2999-08-31'), (1, 'Петров Борис Ильич', '2020-01-01', '2999-08-31');",
             "INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5А', 1, 0), (1, 1, '5Б', 1, 0);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1), (1, 1), (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 1), (2, 2), (3, 1);",
             "INSERT INTO familytimesheet (cf, cp, w, x) VALUES (1, 8, 100, 0), (2, 8, 100, 0), (3, 6, 50, 0), (3, 6, 50, 50);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 5, '2024-09-01', '2025-08-31'), (2, 5, '2024-09-01', '2025-08-31'), (3, 3, '2024-09-01', '2025-08-31'), (4, 3, '2024-09-01', '2025-08-31');",
             "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES (1, 1, '2024-09-01', '2025-08-31');")
    End Sub

    Private Shared Function GridRow(G As DataGridView, Column As String, Value As Object) As DataGridViewRow
        Return GridRow(G.Rows.Cast(Of DataGridViewRow).ToArray, Column, Value)
    End Function

    Private Shared Function GridRow(Rows As DataGridViewRow(), Column As String, Value As Object) As DataGridViewRow
        Return Rows.First(Function(R) R.Cells(Column).Value = Value)
    End Function

    ''' <summary>
    ''' A mouse click on a cell, as the grid raises it.
    ''' </summary>
    Private Shared Sub ClickCell(C As DataGridViewCell)
        ' The mouse makes the cell current first.
        C.DataGridView.CurrentCell = C
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C.DataGridView,
            {New DataGridViewCellMouseEventArgs(C.ColumnIndex, C.RowIndex, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
    End Sub

    ''' <summary>
    ''' Answers the program's dialogs: a ChooseATeacher picks FIO, a DayOnForm takes Day, any other
    ''' form goes to Other. Each runs after the dialog's loop has started, so it may open the next one.
    ''' </summary>
    ' A failure inside a dialog is kept here and the dialog closed, so the test does not hang.
    Private Shared Failure As Exception

    Private Shared Function Answers(FIO As String, Day As Date, Other As Action(Of Form)) As DialogAnswerer
        Failure = Nothing
        Return New DialogAnswerer(
            Sub(F)
                F.BeginInvoke(Sub()
                                  Try
                                      If TypeOf F Is ChooseATeacher Then
                                          Dim C As ChooseATeacher = F
                                          ClickCell(GridRow(C.DataGridView1, "FIODataGridViewTextBoxColumn", FIO).Cells("FIODataGridViewTextBoxColumn"))
                                      ElseIf TypeOf F Is DayOnForm Then
                                          Dim D As DayOnForm = F
                                          D.DateTimePicker1.Value = Day
                                          D.Button2.PerformClick()
                                      Else
                                          Other(F)
                                      End If
                                  Catch ex As Exception
                                      If IsNothing(Failure) Then Failure = ex
                                      F.Close()
                                  End Try
                              End Sub)
            End Sub)
    End Function

    Private Shared Sub NoFailure()
        If Not IsNothing(Failure) Then Throw New Exception("In a dialog", Failure)
    End Sub

    Private Shared Function Periods(CT2 As Integer) As String
        Return Scalar("SELECT string_agg(ct1 || ' ' || dayon || ' ' || dayoff, '; ' ORDER BY dayon) FROM family_ct1 WHERE ct2 = " & CT2 & ";") & ""
    End Function

    <Fact>
    Public Sub TeacherSetForTheSelectedHoursIsSavedWithItsPeriod()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Try
            F.CurriculaDataGridView.CurrentCell = GridRow(F.CurriculaDataGridView, "CP", 8).Cells("CG_2")
            Using D = Answers("Петров Борис Ильич", #10/1/2024#,
                Sub(Form)
                    Dim S As SetTeachers = Form
                    ' The load has no teacher yet: a period is added with one, then takes its start date.
                    S.Button3.PerformClick()
                    ClickCell(S.DataGridView2.Rows(0).Cells("DayOnDataGridViewTextBoxColumn"))
                    S.Button2.PerformClick()
                End Sub)
                F.ForChoosenHoursToolStripMenuItem.PerformClick()
                NoFailure()
                Assert.Empty(D.Messages)
            End Using
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        Assert.Equal("2 2024-10-01 2025-08-31", Periods(2))
    End Sub

    ''' <summary>
    ''' Overlapping periods are refused; once one is deleted by a click on its row header, the rest is taken.
    ''' </summary>
    <Fact>
    Public Sub OverlappingPeriodsAreNotTakenFromSetTeachersUntilOneIsDeleted()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Try
            F.CurriculaDataGridView.CurrentCell = GridRow(F.CurriculaDataGridView, "CP", 8).Cells("CG_1")
            Dim S As SetTeachers = Nothing
            Using D = Answers("Петров Борис Ильич", Nothing,
                Sub(Form)
                    S = Form
                    ' A second teacher for the whole year, over Иванова's period.
                    S.Button3.PerformClick()
                    S.Button2.PerformClick()
                    Click(S.DataGridView2, GridRow(S.DataGridView2, "FIODataGridViewTextBoxColumn", "Иванова Анна Петровна").Index)
                    S.Button2.PerformClick()
                    S.Button1.PerformClick()
                End Sub)
                F.ForChoosenHoursToolStripMenuItem.PerformClick()
                NoFailure()
                Assert.Contains("нагрузка передана одновременно нескольким учителям", D.Messages(0))
                Assert.Equal("Удалить запись?", D.Messages(1))
                Assert.Equal(2, D.Messages.Count)
            End Using
            Assert.True(S.UseMe)
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        ' The deleted period ends the day before it starts.
        Assert.Equal({"1 2024-09-01 2024-08-31", "2 2024-09-01 2025-08-31"}, Split(Periods(1), "; ").OrderBy(Function(X) X))
    End Sub

    <Fact>
    Public Sub TeachersSetForTheSelectedSubjectsStartOnTheWorkingDate()
        SeedSchool()
        TestSchool.Settings.DayOn = #1/1/2025#
        Dim F = OpenCurriculaForm()
        Try
            F.CurriculaDataGridView.CurrentCell = GridRow(F.CurriculaDataGridView, "CP", 8).Cells("Subject")
            GridRow(F.CurriculaDataGridView, "CP", 6).Cells("Subject").Selected = True
            Dim Printed As String() = {}
            Using D = Answers("Петров Борис Ильич", Nothing,
                Sub(Form)
                    If TypeOf Form Is WhichGroupToPut Then
                        ' The second subgroup of Английский.
                        ClickCell(CType(Form, WhichGroupToPut).DataGridView1.Rows(1).Cells(1))
                        Exit Sub
                    ElseIf TypeOf Form Is PrintTeachersTimesheet Then
                        Printed = CType(Form, PrintTeachersTimesheet).PrintingDataSet.TeachersTimeSheet.Rows.Cast(Of DataRow).Select(Function(R) CStr(R("Subject") & "/" & R("FIO") & "/" & Replace(R("GN"), vbLf, " ") & "/" & R("HPW"))).
                            OrderBy(Function(X) X).ToArray
                        Form.Close()
                        Exit Sub
                    End If
                    Dim T As TeachersForm = Form
                    Dim G As DataGridView = T.DataGridView1
                    Dim Maths = Block(G, "Математика")
                    Assert.Equal("5", GridRow(Maths, "FIO", "ВАКАНСИЯ").Cells("CG_2").Value & "")
                    Assert.Equal("5", GridRow(Maths, "FIO", "Иванова Анна Петровна").Cells("TotalH").Value & "")
                    ClickCell(GridRow(Maths, "FIO", "Иванова Анна Петровна").Cells("CG_1"))
                    ClickCell(GridRow(Block(G, "Математика"), "FIO", "ВАКАНСИЯ").Cells("CG_2"))
                    ' Английский: 6 vacant hours in 5А, in two subgroups.
                    Assert.Equal("6", GridRow(Block(G, "Иностранный язык (английский)"), "FIO", "ВАКАНСИЯ").Cells("CG_1").Value & "")
                    ClickCell(GridRow(Block(G, "Иностранный язык (английский)"), "FIO", "ВАКАНСИЯ").Cells("CG_1"))
                    Assert.Equal("13", GridRow(G, "FIO", "Петров Борис Ильич").Cells("TotalH").Value & "")
                    T.Button2.PerformClick()
                    T.Button1.PerformClick()
                End Sub)
                F.ForChoosenSubjectsToolStripMenuItem.PerformClick()
                NoFailure()
                Assert.Empty(D.Messages)
            End Using
            ' Per subject and teacher, the hours per class and in all ("Всего часов"), with the
            ' teacher's whole load in brackets where it differs; hours nobody teaches as ВАКАНСИЯ.
            Assert.Equal({"Иностранный язык (английский)/ВАКАНСИЯ/5А/3", "Иностранный язык (английский)/ВАКАНСИЯ/Всего часов/3",
                          "Иностранный язык (английский)/Петров Борис Ильич/5А/3", "Иностранный язык (английский)/Петров Борис Ильич/Всего часов/3(13)",
                          "Математика/Петров Борис Ильич/5А/5", "Математика/Петров Борис Ильич/5Б/5", "Математика/Петров Борис Ильич/Всего часов/10(13)"}, Printed)
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        ' Иванова's period ends the day before; Петров's run to the end of the year.
        Assert.Equal("1 2024-09-01 2024-12-31; 2 2025-01-01 2025-08-31", Periods(1))
        Assert.Equal("2 2025-01-01 2025-08-31", Periods(2))
        Assert.Equal("", Periods(3))
        Assert.Equal("2 2025-01-01 2025-08-31", Periods(4))
    End Sub

    ''' <summary>
    ''' The rows of a subject's block in TeachersForm: its own row and its teachers' up to the next subject.
    ''' </summary>
    Private Shared Function Block(G As DataGridView, Subject As String) As DataGridViewRow()
        Return G.Rows.Cast(Of DataGridViewRow).SkipWhile(Function(R) R.Cells("Subject").Value <> Subject).
            TakeWhile(Function(R, i) i = 0 OrElse R.Cells("Subject").Value & "" = "").ToArray
    End Function

    ''' <summary>
    ''' Opens the teacher changes through the year, hands the form to Act, saves it and then the
    ''' curriculum; returns the table the form gave back.
    ''' </summary>
    Private Shared Function ThroughTheYear(Day As Date, Act As Action(Of TeachersTimeSheet)) As DataTable
        Dim F = OpenCurriculaForm()
        Dim Result As DataTable = Nothing
        Try
            Using D = Answers("Петров Борис Ильич", Day,
                Sub(Form)
                    Dim T As TeachersTimeSheet = Form
                    Act(T)
                    T.Button2.PerformClick()
                    Result = T.TeachersTimeSheetDataTable
                End Sub)
                F.ThroughTheYearToolStripMenuItem.PerformClick()
                NoFailure()
                Assert.Empty(D.Messages)
            End Using
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        Return Result
    End Function

    Private Shared Function Cell(T As TeachersTimeSheet, Day As String, CT2 As Integer) As DataGridViewCell
        Return GridRow(T.DataGridView1, "DayOn", Day).Cells("CT2_" & CT2)
    End Function

    <Fact>
    Public Sub TeacherChangedMidYearClosesTheOldPeriodTheDayBefore()
        SeedSchool()
        Dim Table = ThroughTheYear(#1/1/2025#,
            Sub(T)
                Assert.Equal("Иванова А.П.", Cell(T, "01.09.2024", 1).Value)
                T.Button3.PerformClick()
                ClickCell(Cell(T, "01.01.2025", 1))
                Assert.Equal("Петров Б.И.", Cell(T, "01.01.2025", 1).Value)
            End Sub)
        ' One item per load column (5А Математика, 5А Английский twice, 5Б Математика): the period starting
        ' that day and its teacher; 0 where nothing starts or a new one does.
        Assert.Equal({"CT2_1", "CT2_3", "CT2_4", "CT2_2"}, Table.Columns.Cast(Of DataColumn).Skip(3).Select(Function(C) C.ColumnName).ToArray)
        Assert.Equal({"01.09.2024 1:0:0:0 1:0:0:0", "01.01.2025 0:0:0:0 2:0:0:0"},
                     Table.Rows.Cast(Of DataRow).Select(Function(R) Format(R("DayOn"), "dd.MM.yyyy") & " " & R("CF1S") & " " & R("CT1S")).ToArray)
        Assert.Equal("1 2024-09-01 2024-12-31; 2 2025-01-01 2025-08-31", Periods(1))
    End Sub

    <Fact>
    Public Sub TeacherChosenOnAPeriodsFirstDayTakesTheWholePeriod()
        SeedSchool()
        ThroughTheYear(Nothing,
            Sub(T)
                ClickCell(Cell(T, "01.09.2024", 1))
                ClickCell(Cell(T, "01.09.2024", 2))
            End Sub)
        ' The existing period changes its teacher; the load with none gets a new one for the year.
        Assert.Equal("1", Scalar("SELECT count(*) FROM family_ct1 WHERE ct2 = 1;").ToString)
        Assert.Equal("2 2024-09-01 2025-08-31", Periods(1))
        Assert.Equal("2 2024-09-01 2025-08-31", Periods(2))
    End Sub
    <Fact>
    Public Sub EveryPeriodOfTheYearsTableIsKeptWhenAnotherFollows()
        SeedSchool()
        ' 5А Математика: its period gets Петров, then Иванова from 01.01; 5Б: Иванова, then Петров.
        Dim Table As New DataTable
        For Each C In {"DayOn", "CF1S", "CT1S", "CT2_1", "CT2_2"}
            Table.Columns.Add(C, If(C = "DayOn", GetType(Date), GetType(String)))
        Next
        Table.Rows.Add(#9/1/2024#, "1:0", "2:1")
        Table.Rows.Add(#1/1/2025#, "0:0", "1:2")
        Dim F = OpenCurriculaForm()
        Try
            F.GetDataFromTeachersTimeSheetDataTable(Table)
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        Assert.Equal("2 2024-09-01 2024-12-31; 1 2025-01-01 2025-08-31", Periods(1))
        Assert.Equal("1 2024-09-01 2024-12-31; 2 2025-01-01 2025-08-31", Periods(2))
    End Sub
End Class
