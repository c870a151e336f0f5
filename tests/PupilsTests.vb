Imports System.Reflection
Imports AssistantPro

''' <summary>
''' Pupil counts: the classes' counts through the year (NumberOfStudentsForm), the subgroups' counts
''' (NosSheet) and hours changed from a date (ChangeThroughTheYearForm).
''' </summary>
Public Class PupilsTests
    ''' <summary>
    ''' Class 5а (CG 1) with 25 pupils from 01.09.2024 and one whole-class load (CT2 1, subject 1,
    ''' 2 hours a week all year).
    ''' </summary>
    Private Shared Sub SeedClassWithALoad()
        Reset()
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5а', 1, 0);",
             "INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (1, '2024-09-01', 25, 0, 0);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 1);",
             "INSERT INTO familytimesheet (cf, cp) VALUES (1, 1);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 2, '2024-09-01', '2025-08-31');")
    End Sub

    Private Shared Function LoadedCurDataSet() As CurDataSet
        Dim CDS As New CurDataSet
        CDS.SchoolGroups.SetMe()
        CDS.schoolGroupnos.SetMe()
        CDS.FamiliesKey.SetMe()
        CDS.Families.SetMe()
        CDS.FamilyTimesheet.SetMe()
        CDS.Family_H.SetMe()
        CDS.family_nc.SetMe()
        Return CDS
    End Function

    ''' <summary>
    ''' Types Text into a cell as the user would: the grid's editing control, then the end of the
    ''' edit.
    ''' </summary>
    Private Shared Sub TypeInto(G As DataGridView, Cell As DataGridViewCell, Text As String)
        G.CurrentCell = Cell
        G.BeginEdit(True)
        G.EditingControl.Text = Text
        G.EndEdit()
    End Sub

    <Fact>
    Public Sub ClassCountEnteredFromADateIsStoredAndReadBack()
        SeedClassWithALoad()
        Using D As New DialogAnswerer
            Dim F As New NumberOfStudentsForm
            F.InitMe()
            F.Show()
            F.DateTimePicker1.Value = #11/1/2024#
            F.Button3.PerformClick()
            TypeInto(F.DataGridView1, F.DataGridView1.CurrentRow.Cells("CG_1"), "24/1")
            F.Button1.PerformClick()
            Assert.True(F.IsDisposed)
            Assert.Empty(D.Messages)
        End Using
        Assert.Equal("24/1/0", Scalar("SELECT nc || '/' || nc1 || '/' || nc2 FROM schoolgroupnos WHERE cg = 1 AND dayon = '2024-11-01';"))

        Dim CDS = LoadedCurDataSet()
        Dim Addr As String = "", How As String = ""
        Assert.Equal({24, 1, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #11/15/2024#, Addr, How))
        Assert.Equal("def", Addr)
        Assert.Equal({25, 0, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #10/1/2024#, Addr, How))
    End Sub
    <Fact>
    Public Sub SubgroupCountEnteredFromADateIsStoredAndReadBack()
        SeedClassWithALoad()
        Dim F = OpenCurriculaForm()
        Try
            F.CurriculaDataGridView.CurrentCell = GridRow(F.CurriculaDataGridView, "CP", 1).Cells("CG_1")
            Using D As New DialogAnswerer(
                Sub(Sheet)
                    Dim S As NosSheet = Sheet
                    ' Computed from the class until now.
                    Assert.Equal("25/0/0", S.DataGridView1.Rows(0).Cells("CT2_1").Value)
                    Assert.Equal("def", S.NOSDataTable.Rows(0)("CFN"))
                    S.DateTimePicker1.Value = #11/1/2024#
                    S.Button3.PerformClick()
                    TypeInto(S.DataGridView1, S.DataGridView1.CurrentRow.Cells("CT2_1"), "24/1")
                    S.Button1.PerformClick()
                End Sub)
                F.StudentsMIToolStripMenuItem.PerformClick()
                Assert.Empty(D.Messages)
            End Using
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        Assert.Equal("24/1/0 2024-11-01 2025-08-31", Scalar("SELECT nc || '/' || nc1 || '/' || nc2 || ' ' || dayon || ' ' || dayoff FROM family_nc WHERE ct2 = 1;"))

        Dim CDS = LoadedCurDataSet()
        Dim Addr As String = "", How As String = ""
        Assert.Equal({24, 1, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #11/15/2024#, Addr, How))
        Assert.Equal("family_nc=1", Addr)
        Assert.Equal({25, 0, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #10/1/2024#, Addr, How))
        Assert.Equal("def", Addr)
    End Sub

    <Fact>
    Public Sub HoursChangedFromADateSplitTheirPeriod()
        SeedClassWithALoad()
        Dim F = OpenCurriculaForm()
        Try
            F.ComboBox1.SelectedValue = 1
            Using D As New DialogAnswerer(
                Sub(Form)
                    Dim C As ChangeThroughTheYearForm = Form
                    C.DateTimePicker1.Value = #1/1/2025#
                    Assert.Equal("2", C.DataGridView1.Rows(0).Cells("HNow").Value)
                    TypeInto(C.DataGridView1, C.DataGridView1.Rows(0).Cells("HNew"), "3")
                    C.Button1.PerformClick()
                End Sub)
                F.ChangeCurThroughTheYearToolStripMenuItem.PerformClick()
                Assert.Empty(D.Messages)
            End Using
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        Assert.Equal("2 2024-09-01 2024-12-31; 3 2025-01-01 2025-08-31",
                     Scalar("SELECT string_agg(h || ' ' || dayon || ' ' || dayoff, '; ' ORDER BY dayon) FROM family_h WHERE ct2 = 1;"))
    End Sub
    ''' <summary>
    ''' Typed on the day a set count starts, an entry changes that count, and the later rows of its
    ''' period show it without writing the old value back; typed inside a set count, it starts a new
    ''' one from its date.
    ''' </summary>
    <Fact>
    Public Sub SheetEntriesChangeOrStartSetCounts()
        SeedClassWithALoad()
        ' A count change of the class on 01.12 gives the sheet a second date; subgroup CT2 2 of another
        ' family has a count set for the year, as has the whole-class load.
        Exec("INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (1, '2024-12-01', 26, 0, 0);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (2, 1);",
             "INSERT INTO familytimesheet (cf, cp, w) VALUES (2, 2, 50);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (2, 1, '2024-09-01', '2025-08-31');",
             "INSERT INTO family_nc (ct2, nc, nc1, nc2, dayon, dayoff) VALUES (1, 20, 0, 0, '2024-09-01', '2025-08-31'), (2, 10, 0, 0, '2024-09-01', '2025-08-31');")
        Dim F = OpenCurriculaForm()
        Try
            GridRow(F.CurriculaDataGridView, "CP", 1).Cells("CG_1").Selected = True
            GridRow(F.CurriculaDataGridView, "CP", 2).Cells("CG_1").Selected = True
            Using D As New DialogAnswerer(
                Sub(Sheet)
                    Dim S As NosSheet = Sheet
                    Dim G As DataGridView = S.DataGridView1
                    Assert.Equal(2, G.Rows.Count)
                    TypeInto(G, G.Rows(0).Cells("CT2_1"), "21")
                    Assert.Equal("21/0/0", G.Rows(1).Cells("CT2_1").Value)
                    TypeInto(G, G.Rows(1).Cells("CT2_2"), "12")
                    S.Button1.PerformClick()
                End Sub)
                F.StudentsMIToolStripMenuItem.PerformClick()
            End Using
            Dim Counts = From R As CurDataSet.family_ncRow In F.CurDataSet.family_nc.Select("", "CT2, DayOn")
                         Select R.CT2 & ": " & R.NC & " " & Format(R.DayOn, "dd.MM") & "-" & Format(R.DayOff, "dd.MM")
            Assert.Equal({"1: 21 01.09-31.08", "2: 10 01.09-30.11", "2: 12 01.12-31.08"}, Counts.ToArray)
        Finally
            F.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Hours equal to those in force change nothing; a period that starts on the date takes the new
    ''' hours itself; with no period in force, the new one runs up to the next period.
    ''' </summary>
    <Fact>
    Public Sub HoursChangeKeepsOrFillsPeriods()
        SeedClassWithALoad()
        Exec("INSERT INTO familytimesheet (cf, cp) VALUES (1, 2), (1, 3);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (2, 1, '2024-09-01', '2024-12-31'), (2, 4, '2025-01-01', '2025-08-31'), " &
             "(3, 1, '2024-09-01', '2024-10-31'), (3, 1, '2025-03-01', '2025-08-31');")
        Dim F = OpenCurriculaForm()
        Try
            F.ComboBox1.SelectedValue = 1
            Using D As New DialogAnswerer(
                Sub(Form)
                    Dim C As ChangeThroughTheYearForm = Form
                    C.DateTimePicker1.Value = #1/1/2025#
                    For Each R As DataGridViewRow In C.DataGridView1.Rows
                        TypeInto(C.DataGridView1, R.Cells("HNew"), Choose(CInt(R.Cells("CT2").Value), "2", "5", "6"))
                    Next
                    C.Button1.PerformClick()
                End Sub)
                F.ChangeCurThroughTheYearToolStripMenuItem.PerformClick()
            End Using
            Dim Periods = From R As CurDataSet.Family_HRow In F.CurDataSet.Family_H.Select("", "CT2, DayOn")
                          Select R.CT2 & ": " & R.H & " " & Format(R.DayOn, "dd.MM") & "-" & Format(R.DayOff, "dd.MM")
            Assert.Equal({"1: 2 01.09-31.08", "2: 1 01.09-31.12", "2: 5 01.01-31.08", "3: 1 01.09-31.10", "3: 6 01.01-28.02", "3: 1 01.03-31.08"}, Periods.ToArray)
        Finally
            F.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A whole-class load counts the class less its home-schooled half; the half's own load counts
    ''' the half. Each says how it was reached.
    ''' </summary>
    <Fact>
    Public Sub ComputedCountsTakeTheHomeSchooledOut()
        SeedClassWithALoad()
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5а', 2, 0);",
             "INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (2, '2024-10-01', 2, 0, 0);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (2, 2);",
             "INSERT INTO familytimesheet (cf, cp) VALUES (2, 1);")
        Dim CDS = LoadedCurDataSet()
        Dim Addr As String = "", How As String = ""
        Assert.Equal({23, 0, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #10/15/2024#, Addr, How))
        Assert.Equal("Наполняемость класса: 25/0/0" & vbLf & "минус надомник: 2/0/0", How)
        Assert.Equal({2, 0, 0}, RealNumberOfStudentsInTheGroup(2, CDS, #10/15/2024#, Addr, How))
        Assert.Equal("Надомник: 2/0/0", How)
    End Sub

    ''' <summary>
    ''' The filter panel chooses the classes shown, and a cleared count is removed.
    ''' </summary>
    <Fact>
    Public Sub ClassCountsFollowTheFilterAndAClearedOneIsRemoved()
        SeedClassWithALoad()
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '6а', 1, 0);",
             "INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (2, '2024-09-01', 27, 0, 0);")
        Using D As New DialogAnswerer
            Dim F As New NumberOfStudentsForm
            F.InitMe()
            F.Show()
            ' A click on "6 классы" in the filter panel.
            Dim G As DataGridView = F.FilterControl1.DataGridView2
            Dim Row As DataGridViewRow = GridRow(G, "CPDataGridViewTextBoxColumn", 6)
            G.GetType.GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(G,
                {New DataGridViewCellMouseEventArgs(0, Row.Index, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
            Assert.False(F.DataGridView1.Columns("CG_1").Visible)
            Assert.True(F.DataGridView1.Columns("CG_2").Visible)
            TypeInto(F.DataGridView1, F.DataGridView1.Rows(0).Cells("CG_2"), "")
            F.Button1.PerformClick()
        End Using
        Assert.Equal(0L, Scalar("SELECT count(*) FROM schoolgroupnos WHERE cg = 2;"))
        Assert.Equal(1L, Scalar("SELECT count(*) FROM schoolgroupnos WHERE cg = 1;"))
    End Sub
End Class
