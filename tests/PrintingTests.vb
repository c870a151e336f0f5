' Runs the print and export forms on a small seeded school and checks the tables they fill, the
' rows their report viewers show and what they write back to the database. Seed builds the shared
' data, and tests that need more add rows after it, relying on the serial keys it leaves.
' ClickCell and direct reflection calls raise grid events as a user would, and Shown counts the
' rows in a viewer's grid.
Imports System.Reflection
Imports AssistantPro

''' <summary>
''' The print section: notices, the accounting export, the teachers' workload, the curriculum print
''' and the class teachers, each on the test school's data.
''' </summary>
Public Class PrintingTests
    ''' <summary>
    ''' Two teachers (ct1 1, 2) in division 1 "ОШ"; 5А (25*12*13 pupils, led by teacher 1) and 6Б
    ''' (20*10*10); Русский язык in 5А, 5 h, teacher 1; Математика in 6Б, 4.5 h, teacher 2; Физика in
    ''' 6Б, 2 h, no teacher, a part load (w 50) with no pupil count.
    ''' </summary>
    Private Shared Sub Seed()
        TestSchool.Reset()
        ' Y is the school year's period, pasted into every dated row.
        Dim Y = "'2024-09-01', '2025-08-31'"
        ' Rows go in key order, so the teachers are ct1 1 and 2, the classes cg 1 and 2 and the
        ' loads ct2 1 to 3, the keys the later rows refer to.
        TestSchool.Exec("INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванова Мария Петровна', " & Y & "), (1, 'Петров Иван Сергеевич', " & Y & ");",
                        "INSERT INTO shoolparts (cs, fullname, shortname) VALUES (1, 'Основная школа', 'ОШ');",
                        "INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5А', 1, 1), (1, 1, '6Б', 1, 1);",
                        "INSERT INTO schoolgroupnos VALUES (1, '2024-09-01', 25, 12, 13), (2, '2024-09-01', 20, 10, 10);",
                        "INSERT INTO klruk VALUES (1, 1, '2024-09-01');",
                        "INSERT INTO familieskey (cs, cy) VALUES (1, 1), (1, 1);",
                        "INSERT INTO families VALUES (1, 1, 0), (2, 2, 0);",
                        "INSERT INTO familytimesheet (cf, cp, w) VALUES (1, 1, 100), (2, 8, 100), (2, 18, 50);",
                        "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 5, " & Y & "), (2, 4.5, " & Y & "), (3, 2, " & Y & ");",
                        "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES (1, 1, " & Y & "), (2, 2, " & Y & ");")
    End Sub

    ''' <summary>A left click on a cell, as the grid raises it.</summary>
    Private Shared Sub ClickCell(G As DataGridView, Column As String, Row As Integer)
        Dim E As New DataGridViewCellMouseEventArgs(G.Columns(Column).Index, Row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        ' The column is found by name, and OnCellMouseClick is raised by reflection so the grid's
        ' CellMouseClick handlers run.
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(G, {E})
    End Sub

    ''' <summary>The rows the report viewer stand-in shows.</summary>
    Private Shared Function Shown(V As Microsoft.Reporting.WinForms.ReportViewer) As Integer
        ' Only the first grid inside the viewer is counted.
        Return V.Controls.OfType(Of DataGridView).First.Rows.Count
    End Function

    <Fact>
    Public Sub NotificationsAreBuiltForTheShownTeachers()
        Seed()
        ' InputText answers the text prompt that the BotText click below opens.
        Using D As New DialogAnswerer With {.InputText = "Директор Сидоров С.С."}
            Dim F As New NotificationForm
            F.InitMe()
            F.Show()
            Assert.Equal(2, F.DataGridView1.Rows.Count)
            ' Hide all, show all, then hide Петров.
            F.Button1.PerformClick()
            ' The first press hides both teachers and the second shows them again, so the next
            ' click hides only the teacher in row 1.
            F.Button1.PerformClick()
            ClickCell(F.DataGridView1, "UseMeTextDataGridViewTextBoxColumn", 1)
            ' Row 6 of the bottom-text grid is b = 7 and row 2 is b = 3: grid rows count from 0
            ' and b counts from 1, as the database checks below confirm.
            ClickCell(F.DataGridView2, "BotTextDataGridViewTextBoxColumn", 6)
            F.DataGridView2.Rows(2).Cells("VDataGridViewTextBoxColumn").Value = 0
            F.Button3.PerformClick()
            F.Button2.PerformClick()

            Assert.Equal(1, CInt(TestSchool.Scalar("SELECT showcids FROM schools WHERE cs = 1")))
            Assert.Equal("Директор Сидоров С.С.", TestSchool.Scalar("SELECT bottext FROM notificationbottom WHERE cs = 1 AND b = 7"))
            Assert.Equal(0, CInt(TestSchool.Scalar("SELECT v FROM notificationbottom WHERE cs = 1 AND b = 3")))
            ' Only the teacher still shown gets a notice.
            Dim R As PrintingDataSet.Notification2Row = F.PrintingDataSet.Notification2.Single
            ' Bottom8 names the class the teacher leads, from Seed's klruk row, and ShowBottom3 is
            ' 0 because bottom text 3 was switched off.
            Assert.Equal({"Русский язык", "5А", "25", "5", "Классное руководство в 5А классе.", "Директор Сидоров С.С.", "0", "1"},
                         {R.Subject, R.GN, R.NC.ToString, R.H.ToString, R.Bottom8, R.Bottom7, R.ShowBottom3.ToString, R.ShowKids.ToString})
            ' The separator follows the culture, so points become commas before searching for
            ' 5,00.
            Assert.Contains("5,00 часов", R.TheHeader2.Replace(".", ","))
            Assert.Equal(1, Shown(F.ReportViewer1))
            F.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub NoticeListsTheClassesLedOnTheDate()
        Seed()
        ' Иванова leads 6Б too until Петров takes it on 01.10.2024.
        TestSchool.Exec("INSERT INTO klruk VALUES (1, 2, '2024-09-01'), (2, 2, '2024-10-01');")
        Dim F As New NotificationForm
        F.InitMe()
        F.Show()
        ' Lines gives each notice's short name and its class-teacher text, or a dash when that
        ' text is hidden.
        Dim Lines = Function() F.PrintingDataSet.Notification2.Select(Function(R) R.FIOShort & ": " & If(R.ShowBottom8 = "0", "-", R.Bottom8)).ToArray
        F.Button2.PerformClick()
        Assert.Equal({"Получатель:" & vbLf & "Иванова М.П.: Классное руководство в 5А, 6Б классах.", "Получатель:" & vbLf & "Петров И.С.: -"}, Lines())
        ' Moving the working date in the application's settings to the handover day and rebuilding
        ' gives 6Б to teacher 2.
        Global.AssistantPro.My.MySettings.Default.DayOn = #10/1/2024#
        F.Button2.PerformClick()
        Assert.Equal({"Получатель:" & vbLf & "Иванова М.П.: Классное руководство в 5А классе.", "Получатель:" & vbLf & "Петров И.С.: Классное руководство в 6Б классе."}, Lines())
        F.Dispose()
    End Sub

    <Fact>
    Public Sub ExportFlagsRowsWithoutPupilCounts()
        Seed()
        Using D As New DialogAnswerer
            Dim F As New AccountantDepartmentForm With {.MyRegime = 1}
            F.Show()
            ' Regime 1 is the accounting export; Button1 flags all three seeded subjects in
            ' default_cur with h_s_flag 1 and fills AccountantDepartment.
            F.Button1.PerformClick()
            Assert.Equal(3, CInt(TestSchool.Scalar("SELECT count(*) FROM default_cur WHERE cs = 1 AND h_s_flag = 1")))
            Dim T = F.PrintingDataSet.AccountantDepartment
            ' Физика has no teacher, so it appears under the vacancy name, and with no pupil count
            ' it shows 0*0*0 and Mistake 1.
            Assert.Equal({"_Вакансия Физика 6Б 2 0*0*0 1", "Иванова Мария Петровна Русский язык 5А 5 25*12*13 0", "Петров Иван Сергеевич Математика 6Б 4,5 20*10*10 0"},
                         T.Select(Function(R) String.Join(" ", R.A, R.B, R.C, R.D, R.E, R.Mistake)).ToArray)
            Assert.Equal({"5А 25*12*13", "6Б 20*10*10"}, T.Where(Function(R) R.MarkScjoolGroups = 1).Select(Function(R) R.I & " " & R.J).ToArray)
            ' At first only the one flagged row is shown; with no negative counts Button2 is
            ' enabled and shows all three.
            Assert.Equal(1, Shown(F.ReportViewer1))
            Assert.True(F.Button2.Enabled)
            F.Button2.PerformClick()
            Assert.Equal(3, Shown(F.ReportViewer1))
            Assert.Empty(D.Messages)
            F.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ExportMarksMissingAndNegativeCounts()
        Seed()
        ' 21 home-schooled pupils of 6Б (more than the class's 20): a negative count for Математика;
        ' Русский in 7В, which has no count: a mistake in the load (1) and in the class list beside it (2);
        ' Физика for the 6Б half with 6В, named "6БHВ": no course number after the H.
        TestSchool.Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '6Б', 2, 1), (1, 1, '7В', 1, 1), (1, 1, '6В', 1, 1);",
                        "INSERT INTO schoolgroupnos VALUES (3, '2024-09-01', 21, 11, 10);",
                        "INSERT INTO familieskey (cs, cy) VALUES (1, 1), (1, 1);", "INSERT INTO families VALUES (3, 4, 0), (4, 3, 0), (4, 5, 0);",
                        "INSERT INTO familytimesheet (cf, cp) VALUES (3, 1), (4, 18);",
                        "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (4, 3, '2024-09-01', '2025-08-31'), (5, 1, '2024-09-01', '2025-08-31');",
                        "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES (4, 1, '2024-09-01', '2025-08-31'), (5, 2, '2024-09-01', '2025-08-31');")
        Using D As New DialogAnswerer
            Dim F As New AccountantDepartmentForm With {.MyRegime = 1}
            F.Show()
            F.Button1.PerformClick()
            Assert.Equal({"Физика 6Б 0*0*0 1 0 5А 25*12*13", "Русский язык 5А 25*12*13 0 0 6Б 20*10*10", "Русский язык 7В 0*0*0 3 0 7В 0*0*0", "Математика 6Б -1*-1*0 2 1 6БHВ 0*0*0", "Физика 6БHВ 21*11*10 0 0  "},
                         F.PrintingDataSet.AccountantDepartment.Select(Function(R) String.Join(" ", R.B, R.C, R.E, R.Mistake, R.Negatives, R("I"), R("J"))).ToArray)
            ' Negatives: the problem can't be ignored; only the flagged rows are shown.
            Assert.False(F.Button2.Enabled)
            Assert.Equal(3, Shown(F.ReportViewer1))
            F.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub WorkloadPerTeacherAndDivision()
        Seed()
        ' All three subjects are flagged 1 in priority order beforehand, so only Математика's flag
        ' is changed in the form.
        TestSchool.Exec("INSERT INTO default_cur (cs, cp, pri, h_s_flag) VALUES (1, 1, 1, 1), (1, 8, 2, 1), (1, 18, 3, 1);")
        Using D As New DialogAnswerer
            Dim F As New AccountantDepartmentForm With {.MyRegime = 2}
            F.Show()
            ' Математика (first by name) goes as flag 4: "V" hours.
            F.DataGridView1.Rows(0).Cells("HSFlagDataGridViewTextBoxColumn").Value = 4
            F.Button1.PerformClick()
            Assert.Equal(4, CInt(TestSchool.Scalar("SELECT h_s_flag FROM default_cur WHERE cs = 1 AND cp = 8")))
            ' H turns empty cells into empty strings, so missing hours appear as double spaces in
            ' the joined lines.
            Dim H = Function(V As Object) If(IsDBNull(V), "", CStr(V))
            ' Sorted by SRT: the vacancy and each teacher, then the division total and the grand
            ' total; C5 adds 2 + 5 = 7, V5 holds Математика's 4.5, and T is 7 + 4.5 = 11.5.
            Assert.Equal({"_Вакансия ОШ 2  2", "Иванова Мария Петровна ОШ 5  5", "Петров Иван Сергеевич ОШ  4,5 4,5", "Итого по ОШ  7 4,5 11,5", "ВСЕГО Все СП 7 4,5 11,5"},
                         F.PrintingDataSet.PersonTimeSheet.Select("", "SRT").Select(Function(R) String.Join(" ", R("FIO"), R("SP"), H(R("C5")), H(R("V5")), H(R("T")))).ToArray)
            Assert.Equal(5, Shown(F.ReportViewer2))
            Assert.Empty(D.Messages)
            F.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CurriculumPrintWritesPartsAndSubjectAreas()
        Seed()
        ' Results are copied out of the dialog callbacks into these locals and checked once the
        ' form is gone.
        Dim Saved As New List(Of String), Plan As String() = {}, Tariff As String() = {}, Reopened As String() = {}, Shown1 = 0, Shown2 = 0
        ' Q flattens each subject's cp, partofcur and pr1 into one string in cp order.
        Dim Q = "SELECT string_agg(cp || ':' || partofcur || ':' || pr1, ' ' ORDER BY cp) FROM default_cur WHERE cs = 1"
        Dim SetCell = Sub(P As PrintCurricula, Subject As String, Column As String, Value As Integer)
                          P.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells("SubjectNameDataGridViewTextBoxColumn").Value = Subject).Cells(Column).Value = Value
                      End Sub
        Dim C = OpenCurriculaForm()
        ' The work on the modal print form is queued, so that its own message boxes get answered.
        Dim Later = Function(Work As Action(Of PrintCurricula)) Sub(Form) Form.BeginInvoke(Sub() Work(Form))
        Using D As New DialogAnswerer(Later(
            Sub(P)
                ' Физика: "Внеур. деят-ть", area 5; then Русский язык: area 1.
                SetCell(P, "Физика", "PartOfCurDataGridViewTextBoxColumn", 3)
                SetCell(P, "Физика", "PRDataGridViewTextBoxColumn", 5)
                P.Button1.PerformClick()
                ' Each Button1 press saves, and the snapshot taken after it shows what reached
                ' default_cur.
                Saved.Add(CStr(TestSchool.Scalar(Q)))
                SetCell(P, "Русский язык", "PRDataGridViewTextBoxColumn", 1)
                P.Button1.PerformClick()
                Saved.Add(CStr(TestSchool.Scalar(Q)))
                ' Rows with CodePosition above 0 are the subject lines compared below.
                Plan = P.PrintingDataSet.Curricula.Where(Function(R) R.CodePosition > 0).Select(Function(R) String.Join(" ", R.Subject, R.GN, R.HPW, R.PartOfIt, R.PR)).ToArray
                Tariff = P.PrintingDataSet.CurriculaFinance.Select("GN <> 'Всего' AND PR < 100500", "Subject").Select(Function(R) String.Join(" ", R("Subject"), R("GN"), R("H"), R("PartOfIt"))).ToArray
                Shown1 = Shown(P.ReportViewer1) : Shown2 = Shown(P.ReportViewer2)
                P.Close()
            End Sub))
            C.Button3.PerformClick()
            ' Opened again from the same plan: the saved choices are shown, and closing sends nothing new.
            D.OnForm = Later(Sub(P)
                                 Reopened = P.PrintingDataSet.SubjectsProperties.Select(Function(R) R.CP & ":" & R.PartOfCur & ":" & R.PR).OrderBy(Function(X) X).ToArray
                                 P.Close()
                             End Sub)
            C.Button3.PerformClick()
            ' Both saves are visible: Русский with area 1, Физика with part 3 and area 5, and
            ' Математика unchanged at 300.
            Assert.Equal({"1:1:1", "18:3:5", "8:1:300"}, Reopened)
            Assert.Empty(D.Messages)
        End Using
        C.Dispose()
        ' The first snapshot has Физика's 3 and 5; the second also has Русский's area 1, with the
        ' other rows unchanged.
        Assert.Equal({"1:1:300 8:1:300 18:3:5", "1:1:1 8:1:300 18:3:5"}, Saved)
        Assert.Equal({"Математика 6Б 4,5 1 300", "Русский язык 5А 5 1 1", "Физика 6Б 2/0 3 5"}, Plan.OrderBy(Function(X) X).ToArray)
        Assert.Equal({"Математика 6Б 4,5 1", "Русский язык 5А 5 1", "Физика 6Б 2 3"}, Tariff)
        ' Both viewers show more rows than the three subjects.
        Assert.True(Shown1 > 3 And Shown2 > 3)
    End Sub

    <Fact>
    Public Sub ClassTeachersOnTheWorkingDate()
        Seed()
        ' 6Б gets Петров from 01.10.2024: not yet on 01.09.2024.
        TestSchool.Exec("INSERT INTO klruk VALUES (2, 2, '2024-10-01');")
        Dim F As New PrintKlRukForm
        F.InitMe()
        F.Show()
        Assert.Equal({"Иванова Мария Петровна 5А 5"}, F.PrintingDataSet.KlRukData.Select(Function(R) R.FIO & " " & R.GN & " " & R.P).ToArray)
        Assert.Equal(1, Shown(F.ReportViewer1))
        F.Dispose()
    End Sub
End Class
