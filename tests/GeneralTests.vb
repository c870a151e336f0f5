' Runs the forms behind the first menu section against a test school that the constructor resets
' before each fact, since xUnit creates a new instance for every test. Each test seeds rows with
' TestSchool.Exec, opens a form (mostly InitMe, then Show) and enters data through TypeIn, Click
' and TypeAndEnter. Message boxes are answered Yes by a DialogAnswerer, whose Messages the tests
' inspect. Results are then read back through a fresh CurDataSet filled by SetMe, or through
' TestSchool.Scalar.
Imports System.Reflection
Imports AssistantPro

''' <summary>
''' The menu's first section on the test school: divisions, staff, classes, the default curriculum
''' and the subject search, each driven through its form as a user does and read back from the
''' database.
''' </summary>
Public Class GeneralTests
    Public Sub New()
        TestSchool.Reset()
    End Sub


    Private Shared Function RowOf(G As DataGridView, Column As String, Value As Object) As Integer
        ' Equals compares the boxed cell value with Value, so their types must match (an Integer 2
        ' does not equal a Long 2); First throws when no row matches.
        Return G.Rows.Cast(Of DataGridViewRow).First(Function(R) Equals(R.Cells(Column).Value, Value)).Index
    End Function

    <Fact>
    Public Sub DivisionsAreAddedEditedAndSaved()
        TestSchool.Exec("INSERT INTO shoolparts (cs, fullname, shortname, r, g, b) VALUES (1, 'Начальная школа', 'НШ', 10, 20, 30);")
        Using D As New DialogAnswerer
            Dim F As New SchoolPartsForm
            F.InitMe() : F.Show()
            Dim G = F.DataGridView1
            TypeIn(G, 0, "ShortNameDataGridViewTextBoxColumn", "Нач.шк.")
            ' Entering the blank new row and leaving it must not add a data row: the count of 2 is
            ' the saved division plus the grid's new-row placeholder.
            Click(G, G.NewRowIndex, "FullNameDataGridViewTextBoxColumn")
            Click(G, 0, "FullNameDataGridViewTextBoxColumn")
            Assert.Equal(2, G.Rows.Count)
            TypeIn(G, G.NewRowIndex, "FullNameDataGridViewTextBoxColumn", "Основная школа")
            TypeIn(G, RowOf(G, "FullNameDataGridViewTextBoxColumn", "Основная школа"), "ShortNameDataGridViewTextBoxColumn", "Основная ш.")
            ' The short name "Основная ш." has 11 characters, more than 8, so the save is refused
            ' and the table still holds one division.
            F.Button2.PerformClick()
            Assert.Contains("больше 8 символов", D.Messages.Last)
            Assert.Equal(1L, TestSchool.Scalar("SELECT count(*) FROM shoolparts"))

            ' With a valid short name the save goes through and the form closes.
            TypeIn(G, RowOf(G, "FullNameDataGridViewTextBoxColumn", "Основная школа"), "ShortNameDataGridViewTextBoxColumn", "ОШ")
            F.Button2.PerformClick()
            Assert.False(F.Visible)
        End Using
        Dim CDS As New CurDataSet
        CDS.SchoolParts.SetMe()
        ' The renamed division keeps its R of 10; the added one is saved with R 0.
        Assert.Equal({"Нач.шк./10", "ОШ/0"}, CDS.SchoolParts.Where(Function(X) X.CSP > 0).OrderBy(Function(X) X.CSP).Select(Function(X) X.ShortName & "/" & X.R))
    End Sub

    ''' <summary>
    ''' Types Text into a cell as a user does: a click in the cell, the text, Enter.
    ''' </summary>
    Private Shared Sub TypeAndEnter(G As DataGridView, Row As Integer, Column As String, Text As String)
        Click(G, Row, Column)
        G.BeginEdit(True)
        G.EditingControl.Text = Text
        ' ProcessDialogKey is not public, so reflection calls it; Enter commits the edit and lets
        ' the sorted grid move the row, as a real key press would.
        GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(G, {Keys.Enter})
    End Sub

    ''' <summary>
    ''' In a grid sorted on the edited column, a renamed row moves once and no other row changes; an
    ''' emptied required name gets the form's own message and is not saved.
    ''' </summary>
    <Fact>
    Public Sub RenamedDivisionMovesOnceAndAnEmptiedNameIsRefused()
        TestSchool.Exec("INSERT INTO shoolparts (cs, fullname, shortname) VALUES (1, 'Начальная школа', 'НШ'), (1, 'Основная школа', 'ОШ');")
        Using D As New DialogAnswerer
            Dim F As New SchoolPartsForm
            F.InitMe() : F.Show()
            Dim G = F.DataGridView1
            Dim Names = Function() G.Rows.Cast(Of DataGridViewRow).Where(Function(R) Not R.IsNewRow).Select(Function(R) R.Cells("FullNameDataGridViewTextBoxColumn").Value & "/" & R.Cells("ShortNameDataGridViewTextBoxColumn").Value).ToArray
            ' The grid is sorted on the full name, so "Школа начальная" moves below "Основная
            ' школа", and row 0 now holds the other division.
            TypeAndEnter(G, 0, "FullNameDataGridViewTextBoxColumn", "Школа начальная")
            Assert.Equal({"Основная школа/ОШ", "Школа начальная/НШ"}, Names())
            ' Emptying the name in what is now row 0 is refused with a single message.
            TypeAndEnter(G, 0, "FullNameDataGridViewTextBoxColumn", "")
            Assert.Contains("'Полное наименование структурного подразделения'" & vbLf & "не может оставаться пустым", Assert.Single(D.Messages))
            F.Button2.PerformClick()
            Assert.False(F.Visible)
        End Using
        ' The database holds the rename with both short names unchanged; the refused empty name
        ' was not written.
        Assert.Equal("НШ:Школа начальная ОШ:Основная школа", TestSchool.Scalar("SELECT string_agg(shortname || ':' || fullname, ' ' ORDER BY csp) FROM shoolparts"))
    End Sub

    <Fact>
    Public Sub StaffAreAddedByNameDismissedAndSaved()
        TestSchool.Exec("INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванов Иван Иванович', '2020-09-01', '2999-08-31'), (1, 'Петров Пётр', '2020-09-01', '2024-06-30');")
        Using D As New DialogAnswerer
            Dim F As New Tarif1Form
            F.InitMe() : F.Show()
            ' The employee dismissed on 2024-06-30 is left out of the first view; with ComboBox1
            ' set to 0 both employees are listed.
            Assert.Equal(1, F.Tarif1BindingSource.Count)
            F.ComboBox1.SelectedValue = 0
            Assert.Equal(2, F.Tarif1BindingSource.Count)

            ' Input with extra spaces, lower case, a blank line, an existing name and a repeated
            ' new name.
            F.RichTextBox1.Text = "сидорова   анна п" & vbLf & vbLf & "Иванов Иван Иванович" & vbLf & "сидорова анна п"
            F.Button1.PerformClick()
            Assert.Contains("Иванов Иван Иванович", D.Messages.Last)
            ' Only one employee is added: the blank line and the repeat are dropped, the existing
            ' name is reported, and the new name gets capitals, single spaces and a dot after the
            ' initial.
            Assert.Equal(3, F.CurDataSet.Tarif1.Count)
            Dim NewOne = F.CurDataSet.Tarif1.Single(Function(X) X.FIO = "Сидорова Анна П.")
            ' A negative CT1 marks a row that is not saved yet.
            Assert.True(NewOne.CT1 < 0)

            ' Clicking the employee asks for confirmation, which DialogAnswerer answers Yes.
            Click(F.DataGridView1, RowOf(F.DataGridView1, "FIODataGridViewTextBoxColumn", "Иванов Иван Иванович"))
            Assert.Contains("Удалить сотрудника Иванов", D.Messages.Last)
            F.Button2.PerformClick()
            Assert.False(F.Visible)
        End Using
        Dim CDS As New CurDataSet
        CDS.Tarif1.SetMe()
        ' Dismissal keeps the row and sets DayOff to 2024-08-31.
        Assert.Equal(#8/31/2024#, CDS.Tarif1.Single(Function(X) X.FIO = "Иванов Иван Иванович").DayOff)
        Dim Saved = CDS.Tarif1.Single(Function(X) X.FIO = "Сидорова Анна П.")
        ' Once saved, the new employee gets a database key above the two seeded ones, with DayOn
        ' 2024-09-01 and DayOff 2999-08-31.
        Assert.True(Saved.CT1 > 2)
        Assert.Equal({#9/1/2024#, #8/31/2999#}, {Saved.DayOn, Saved.DayOff})
    End Sub

    <Fact>
    Public Sub ClassesAreAddedChangedDeletedAndSavedWithTheirKeys()
        TestSchool.Exec("INSERT INTO shoolparts (cs, fullname, shortname) VALUES (1, 'Основная школа', 'ОШ');",
                        "INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванов Иван Иванович', '2020-09-01', '2999-08-31');",
                        "INSERT INTO schoolgroups (cs, cy, gn, nick, tog, csp) VALUES (1, 1, '5а', '', 1, 1), (1, 1, '7в', '', 1, 1);",
                        "INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (1, '2024-09-01', 20, 0, 0);")
        Dim NewCG As Integer
        Using D As New DialogAnswerer
            Dim F As New SchoolGroupsForm
            F.InitMe() : F.Show()
            Dim G = F.DataGridView3
            ' Pupil count and class teacher are set on the first class, 5а.
            TypeIn(G, 0, "NC", "22")
            TypeIn(G, 0, "CT1", "Иванов Иван Иванович")
            ' Clicking 7в asks whether to delete it; the Yes answer deletes it.
            Click(G, RowOf(G, "GNDataGridViewTextBoxColumn", "7в"))
            Assert.Equal("Удалить класс?", D.Messages.Last)

            TypeIn(G, G.NewRowIndex, "GNDataGridViewTextBoxColumn", "6 Б")
            ' Each pair is a column name and the text typed into that column of the new class's
            ' row.
            For Each C In {("NickDataGridViewTextBoxColumn", "мат"), ("TOGDataGridViewTextBoxColumn", "Надомник"), ("CSPDataGridViewTextBoxColumn1", "ОШ"),
                           ("NC", "3"), ("NC1", "1"), ("CT1", "Иванов Иван Иванович")}
                TypeIn(G, RowOf(G, "GNDataGridViewTextBoxColumn", "6 Б"), C.Item1, C.Item2)
            Next
            F.Button1.PerformClick()
            Assert.False(F.Visible)
            ' The delete question is the only message.
            Assert.Empty(D.Messages.Skip(1))
            ' The typed "6 Б" is saved as "6б", without the space and in lower case.
            NewCG = CInt(TestSchool.Scalar("SELECT cg FROM schoolgroups WHERE gn = '6б'"))
            Assert.NotNull(F.CurDataSet.SchoolGroups.FindByCG(NewCG))
        End Using

        Dim CDS As New CurDataSet
        CDS.Tarif1.SetMe() : CDS.ListOfTeachers.SetMe(CDS.Tarif1)
        CDS.schoolGroupnos.SetMe() : CDS.KlRuk.SetMe()
        CDS.SchoolGroups.SetMe()
        CDS.SchoolGroups.SetNC(CDS.schoolGroupnos)
        CDS.SchoolGroups.SetKlRuk(CDS.KlRuk, CDS.ListOfTeachers)
        Assert.Null(CDS.SchoolGroups.FindByCG(2))
        ' The deleted class is gone from the loaded list, but its row stays in the table with cy
        ' 0.
        Assert.Equal(0, TestSchool.Scalar("SELECT cy FROM schoolgroups WHERE cg = 2"))
        Dim R5 = CDS.SchoolGroups.FindByCG(1)
        Assert.Equal({22, 1}, {R5.NC, R5.CT1})
        Dim R6 = CDS.SchoolGroups.FindByCG(NewCG)
        Assert.Equal({"6б", "мат"}, {R6.GN, R6.Nick})
        ' Надомник is stored as TOG 2 and ОШ as CSP 1; NC2 was not entered and is 0.
        Assert.Equal({2, 1, 3, 1, 0, 1}, {R6.TOG, R6.CSP, R6.NC, R6.NC1, R6.NC2, R6.CT1})
    End Sub

    <Fact>
    Public Sub ClassChecksStopTheSave()
        TestSchool.Exec("INSERT INTO schoolgroups (cs, cy, gn, nick, tog, csp) VALUES (1, 1, '5а', '', 1, 0), (1, 1, '6а', '', 1, 0);")
        Using D As New DialogAnswerer
            Dim F As New SchoolGroupsForm
            F.InitMe() : F.Show()
            Dim G = F.DataGridView3
            ' Column, a value the check refuses, the value back, the message.
            Dim Tries = {({"GNDataGridViewTextBoxColumn", "5 А", "6а"}, "встречаются более одного раза"),
                         ({"NC1", "30", "0"}, "Некорректная численность"),
                         ({"GNDataGridViewTextBoxColumn", "6абвгдежз", "6а"}, "больше 8 символов")}
            ' Each try puts the refused value into class 2, checks that the save stops with its
            ' message and that the form stays open, then restores the value so the next try meets
            ' only its own check; "5 А" matches 5а once normalised.
            For Each T In Tries
                TypeIn(G, RowOf(G, "CGDataGridViewTextBoxColumn", 2), T.Item1(0), T.Item1(1))
                F.Button1.PerformClick()
                Assert.Contains(T.Item2, D.Messages.Last)
                Assert.True(F.Visible)
                TypeIn(G, RowOf(G, "CGDataGridViewTextBoxColumn", 2), T.Item1(0), T.Item1(2))
            Next
            F.Close()
        End Using
        ' No refused value reached the database.
        Assert.Equal(0L, TestSchool.Scalar("SELECT count(*) FROM schoolgroups WHERE gn <> '5а' AND gn <> '6а'"))

        ' With DayOn set to 2024-10-01, the form opens with the class grid disabled.
        Global.AssistantPro.My.MySettings.Default.DayOn = #10/1/2024#
        Dim F2 As New SchoolGroupsForm
        F2.InitMe() : F2.Show()
        Assert.False(F2.DataGridView3.Enabled)
        F2.Close()
    End Sub

    <Fact>
    Public Sub ClassListFiltersByDivisionParallelAndTypeAndKeepsTheChoice()
        TestSchool.Exec("INSERT INTO shoolparts (cs, fullname, shortname) VALUES (1, 'Начальная школа', 'НШ'), (1, 'Основная школа', 'ОШ');",
                        "INSERT INTO schoolgroups (cs, cy, gn, nick, tog, csp) VALUES (1, 1, '1а', '', 1, 1), (1, 1, '5а', '', 1, 2), (1, 1, '6а', '', 1, 2), (1, 1, '6а', '', 2, 2);")
        Dim Settings = Global.AssistantPro.My.MySettings.Default
        Dim F As New SchoolGroupsForm
        F.InitMe() : F.Show()
        Dim FC = F.FilterControl1
        ' ОШ leaves its three classes.
        Click(FC.DataGridView1, RowOf(FC.DataGridView1, "ShortNameDataGridViewTextBoxColumn", "ОШ"), "ShortNameDataGridViewTextBoxColumn")
        Assert.Equal(3, F.SchoolGroupsBindingSource.Count)
        ' The division and parallel 6 are stored in the settings, and only the two 6а classes
        ' remain.
        Click(FC.DataGridView2, RowOf(FC.DataGridView2, "CPDataGridViewTextBoxColumn", 6), "ParTextDataGridViewTextBoxColumn")
        Assert.Equal({2, 6}, {Settings.FilterSP, Settings.FilterCP})
        Assert.Equal(2, F.SchoolGroupsBindingSource.Count)
        ' Type 2 leaves only the home-schooled 6а.
        F.ComboBox1.SelectedValue = 2
        Assert.Equal(1, F.SchoolGroupsBindingSource.Count)
        F.Close()

        Dim F2 As New SchoolGroupsForm
        F2.InitMe() : F2.Show()
        ' A new form restores the type choice and the filters from the settings.
        Assert.Equal(2, CInt(F2.ComboBox1.SelectedValue))
        Assert.Equal(1, F2.SchoolGroupsBindingSource.Count)
        F2.Close()
    End Sub

    <Fact>
    Public Sub DefaultCurriculumIsEditedOrderedAndSaved()
        ' Subject 1 with 5 hours in kl1 and priority 1, subject 8 with priority 2, subject 18 with
        ' priority 3.
        TestSchool.Exec("INSERT INTO default_cur (cs, cp, pri, kl1) VALUES (1, 1, 1, 5), (1, 8, 2, 4), (1, 18, 3, 0);")
        Using D As New DialogAnswerer(Sub(S)
                                          Dim SS = CType(S, SearchSubject)
                                          SS.TextBox1.Text = "Робототехника"
                                          SS.Button2.PerformClick()
                                      End Sub)
            Dim F As New SetDefaultCur
            F.Show()
            Dim G = F.DataGridView1
            TypeIn(G, 0, "KL2DataGridViewTextBoxColumn", "3")
            TypeIn(G, 0, "PR1", "Русский язык и литературное чтение")
            ' The D button on row 0 moves subject 1 down one place, so subject 8 takes priority 1.
            Click(G, 0, "D")
            ' Clicking subject 18 asks whether to delete it; Yes removes it.
            Click(G, RowOf(G, "CPDataGridViewTextBoxColumn", 18))
            Assert.Equal("Удалить предмет?", D.Messages.Last)
            ' Button1 opens the subject search, where the handler types a new name and confirms;
            ' the new subject gets CP 1001, and the grid shows its name.
            F.Button1.PerformClick()
            Assert.Equal("Робототехника", G.Rows(RowOf(G, "CPDataGridViewTextBoxColumn", 1001)).Cells("CPDataGridViewTextBoxColumn").FormattedValue)
            F.Button2.PerformClick()
            Assert.False(F.Visible)
        End Using
        Dim CDS As New CurDataSet
        CDS.DefaultCur.SetMe()
        ' Saved order: 8 first, then 1 with KL2 3 and its PR1 text, then the new subject; 18 is
        ' gone.
        Assert.Equal({"8:1", "1:2:3:1", "1001:3"}, CDS.DefaultCur.OrderBy(Function(X) X.Pri).Select(Function(X) X.CP & ":" & X.Pri & If(X.CP = 1, ":" & X.KL2 & ":" & X.PR1, "")))
        Assert.Equal("Робототехника", TestSchool.Scalar("SELECT subject FROM extra_subjects WHERE esid = 1001 AND cs = 1"))
    End Sub

    <Fact>
    Public Sub SubjectIsFoundByPartOfItsName()
        Dim S As New SearchSubject
        S.InitMe() : S.Show()
        ' An upper-case part of a name finds Химия and nothing else.
        S.TextBox1.Text = "ХИМ"
        Assert.Equal(1, S.SubjectsBindingSource.Count)
        S.Button1.PerformClick()
        ' Button1 takes the found subject, CP 19.
        Assert.Equal(19, S.SelectedCP)
        Assert.False(S.IsNewSubject)
        Assert.Equal("Химия", S.AllLists.Subjects.FindByCP(S.SelectedCP).SubjectName)
    End Sub
End Class
