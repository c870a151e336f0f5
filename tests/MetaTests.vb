' Drives the metagroup editor FamilyMaster and its list dialogs with simulated mouse events and
' button clicks, then checks both the editor's in-memory lists and, through the curriculum form,
' what reaches the database. School seeds one family of two classes with two half-width tiles, and
' Load rebuilds a CurDataSet from the tables, so saved state is checked by reading it back fresh.
' Mouse and Ctrl feed input by reflection, and Tile finds a tile by its CT2 key. Modal dialogs are
' handled by DialogAnswerer callbacks, with Inner and AddPeriod nested inside an outer answerer
' for dialogs opened from within a dialog. Each test resets the test school before seeding, so
' tests don't share rows.
Imports System.Reflection
Imports AssistantPro

''' <summary>
''' Metagroups: FamilyMaster (classes, tiles and their lists through ListForm), and CurriculaForm's
''' DealWithMeta, which writes a saved FamilyMaster back into the curriculum.
''' </summary>
Public Class MetaTests
    ''' <summary>
    ''' Classes 5А (25 pupils) and 5Б (24), two teachers, and family 1: both classes, two half-class
    ''' tiles of Математика (CT2 1 at X 0 and CT2 2 at X 50), 2 hours each.
    ''' </summary>
    Private Shared Function School() As CurDataSet
        ' Reset comes first so the serial keys start again: the classes get CG 1 and 2, the family
        ' CF 1 and the two tiles CT2 1 and 2, which the tests below use directly.
        TestSchool.Reset()
        ' Each tile has W 50, so tile 1 spans X 0 to 50 and tile 2 spans X 50 to 100, both in row
        ' Y 0; family_h gives each tile 2 hours over the school year.
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog) VALUES (1, 1, '5А', 1), (1, 1, '5Б', 1);",
             "INSERT INTO schoolgroupnos (cg, dayon, nc) VALUES (1, '2024-09-01', 25), (2, '2024-09-01', 24);",
             "INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванова Анна Петровна', '2024-09-01', '2025-08-31'), (1, 'Петров Пётр Ильич', '2024-09-01', '2025-08-31');",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 1), (1, 2);",
             "INSERT INTO familytimesheet (cf, cp, w, x, y) VALUES (1, 8, 50, 0, 0), (1, 8, 50, 50, 0);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 2, '2024-09-01', '2025-08-31'), (2, 2, '2024-09-01', '2025-08-31');")
        ' FamilyMaster.InitMe then sees only what the database holds, not anything left in memory
        ' by an earlier test.
        Return Load()
    End Function

    Private Shared Function Load() As CurDataSet
        Dim CDS As New CurDataSet
        CDS.SchoolGroups.SetMe()
        CDS.schoolGroupnos.SetMe()
        ' SetNC takes the loaded pupil counts, so schoolGroupnos must be filled before this call;
        ' the 49 pupils in the editor's totals label come from these counts.
        CDS.SchoolGroups.SetNC(CDS.schoolGroupnos)
        CDS.Tarif1.SetMe()
        CDS.FamiliesKey.SetMe()
        CDS.Families.SetMe()
        CDS.FamilyTimesheet.SetMe()
        CDS.Family_H.SetMe()
        CDS.family_ct1.SetMe()
        CDS.family_nc.SetMe()
        Return CDS
    End Function

    ''' <summary>
    ''' Raises a control's mouse event as a click of the left button at (X, Y) would.
    ''' </summary>
    Private Shared Sub Mouse(C As Control, EventName As String, X As Integer, Y As Integer)
        ' Calls Control's protected On<EventName> by reflection, so the control's own handlers run
        ' with a one-click, left-button event and no wheel delta, as if the pointer had been used
        ' at (X, Y) in the control's coordinates.
        GetType(Control).GetMethod("On" & EventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {New MouseEventArgs(MouseButtons.Left, 1, X, Y, 0)})
    End Sub


    Private Shared Function Tile(FM As FamilyMaster, CT2 As Integer) As MetaGroupControl
        ' Tiles are found by control name, MGC_ followed by the CT2 key, so a new unsaved tile can
        ' be reached by its negative key too.
        Return FM.Controls("MGC_" & CT2)
    End Function

    ''' <summary>
    ''' Holds or lets go of Ctrl in Mono's X11 keyboard state, which Control.ModifierKeys reads.
    ''' </summary>
    Private Shared Sub Ctrl(Down As Boolean)
        ' XplatUIX11.Keyboard is a private static field in Mono's Windows Forms assembly, so this
        ' helper works only on Mono's X11 back end.
        Dim KB = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("Keyboard", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim Keys As Byte() = KB.GetType.GetField("key_state_table", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(KB)
        ' Setting the high bit marks the key as held and clearing the byte releases it; every
        ' Ctrl(True) in these tests is paired with a Ctrl(False) so that later clicks are plain
        ' clicks.
        Keys(17) = If(Down, &H80, 0)
    End Sub

    <Fact>
    Public Sub FamilyMasterMovesResizesSelectsSpreadsAndAlignsTiles()
        Dim FM As New FamilyMaster
        FM.InitMe(School(), 1)
        FM.Show()
        Dim T1 As MetaGroupControl = Tile(FM, 1), T2 As MetaGroupControl = Tile(FM, 2)
        ' S is the pixel width of one snap step, so the drags below are measured in steps and
        ' don't depend on the form's size.
        Dim S As Integer = T1.HorisontalStep
        ' Geometry reads the tile's stored X/Y/W in MetagroupSubjects rather than the control's
        ' position, so it checks what would be saved.
        Dim Geometry = Function(CT2 As Integer)
                           Dim R = FM.AllLists.MetagroupSubjects.FindByCT2(CT2)
                           Return R.X & "/" & R.Y & "/" & R.W
                       End Function
        ' Moved by its header, tile 2 (X 50) snaps to the step, and the snapped place is stored:
        ' left 12 steps of 20 and the first row below.
        Mouse(T2.Subject, "MouseDown", 100, 5)
        ' The pointer moves 2 steps plus a third and 45 pixels down; snapping drops the third, so
        ' X becomes 50 + 2 steps of 5 = 60, and the vertical move lands in row 1.
        Mouse(T2.Subject, "MouseMove", 100 + 2 * S + S \ 3, 50)
        Mouse(T2.Subject, "MouseUp", 100 + 2 * S + S \ 3, 50)
        Assert.Equal("60/1/50", Geometry(2))
        ' Narrowed by its right strip, tile 1 snaps to 8 steps: 40%.
        Mouse(T1.RightLabel, "MouseDown", 2, 2)
        ' The same snapping applies as for the move: W 50 is 10 steps, two are taken off, and X
        ' and Y stay 0.
        Mouse(T1.RightLabel, "MouseMove", 2 - 2 * S - S \ 3, 2)
        Mouse(T1.RightLabel, "MouseUp", 2 - 2 * S - S \ 3, 2)
        Assert.Equal("0/0/40", Geometry(1))
        ' Stretched by its bottom strip from 2 to 3 hours, it stores the hours.
        Mouse(T1.BottomLabel, "MouseDown", 2, 2)
        ' A 37-pixel pull adds one hour; both the tile's label and its MetagroupHours row CFH 1
        ' are checked.
        Mouse(T1.BottomLabel, "MouseMove", 2, 39)
        Mouse(T1.BottomLabel, "MouseUp", 2, 39)
        ' The decimal separator follows the current culture, so commas are turned into points
        ' before comparing.
        Assert.Equal("3.00", Replace(T1.Hours.Text, ",", "."))
        Assert.Equal(3, FM.AllLists.MetagroupHours.FindByCFH(1).H)
        ' A click selects one tile; with Ctrl held, a second one joins and the buttons open.
        Mouse(T1.BottomLabel, "MouseClick", 2, 2)
        ' Without Ctrl the second click replaces the first selection, so T1 ends unselected and
        ' Button3 stays disabled with a single tile chosen.
        Mouse(T2.RightLabel, "MouseClick", 2, 2)
        Assert.False(T1.IsSelected)
        Assert.False(FM.Button3.Enabled)
        Ctrl(True)
        Mouse(T1.BottomLabel, "MouseClick", 2, 2)
        Ctrl(False)
        Assert.True(T1.IsSelected And T2.IsSelected And FM.Button3.Enabled And FM.Button4.Enabled And FM.Button5.Enabled)
        ' Spread shares the strip between them, align puts both on the top row.
        FM.Button3.PerformClick()
        ' Before these clicks tile 1 is 0/0/40 and tile 2 is 60/1/50; spreading gives each tile
        ' half of the strip, and aligning lifts tile 2 from row 1 to row 0.
        FM.Button4.PerformClick()
        Assert.Equal({"0/0/50", "50/0/50"}, {Geometry(1), Geometry(2)})
        FM.Close()
    End Sub

    <Fact>
    Public Sub ListFormEditsATilesHoursPupilsAndTeachers()
        Dim FM As New FamilyMaster
        FM.InitMe(School(), 1)
        FM.Show()
        Dim T As MetaGroupControl = Tile(FM, 1)
        ' Hours: the current record changes, and an added period is kept beside it.
        Using D As New DialogAnswerer(Sub(F)
                                          Dim LF As ListForm = F
                                          Assert.Equal("Математика. Недельная нагрузка", LF.Text)
                                          Dim G As DataGridView = LF.DataGridView1
                                          ' Row 0 is the tile's existing period; TypeIn returns
                                          ' the index of the row it edited, which matters for the
                                          ' new row whose DayOn is set next.
                                          TypeIn(G, 0, "HDataGridViewTextBoxColumn", "3")
                                          Dim R As Integer = TypeIn(G, G.NewRowIndex, "HDataGridViewTextBoxColumn", "1")
                                          G.Rows(R).Cells("DayOnDataGridViewTextBoxColumn").Value = #9/1/2025#
                                          LF.Button1.PerformClick()
                                      End Sub)
            Mouse(T.Hours, "MouseClick", 5, 5)
        End Using
        Assert.Equal("3.00", Replace(T.Hours.Text, ",", "."))
        ' The added period gets the key -123456789 and sorts before CFH 1, which now holds 3
        ' hours, the same value the tile shows.
        Assert.Equal({"-123456789:1:2025-09-01", "1:3:2024-09-01"},
                     (From R In FM.AllLists.MetagroupHours Where R.CT2 = 1 Order By R.CFH Select R.CFH & ":" & R.H & ":" & Format(R.DayOn, "yyyy-MM-dd")).ToArray)
        ' Pupils: a new count for the tile.
        Using D As New DialogAnswerer(Sub(F)
                                          Dim LF As ListForm = F
                                          Dim G As DataGridView = LF.DataGridView1
                                          Dim R As Integer = TypeIn(G, G.NewRowIndex, "NCDataGridViewTextBoxColumn", "12")
                                          ' NC1 goes on the row that TypeIn returned for NC, so
                                          ' both counts belong to the same new period.
                                          TypeIn(G, R, "NC1DataGridViewTextBoxColumn", "1")
                                          LF.Button1.PerformClick()
                                      End Sub)
            Mouse(T.NC, "MouseClick", 5, 5)
        End Using
        ' The label joins the three counts with slashes: 12 and 1 as typed, and the third left at
        ' 0.
        Assert.Equal("12/1/0", T.NC.Text)
        ' Teachers: the list is MetagroupTeachers inside ListForm, and its own button saves.
        Using D As New DialogAnswerer(Sub(F)
                                          Dim LF As ListForm = F
                                          ' MetagroupTeachers is nested inside the dialog, so Find
                                          ' searches recursively; Single fails the test if there
                                          ' is none or more than one.
                                          Dim MT As MetagroupTeachers = LF.Controls.Find("MetagroupTeachers", True).Single
                                          TypeIn(MT.DataGridView1, MT.DataGridView1.NewRowIndex, "CT1DataGridViewTextBoxColumn", "Петров Пётр Ильич")
                                          MT.Button1.PerformClick()
                                      End Sub)
            Mouse(T.FIO, "MouseClick", 5, 5)
        End Using
        Assert.Equal("Петров Пётр Ильич", T.FIO.Text)
        ' Closing without "Сохранить" changes nothing.
        Using D As New DialogAnswerer(Sub(F)
                                          Dim LF As ListForm = F
                                          TypeIn(LF.DataGridView1, LF.DataGridView1.NewRowIndex, "HDataGridViewTextBoxColumn", "5")
                                          LF.Close()
                                      End Sub)
            Mouse(T.Hours, "MouseClick", 5, 5)
        End Using
        ' Two rows for CT2 1, the original and the period added earlier, show that the typed 5
        ' hours were dropped.
        Assert.Equal(2, FM.AllLists.MetagroupHours.Select("CT2 =1").Length)
        FM.Close()
    End Sub

    <Fact>
    Public Sub FamilyMasterRemovesAClassRefusesARepeatCountsPupilsAndNeedsTheCurriculumToSave()
        Dim FM As New FamilyMaster
        FM.InitMe(School(), 1)
        FM.Show()
        ' 49 is 25 + 24 from the two classes; the other two counts stay 0 because School gives
        ' only total counts.
        Assert.Equal("Всего учеников 49/0/0", FM.Label2.Text)
        Using D As New DialogAnswerer()
            ' The grid row is found by CG rather than by position, so the test doesn't rely on the
            ' grid's order.
            Dim Row As Integer = (From R As DataGridViewRow In FM.DataGridView1.Rows Where R.Cells("CGDataGridViewTextBoxColumn").Value = 2 Select R.Index).Single
            ' A row-header click asks whether to delete the class, and the answerer's reply lets
            ' the deletion go ahead.
            GetType(DataGridView).GetMethod("OnRowHeaderMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(FM.DataGridView1,
                {New DataGridViewCellMouseEventArgs(-1, Row, 2, 2, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))})
            Assert.Equal({"Удалить класс?"}, D.Messages)
        End Using
        Assert.Equal("Всего учеников 25/0/0", FM.Label2.Text)
        ' The class's FamilyGroups row is kept with IsDeleted 1 instead of being removed, and the
        ' total drops to 25.
        Assert.Equal(1, FM.AllLists.FamilyGroups.FindByCG(2).IsDeleted)
        ' A class already in the list is refused.
        Using D As New DialogAnswerer()
            TypeIn(FM.DataGridView1, FM.DataGridView1.NewRowIndex, "CGDataGridViewTextBoxColumn", "5А")
            ' Moving the current cell away commits the typed 5А, which is refused because class 1
            ' is already in the list.
            FM.DataGridView1.CurrentCell = FM.DataGridView1.Rows(0).Cells(0)
            Assert.Equal({"Нельзя повторять классы"}, D.Messages)
        End Using
        ' The crossing check needs an open curriculum; without one, nothing is saved.
        Using D As New DialogAnswerer()
            FM.Button1.PerformClick()
            Assert.StartsWith("Не удалось найти открытую форму учебного плана", D.Messages.Single)
        End Using
        ' UseMe staying False is how the test sees that the save didn't go through.
        Assert.False(FM.UseMe)
        FM.Close()
    End Sub

    ''' <summary>
    ''' Opens one of a tile's lists (its FIO, NC or Hours label) and fills a new period's cells.
    ''' </summary>
    Private Shared Sub AddPeriod(L As Label, Values As Dictionary(Of String, String))
        ' The list is either ListForm's own grid or, for teachers, a nested MetagroupTeachers with
        ' its own grid and save button, so the grid and the button are both chosen by whether that
        ' control is found.
        Using D As DialogAnswerer = Inner(Of ListForm)(Sub(LF)
                                          Dim MT As MetagroupTeachers = LF.Controls.Find("MetagroupTeachers", True).SingleOrDefault
                                          Dim G As DataGridView = If(IsNothing(MT), LF.DataGridView1, MT.DataGridView1)
                                          Dim R As Integer = G.NewRowIndex
                                          For Each V In Values
                                              ' Each value is typed into the row that the previous
                                              ' TypeIn returned, which keeps all the values on one
                                              ' new row.
                                              R = TypeIn(G, R, V.Key, V.Value)
                                          Next
                                          If IsNothing(MT) Then LF.Button1.PerformClick() Else MT.Button1.PerformClick()
                                      End Sub)
            Mouse(L, "MouseClick", 5, 5)
        End Using
    End Sub

    ''' <summary>
    ''' Answers the dialogs opened from inside another one: forms of type T go to Act, message
    ''' boxes are answered, and the dialog already open underneath is left alone.
    ''' </summary>
    Private Shared Function Inner(Of T As Form)(Optional Act As Action(Of T) = Nothing) As DialogAnswerer
        ' With Act omitted, as in Inner(Of Form)(), the callback does nothing, which is used to
        ' collect a save's messages without acting on any form.
        Return New DialogAnswerer(Sub(F)
                                      If TypeOf F Is T AndAlso Not IsNothing(Act) Then Act(F)
                                  End Sub)
    End Function

    Private Shared Function Cell(CF As CurriculaForm, CP As Integer, CG As Integer) As DataGridViewCell
        ' Finds the curriculum row by subject CP and the class column named CG_ plus the class
        ' key; Single fails if the row is missing or repeated.
        Return (From R As DataGridViewRow In CF.CurriculaDataGridView.Rows Where R.Cells("CP").Value = CP Select R.Cells("CG_" & CG)).Single
    End Function

    <Fact>
    Public Sub AMetagroupOfTwoClassesIsSavedByTheCurriculumAndReloads()
        TestSchool.Reset()
        ' No family rows are seeded here: the metagroup is built entirely in the editor, and the
        ' classes get CG 1 and 2.
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog) VALUES (1, 1, '5А', 1), (1, 1, '5Б', 1);",
             "INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванова Анна Петровна', '2024-09-01', '2025-08-31'), (1, 'Петров Пётр Ильич', '2024-09-01', '2025-08-31');")
        ' Unlike the previous test, a curriculum form is open, which FamilyMaster's save needs for
        ' its crossing check.
        Dim CF = OpenCurriculaForm()
        Using D As New DialogAnswerer(Sub(F)
                                          Dim FM As FamilyMaster = F
                                          TypeIn(FM.DataGridView1, FM.DataGridView1.NewRowIndex, "CGDataGridViewTextBoxColumn", "5А")
                                          TypeIn(FM.DataGridView1, FM.DataGridView1.NewRowIndex, "CGDataGridViewTextBoxColumn", "5Б")
                                          ' Each Button2 click adds a tile; the new tiles are then
                                          ' found by the keys -123456789 and -123456790.
                                          FM.Button2.PerformClick()
                                          FM.Button2.PerformClick()
                                          Dim T1 As MetaGroupControl = Tile(FM, -123456789), T2 As MetaGroupControl = Tile(FM, -123456790)
                                          ' Both start at the left; tile 2 goes a step right, then both are spread.
                                          Mouse(T2.Subject, "MouseDown", 100, 5)
                                          ' Both tiles start at X 0; after this move and the
                                          ' spread, the reloaded rows show X 0 and 50 with W 50
                                          ' each.
                                          Mouse(T2.Subject, "MouseMove", 100 + T2.HorisontalStep, 5)
                                          Mouse(T2.Subject, "MouseUp", 100 + T2.HorisontalStep, 5)
                                          Mouse(T1.BottomLabel, "MouseClick", 2, 2)
                                          Ctrl(True)
                                          Mouse(T2.BottomLabel, "MouseClick", 2, 2)
                                          Ctrl(False)
                                          FM.Button3.PerformClick()
                                          Using D2 As DialogAnswerer = Inner(Of SearchSubject)(Sub(SS)
                                                                             SS.TextBox1.Text = "Математика"
                                                                             SS.Button1.PerformClick()
                                                                         End Sub)
                                              ' Button5 opens a subject search for the selected
                                              ' tiles; confirming Математика gives them the
                                              ' subject, which the reloaded rows show as CP 8.
                                              FM.Button5.PerformClick()
                                          End Using
                                          ' The subject brings one hour from the first day of the year.
                                          Using D2 As DialogAnswerer = Inner(Of ListForm)(Sub(LF)
                                                                             ' The subject's hour row already exists as row 0, so
                                                                             ' its hours are set to 3 rather than a new period
                                                                             ' being added.
                                                                             LF.DataGridView1.Rows(0).Cells("HDataGridViewTextBoxColumn").Value = 3
                                                                             LF.Button1.PerformClick()
                                                                         End Sub)
                                              Mouse(T2.Hours, "MouseClick", 5, 5)
                                          End Using
                                          AddPeriod(T1.FIO, New Dictionary(Of String, String) From {{"CT1DataGridViewTextBoxColumn", "Иванова Анна Петровна"}})
                                          AddPeriod(T2.FIO, New Dictionary(Of String, String) From {{"CT1DataGridViewTextBoxColumn", "Петров Пётр Ильич"}})
                                          AddPeriod(T1.NC, New Dictionary(Of String, String) From {{"NCDataGridViewTextBoxColumn", "25"}})
                                          ' The second tile's NC1 of 1 goes on the same new row as
                                          ' its 24, through AddPeriod's row chaining.
                                          AddPeriod(T2.NC, New Dictionary(Of String, String) From {{"NCDataGridViewTextBoxColumn", "24"}, {"NC1DataGridViewTextBoxColumn", "1"}})
                                          Using D2 As DialogAnswerer = Inner(Of Form)()
                                              FM.Button1.PerformClick()
                                              ' No messages means the crossing check passed with
                                              ' nothing to warn about.
                                              Assert.Empty(D2.Messages)
                                          End Using
                                      End Sub)
            ' The menu item opens FamilyMaster modally, and the outer answerer works it; when the
            ' click returns, the metagroup is in the curriculum grid but not yet in the database.
            CF.MetaGroupsMenuItem.PerformClick()
        End Using
        Assert.Equal("1/3", Cell(CF, 8, 1).Value)
        ' Button2 writes the curriculum, which is what puts the family into the tables that Load
        ' reads back.
        CF.Button2.PerformClick()

        Dim CDS As CurDataSet = Load()
        Assert.Equal(0, CDS.FamiliesKey.Single.IsDeleted)
        ' One family key, not deleted, holding both classes.
        Assert.Equal({1, 2}, (From R In CDS.Families Where R.IsDeleted = 0 Order By R.CG Select R.CG).ToArray)
        ' Each timesheet row is joined to its single teacher row and pupil row by CT2: the left
        ' tile has teacher 1 and 25 pupils, the right tile teacher 2 and 24.
        Assert.Equal({"8:0:50:1:25", "8:50:50:2:24"},
                     (From R In CDS.FamilyTimesheet Order By R.X
                      Select R.CP & ":" & R.X & ":" & R.W & ":" & CDS.family_ct1.Single(Function(T) T.CT2 = R.CT2).CT1 & ":" & CDS.family_nc.Single(Function(N) N.CT2 = R.CT2).NC).ToArray)
        ' CurString rebuilds the cell text from the reloaded data and matches what the grid showed
        ' before saving.
        Assert.Equal("1/3", New FamilyClass(CDS.FamiliesKey.Single.CF, CDS).CurString(CDS, 8))
    End Sub

    <Fact>
    Public Sub SavingAMetagroupDeletesTheLoadsItCrossesAndWhatWasRemovedFromIt()
        ' School's family 1 is reused, with tiles CT2 1 and 2 in CP 8; below, 5В becomes CG 3,
        ' family 2 becomes CF 2 and its load becomes CT2 3.
        School()
        ' Family 2: 5В alone in Математика, which family 1 takes over when 5В joins it.
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog) VALUES (1, 1, '5В', 1);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (2, 3);",
             "INSERT INTO familytimesheet (cf, cp) VALUES (2, 8);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (3, 4, '2024-09-01', '2025-08-31');")
        Dim CF = OpenCurriculaForm()
        CF.CurriculaDataGridView.CurrentCell = Cell(CF, 8, 1)
        Dim Warning As String = ""
        Using D As New DialogAnswerer(Sub(F)
                                          Dim FM As FamilyMaster = F
                                          TypeIn(FM.DataGridView1, FM.DataGridView1.NewRowIndex, "CGDataGridViewTextBoxColumn", "5В")
                                          ' This inner answerer spans the delete confirmations and
                                          ' the save, so their messages are collected in order.
                                          Using D2 As DialogAnswerer = Inner(Of Form)()
                                              ' 5Б leaves, and tile 2 goes to the bin.
                                              Dim Row As Integer = (From R As DataGridViewRow In FM.DataGridView1.Rows Where R.Cells("CGDataGridViewTextBoxColumn").Value = 2 Select R.Index).Single
                                              GetType(DataGridView).GetMethod("OnRowHeaderMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(FM.DataGridView1,
                                                  {New DataGridViewCellMouseEventArgs(-1, Row, 2, 2, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))})
                                              Dim T2 As MetaGroupControl = Tile(FM, 2)
                                              ' dX and dY are the distance from the tile's corner
                                              ' to a point 10 pixels inside PictureBox1, so
                                              ' dragging the header by that amount drops the tile
                                              ' there.
                                              Dim dX As Integer = FM.TableLayoutPanel1.Left + FM.PictureBox1.Left + 10 - T2.Left
                                              Dim dY As Integer = FM.PictureBox1.Top + 10 - T2.Top
                                              Mouse(T2.Subject, "MouseDown", 100, 5)
                                              Mouse(T2.Subject, "MouseMove", 100 + dX, 5 + dY)
                                              Mouse(T2.Subject, "MouseUp", 100 + dX, 5 + dY)
                                              FM.Button1.PerformClick()
                                              ' The save asks about the class, then about the
                                              ' metagroup, and its last message is the warning
                                              ' about the loads the enlarged family crosses.
                                              Assert.Equal({"Удалить класс?", "Удалить метагруппу?"}, D2.Messages.Take(2))
                                              Warning = D2.Messages.Last
                                          End Using
                                      End Sub)
            CF.MetaGroupsMenuItem.PerformClick()
        End Using
        ' 5В's own Математика load in family 2 is the crossed load, listed on a line of its own.
        Assert.Contains(vbLf & "5В Математика" & vbLf, Warning)
        CF.Button2.PerformClick()

        Dim CDS As CurDataSet = Load()
        ' Family 2 is marked deleted as a whole once its only load has been taken over.
        Assert.Equal("1:0 2:1", String.Join(" ", From R In CDS.FamiliesKey Order By R.CF Select R.CF & ":" & R.IsDeleted))
        ' Rows are marked deleted rather than removed: 5Б leaves family 1, 5В joins it, and 5В's
        ' row in family 2 goes.
        Assert.Equal("1:1:0 1:2:1 1:3:0 2:3:1", String.Join(" ", From R In CDS.Families Order By R.CF, R.CG Select R.CF & ":" & R.CG & ":" & R.IsDeleted))
        ' Tile 2, dragged to the bin, and family 2's load CT2 3 are marked deleted, while tile 1
        ' stays.
        Assert.Equal("1:0 2:1 3:1", String.Join(" ", From R In CDS.FamilyTimesheet Order By R.CT2 Select R.CT2 & ":" & R.IsDeleted))
    End Sub

    ''' <summary>
    ''' With exactly five crossed loads, all five are listed before the user agrees to delete them.
    ''' </summary>
    <Fact>
    Public Sub FiveCrossedLoadsAreAllListed()
        School()
        ' Five more classes, 5В to 5Ж, get CG 3 to 7; families CF 2 to 6 each hold class N + 1
        ' with one Математика load.
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog) SELECT 1, 1, '5' || L, 1 FROM unnest(ARRAY['В', 'Г', 'Д', 'Е', 'Ж']) L;",
             "INSERT INTO familieskey (cs, cy) SELECT 1, 1 FROM generate_series(2, 6);",
             "INSERT INTO families (cf, cg) SELECT N, N + 1 FROM generate_series(2, 6) N;",
             "INSERT INTO familytimesheet (cf, cp) SELECT N, 8 FROM generate_series(2, 6) N;")
        Dim CF = OpenCurriculaForm()
        CF.CurriculaDataGridView.CurrentCell = Cell(CF, 8, 1)
        Dim Warning As String = ""
        Using D As New DialogAnswerer(Sub(F)
                                          Dim FM As FamilyMaster = F
                                          For Each Name In {"5В", "5Г", "5Д", "5Е", "5Ж"}
                                              TypeIn(FM.DataGridView1, FM.DataGridView1.NewRowIndex, "CGDataGridViewTextBoxColumn", Name)
                                          Next
                                          Using D2 As DialogAnswerer = Inner(Of Form)()
                                              ' Answering No turns the deletion down, so the only
                                              ' message collected is the warning itself.
                                              D2.Answer = DialogResult.No
                                              FM.Button1.PerformClick()
                                              Warning = D2.Messages.Single
                                          End Using
                                          ' Closing the editor ends its modal loop so that the
                                          ' menu click below returns.
                                          FM.Close()
                                      End Sub)
            CF.MetaGroupsMenuItem.PerformClick()
        End Using
        CF.Dispose()
        ' Lines ending in " Математика" are the listed loads, and all five classes appear in
        ' order.
        Assert.Equal({"5В", "5Г", "5Д", "5Е", "5Ж"}, From L In Split(Warning, vbLf) Where L.EndsWith(" Математика") Select L.Replace(" Математика", ""))
        Assert.DoesNotContain("еще", Warning)
    End Sub
End Class
