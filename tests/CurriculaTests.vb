' Drives the curriculum form as a user would against a freshly seeded school, then checks the
' grid, the form's dataset and the database. Each test seeds through SeedSchool plus its own Exec
' rows, opens the form with OpenCurriculaForm and disposes it in Finally, so a failed assertion
' does not leave the form open. The helpers find a cell by the CP value of its row and by the
' column named CG_ plus the class key, so lookups keep working after sorting and filtering. Steps
' that open message boxes or dialogs run inside a DialogAnswerer, whose OnForm decides what those
' dialogs return.
Imports System.Drawing
Imports System.Reflection
Imports AssistantPro

''' <summary>
''' The curriculum form ("Учебный план + расстановка"): the grid built from the families, the
''' filters and the sort, hours typed into the grid, the default plan, the highlights and the save.
''' </summary>
Public Class CurriculaTests
    ' Classes 5А (cg 1), 5Б (cg 2) and 10А (cg 3); a teacher (ct1 1); 5А has Математика (cp 8),
    ' 5 hours, taught by her (cf 1, ct2 1).
    Private Shared Sub SeedSchool()
        TestSchool.Reset()
        ' The hours row and the teacher row both run from 2024-09-01 to 2025-08-31; the tooltip
        ' check in the first test expects that start date.
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5А', 1, 0), (1, 1, '5Б', 1, 0), (1, 1, '10А', 1, 0);",
             "INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванова Мария Петровна', '2024-09-01', '2999-08-31');",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 1);",
             "INSERT INTO familytimesheet (cf, cp) VALUES (1, 8);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 5, '2024-09-01', '2025-08-31');",
             "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES (1, 1, '2024-09-01', '2025-08-31');")
    End Sub

    Private Shared Function GridRow(F As CurriculaForm, CP As Integer) As DataGridViewRow
        ' Returns Nothing when no row carries that CP, which the subject test uses to prove that a
        ' row survived the filter; CInt expects each row's CP cell to hold a number.
        Return F.CurriculaDataGridView.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(R) CInt(R.Cells("CP").Value) = CP)
    End Function

    Private Shared Function CellText(F As CurriculaForm, CP As Integer, CG As Integer) As String
        ' Class columns are named CG_ followed by the class key; concatenating with an empty
        ' string turns a Nothing value into an empty string, so an empty cell compares equal to
        ' "".
        Return GridRow(F, CP).Cells("CG_" & CG).Value & ""
    End Function

    ''' <summary>
    ''' Types into a class cell as the user does: edit, text, leave.
    ''' </summary>
    Private Shared Sub TypeInto(F As CurriculaForm, CP As Integer, CG As Integer, Text As String)
        Dim G As DataGridView = F.CurriculaDataGridView
        ' The cell must be current before BeginEdit, which edits only the current cell.
        G.CurrentCell = GridRow(F, CP).Cells("CG_" & CG)
        G.BeginEdit(True)
        G.EditingControl.Text = Text
        ' EndEdit raises the grid's validation and commit events, the same path a user's edit
        ' takes when leaving the cell, so the form's checks and corrections run here.
        G.EndEdit()
        ' Lets queued window messages run, so work the form posts after the edit is finished
        ' before the test reads the grid.
        Application.DoEvents()
    End Sub

    Private Shared Sub CallPrivate(Target As Object, Name As String, ParamArray Args() As Object)
        ' The form's event handlers are private, so reflection finds one by name and calls it with
        ' the sender and arguments a real event would pass; a misspelt name makes GetMethod return
        ' Nothing and the call fails.
        Target.GetType.GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, Args)
    End Sub

    Private Shared Function ColumnNames(F As CurriculaForm) As String()
        ' Only class columns count; fixed columns such as CP and Subject are left out, and names
        ' come back in the grid's column order.
        Return F.CurriculaDataGridView.Columns.Cast(Of DataGridViewColumn).Where(Function(C) C.Name.StartsWith("CG_")).Select(Function(C) C.Name).ToArray
    End Function

    <Fact>
    Public Sub GridIsBuiltFromSavedFamilies()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Try
            ' Each of the three seeded classes gets a column, including 5Б and 10А, which have no
            ' hours.
            Assert.Equal({"CG_1", "CG_2", "CG_3"}, ColumnNames(F))
            Assert.Equal("5А", F.CurriculaDataGridView.Columns("CG_1").HeaderText)
            Assert.Equal("Математика", GridRow(F, 8).Cells("Subject").Value)
            Assert.Equal("5", CellText(F, 8, 1))
            ' 5Б has no family for Математика, so its cell is empty rather than 0.
            Assert.Equal("", CellText(F, 8, 2))
            ' The teacher shows in the cell's tooltip.
            Dim Col As Integer = F.CurriculaDataGridView.Columns("CG_1").Index
            ' The column and row indexes in the event args tell the handler which cell the mouse
            ' entered.
            CallPrivate(F, "CurriculaDataGridView_CellMouseEnter", F.CurriculaDataGridView, New DataGridViewCellEventArgs(Col, GridRow(F, 8).Index))
            ' StartsWith is used because the tooltip may continue after the start date, which
            ' comes from the family_ct1 dayon shown as day.month.year.
            Assert.StartsWith("Иванова Мария Петровна с 01.09.2024", GridRow(F, 8).Cells("CG_1").ToolTipText)
        Finally
            F.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FiltersChooseTheClassesAndTheSortOrdersTheSubjects()
        SeedSchool()
        ' Adds a home-schooled 5А (tog 2, the fourth class, hence CG_4), puts 5Б into family 1 as
        ' well, gives 5А a second family with 4 hours of subject 1, and adds default_cur
        ' priorities that put subject 1 before subject 8.
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5А', 2, 0);",
             "INSERT INTO families (cf, cg) VALUES (1, 2);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (2, 1);",
             "INSERT INTO familytimesheet (cf, cp) VALUES (2, 1);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (2, 4, '2024-09-01', '2025-08-31');",
             "INSERT INTO default_cur (cs, cp, pri) VALUES (1, 8, 2), (1, 1, 1);")
        Dim F = OpenCurriculaForm()
        Try
            ' A family of two classes shows in both.
            Assert.Equal("5", CellText(F, 8, 2))
            ' Parallel "10 классы", chosen in the filter panel.
            Dim P As DataGridView = F.FilterControl1.DataGridView2
            ' The filter panel lists parallels by number in its CP column; the row holding 10 is
            ' the one clicked.
            Dim Row As Integer = P.Rows.Cast(Of DataGridViewRow).First(Function(R) CInt(R.Cells("CPDataGridViewTextBoxColumn").Value) = 10).Index
            ' Column 1 with a single left click is what the handler would receive from a real
            ' click on that row.
            CallPrivate(F.FilterControl1, "DataGridView2_CellMouseClick", P, New DataGridViewCellMouseEventArgs(1, Row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
            Assert.Equal({"CG_3"}, ColumnNames(F))
            ' 10А has no families, so the filtered grid shows its column but no subject rows.
            Assert.Equal(0, F.CurriculaDataGridView.Rows.Count)
            ' All parallels, home-schooled only.
            Global.AssistantPro.My.MySettings.Default.FilterCP = -4
            F.ComboBox1.SelectedValue = 2
            ' The type chosen in ComboBox1 is stored in FilterTOG; with type 2 only the
            ' home-schooled class remains, and its header has an H after the name.
            Assert.Equal(2, Global.AssistantPro.My.MySettings.Default.FilterTOG)
            Assert.Equal({"CG_4"}, ColumnNames(F))
            Assert.Equal("5АH", F.CurriculaDataGridView.Columns("CG_4").HeaderText)
            ' Back to all types, so both subject rows of 5А are present for the sort checks.
            F.ComboBox1.SelectedValue = 0
            ' As in the default plan: Русский язык first; by name: Математика first.
            F.ComboBox2.SelectedValue = 2
            ' Sort 2 follows the default_cur priority: subject 1 has pri 1 and subject 8 has pri
            ' 2.
            Assert.Equal(1, CInt(F.CurriculaDataGridView.Rows(0).Cells("CP").Value))
            Assert.Equal(2, Global.AssistantPro.My.MySettings.Default.TypeOfSubjectsSort)
            F.ComboBox2.SelectedValue = 1
            Assert.Equal(8, CInt(F.CurriculaDataGridView.Rows(0).Cells("CP").Value))
        Finally
            F.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TypedHoursAreSavedAndComeBack()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Try
            TypeInto(F, 8, 2, "3,5")
            TypeInto(F, 8, 1, "6")
            ' The typed "3,5" becomes 3.5; the cell may show either decimal separator depending on
            ' the culture, so the comma is turned into a dot before comparing.
            Assert.Equal("3.5", Replace(CellText(F, 8, 2), ",", "."))
            Assert.Equal("6", CellText(F, 8, 1))
            ' "Отменить" closes and nothing is written.
            F.Button8.PerformClick()
            ' Still only the seeded family key and the unchanged 5 hours, because the typed values
            ' lived only in the form's dataset.
            Assert.Equal(1L, Scalar("SELECT count(*) FROM familieskey"))
            Assert.Equal(5.0F, CSng(Scalar("SELECT h FROM family_h WHERE ct2 = 1")))
        Finally
            F.Dispose()
        End Try
        F = OpenCurriculaForm()
        Try
            TypeInto(F, 8, 2, "3,5")
            TypeInto(F, 8, 1, "6")
            ' Button2 saves and closes; the check accepts a form that is either disposed or only
            ' hidden.
            F.Button2.PerformClick()
            Assert.True(F.IsDisposed OrElse Not F.Visible)
        Finally
            F.Dispose()
        End Try
        F = OpenCurriculaForm()
        Try
            Assert.Equal("3.5", Replace(CellText(F, 8, 2), ",", "."))
            Assert.Equal("6", CellText(F, 8, 1))
            ' One hours row for the seeded family and one for the new 5Б family: changing 5А from
            ' 5 to 6 did not add a second hours row.
            Assert.Equal(2L, Scalar("SELECT count(*) FROM family_h"))
        Finally
            F.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub HoursOutOfRangeAreCorrectedAndZeroMakesNoFamily()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        ' Created after the form opens, so only dialogs raised by these two edits are recorded.
        Using D As New DialogAnswerer
            Try
                TypeInto(F, 8, 1, "40")
                ' 40 is above the allowed range and is brought down to 36.
                Assert.Equal("36", CellText(F, 8, 1))
                TypeInto(F, 8, 2, "0")
                Assert.Equal("", CellText(F, 8, 2))
                ' Zero hours leave 5Б without a family, so the dataset keeps only the seeded key.
                Assert.Equal(1, F.CurDataSet.FamiliesKey.Count)
                ' Exactly one message box came up across the two edits.
                Assert.Single(D.Messages)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheUserChoosesTheSubgroupWhoseHoursChange()
        SeedSchool()
        ' 5Б: Математика in two halves, 2 and 3 hours.
        Exec("INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (2, 2);",
             "INSERT INTO familytimesheet (cf, cp, w, x) VALUES (2, 8, 50, 0), (2, 8, 50, 50);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (2, 2, '2024-09-01', '2025-08-31'), (3, 3, '2024-09-01', '2025-08-31');")
        Dim F = OpenCurriculaForm()
        Dim Shown As String() = {}
        ' The handler records the column 1 text of each row the subgroup dialog lists, then
        ' answers with the column 0 key of row 1, the second subgroup with 3 hours.
        Using D As New DialogAnswerer(Sub(W)
                                          Dim G As DataGridView = CType(W, WhichGroupToPut).DataGridView1
                                          Shown = G.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(1).Value)).ToArray
                                          CType(W, WhichGroupToPut).MyCFH = CInt(G.Rows(1).Cells(0).Value)
                                          W.Close()
                                      End Sub)
            Try
                ' Two subgroups of one subject show as their hours joined by a slash, 2 then 3.
                Assert.Equal("2/3", CellText(F, 8, 2))
                TypeInto(F, 8, 2, "4")
                ' Only the chosen second subgroup changed: 3 became 4, and the first kept 2.
                Assert.Equal("2/4", CellText(F, 8, 2))
                Assert.Equal(3, Shown.Length)
                ' Two subgroup rows, plus a third row for cancelling.
                Assert.Equal("ОТМЕНИТЬ ВВОД", Shown(2))
                ' The cancel row changes nothing.
                D.OnForm = Sub(W)
                               CType(W, WhichGroupToPut).MyCFH = 0
                               W.Close()
                           End Sub
                TypeInto(F, 8, 2, "1")
                Assert.Equal("2/4", CellText(F, 8, 2))
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DefaultPlanFillsEmptyClasses()
        SeedSchool()
        ' Plan rows hold hours for grade 5 in kl5 and for grade 10 in kl10: subject 1 has 5/0,
        ' subject 8 has 5/0 and subject 26 has 2/3.
        Exec("INSERT INTO default_cur (cs, cp, pri, kl5, kl10) VALUES (1, 1, 1, 5, 0), (1, 8, 2, 5, 0), (1, 26, 3, 2, 3);")
        Dim F = OpenCurriculaForm()
        Try
            F.SetDefaultCurricula.PerformClick()
            ' 5А had hours, so it stays as it was; 5Б and 10А get the plan of their grade.
            Assert.Equal("", CellText(F, 1, 1))
            Assert.Equal("5", CellText(F, 1, 2))
            Assert.Equal("5", CellText(F, 8, 2))
            Assert.Equal("2", CellText(F, 26, 2))
            Assert.Equal("3", CellText(F, 26, 3))
            ' A plan value of 0 gives 10А no subject 1 entry.
            Assert.Equal("", CellText(F, 1, 3))
            ' After one use the plan button is disabled.
            Assert.False(F.SetDefaultCurricula.Enabled)
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        ' 1 seeded key, plus 3 new families for 5Б and 1 for 10А, gives 5; the join shows that
        ' each of them has its hours row.
        Assert.Equal(5L, Scalar("SELECT count(*) FROM familieskey"))
        Assert.Equal(5L, Scalar("SELECT count(*) FROM family_h h JOIN familytimesheet t ON t.ct2 = h.ct2 JOIN families f ON f.cf = t.cf"))
    End Sub

    <Fact>
    Public Sub SaveWritesParentsBeforeChildren()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Try
            TypeInto(F, 8, 2, "4")
            ' What the teacher and pupil dialogs add to the new load, and a family deleted in memory.
            Dim CDS As CurDataSet = F.CurDataSet
            ' Rows created in memory carry negative CF keys; typing 4 into 5Б made the only such
            ' row, and its CT2 links the children added below.
            Dim NewCT2 As Integer = CDS.FamilyTimesheet.Select("CF <0")(0)("CT2")
            ' A teacher and a pupil count of 12 for the new load, as the teacher and pupil dialogs
            ' would add them.
            CDS.family_ct1.Rows.Add(Nothing, NewCT2, 1, #9/1/2024#, #8/31/2025#)
            CDS.family_nc.Rows.Add(Nothing, NewCT2, 12, 0, 0, #9/1/2024#, #8/31/2025#)
            ' Family 1 is flagged deleted in all three tables, and its teacher's term is ended on
            ' 2024-12-31.
            CDS.FamiliesKey.FindByCF(1).IsDeleted = 1
            CDS.Families.Select("CF =1")(0)("IsDeleted") = 1
            CDS.FamilyTimesheet.FindByCT2(1).IsDeleted = 1
            CDS.family_ct1.Select("CT2 =1")(0)("DayOff") = #12/31/2024#
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        ' Exactly one chain from key to hours, teacher and pupil rows exists for 5Б with 4 hours
        ' and 12 pupils, so each child row was written with the database keys given to its new
        ' parents.
        Assert.Equal(1L, Scalar("SELECT count(*) FROM familieskey k JOIN families f ON f.cf = k.cf JOIN familytimesheet t ON t.cf = k.cf " &
                                "JOIN family_h h ON h.ct2 = t.ct2 JOIN family_ct1 c ON c.ct2 = t.ct2 JOIN family_nc n ON n.ct2 = t.ct2 " &
                                "WHERE f.cg = 2 AND h.h = 4 AND n.nc = 12 AND k.isdeleted = 0"))
        ' The deleted family stays in the tables with its three flags set to 1 instead of being
        ' removed.
        Assert.Equal("1 1 1", Scalar("SELECT k.isdeleted || ' ' || f.isdeleted || ' ' || t.isdeleted FROM familieskey k JOIN families f ON f.cf = k.cf JOIN familytimesheet t ON t.cf = k.cf WHERE k.cf = 1"))
        Assert.Equal(1L, Scalar("SELECT count(*) FROM family_ct1 WHERE ct2 = 1 AND dayoff = '2024-12-31'"))
    End Sub

    <Fact>
    Public Sub HighlightsShowHoursWithoutTeacherAndSubgroupsWithoutPupils()
        SeedSchool()
        ' 5Б: Физика in two halves, no teacher, no pupil counts.
        Exec("INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (2, 2);",
             "INSERT INTO familytimesheet (cf, cp, w, x) VALUES (2, 18, 50, 0), (2, 18, 50, 50);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (2, 2, '2024-09-01', '2025-08-31'), (3, 2, '2024-09-01', '2025-08-31');")
        Dim F = OpenCurriculaForm()
        Try
            ' 5А's Математика has a teacher; 5Б's Физика has neither a teacher nor pupil counts.
            Dim Taught = GridRow(F, 8).Cells("CG_1"), Untaught = GridRow(F, 18).Cells("CG_2")
            ' Button4 marks cells whose hours have no teacher; a second press clears the marks.
            F.Button4.PerformClick()
            Assert.Equal(Color.Salmon, Untaught.Style.BackColor)
            Assert.NotEqual(Color.Salmon, Taught.Style.BackColor)
            F.Button4.PerformClick()
            Assert.NotEqual(Color.Salmon, Untaught.Style.BackColor)
            ' Button5 marks subgroups without pupil counts; 5А's undivided load is not marked.
            F.Button5.PerformClick()
            Assert.Equal(Color.Salmon, Untaught.Style.BackColor)
            Assert.NotEqual(Color.Salmon, Taught.Style.BackColor)
        Finally
            F.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AddSubjectAddsARowOnceAndKeepsItThroughTheFilter()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Using D As New DialogAnswerer(Sub(S)
                                          ' The search dialog answers with subject 16 and closes.
                                          CType(S, SearchSubject).SelectedCP = 16
                                          S.Close()
                                      End Sub)
            Try
                F.Button1.PerformClick()
                Assert.Equal("География", GridRow(F, 16).Cells("Subject").Value)
                ' Rebuilding the grid through the filter keeps the added row even though it has no
                ' hours.
                F.SetCurrentDGV()
                Assert.NotNull(GridRow(F, 16))
                F.Button1.PerformClick()
                ' Adding the same subject again still leaves one row, and a single message is
                ' shown.
                Assert.Equal(1, F.CurriculaDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(R) CInt(R.Cells("CP").Value) = 16))
                Assert.Single(D.Messages)
            Finally
                F.Dispose()
            End Try
        End Using
    End Sub
End Class
