' Fills the Notification2 print table with one row per timesheet entry for each chosen teacher,
' taken in alphabetical order of full name. Per-teacher values (id, position, recipient line,
' greeting) and shared flags and texts are set as column DefaultValue before each
' NewNotification2Row call, so every new row picks them up without assigning them one by one. When
' bottom item 8 is switched on, each teacher's rows then get a homeroom line or have that item
' hidden, and UpdateTotals runs once at the end. TimeSheets must be parallel to Teachers.
Partial Class PrintingDataSet
    Partial Class Notification2DataTable
        Public Sub SetMe(Teachers() As Integer, TimeSheets()() As Integer, CDS As CurDataSet, AllSubjects As AllLists.SubjectsDataTable, TeachersInQ() As Integer, ShK As Integer)
            ' Clear first so that repeated calls rebuild the table instead of adding to it.
            Clear()
            ShowBottom1Column.DefaultValue = CDS.NotificationBot.FindByB(1).V
            ShowBottom3Column.DefaultValue = CDS.NotificationBot.FindByB(3).V
            ShowBottom4Column.DefaultValue = CDS.NotificationBot.FindByB(4).V
            ShowBottom5Column.DefaultValue = CDS.NotificationBot.FindByB(5).V
            ShowBottom6Column.DefaultValue = CDS.NotificationBot.FindByB(6).V
            ShowBottom7Column.DefaultValue = CDS.NotificationBot.FindByB(7).V
            ShowBottom8Column.DefaultValue = CDS.NotificationBot.FindByB(8).V
            ShowKidsColumn.DefaultValue = ShK

            TheHeader2Column.DefaultValue = "==="
            Bottom1Column.DefaultValue = "==="
            Bottom2Column.DefaultValue = "==="
            Bottom3Column.DefaultValue = "==="
            Bottom4Column.DefaultValue = "==="
            Bottom5Column.DefaultValue = "==="
            Bottom6Column.DefaultValue = "==="
            Bottom7Column.DefaultValue = CDS.NotificationBot.FindByB(7).BotText
            Bottom8Column.DefaultValue = "==="
            Dim FIOs(-1) As String
            Dim CT1s(-1) As Integer
            ' Builds the ids and names as two parallel arrays so they can be sorted together
            ' below.
            For Each T In Teachers
                CT1s = CT1s.Append(T).ToArray
                FIOs = FIOs.Append(CDS.Tarif1.FindByCT1(T).FIO).ToArray
            Next
            CDS.KlRuk.SetMe()
            ' The names are sorted as keys and the ids are reordered with them. For example, names
            ' B and A with ids 5 and 7 become A and B with 7 and 5, so teacher 7 gets AIndex 1.
            Array.Sort(FIOs, CT1s)
            For T2 = 0 To UBound(CT1s)
                Dim T = CT1s(T2)
                ' Teachers missing from TeachersInQ are skipped but still use up a position, so
                ' AIndex values can have gaps.
                If Array.IndexOf(TeachersInQ, T) > -1 Then
                    ' The timesheet is found by the teacher's position in the unsorted Teachers
                    ' array, because CT1s has been reordered.
                    Dim TS = TimeSheets(Array.IndexOf(Teachers, T))
                    CT1Column.DefaultValue = T
                    AIndexColumn.DefaultValue = T2 + 1
                    Dim FioStr = FioToArray(FIOs(T2))
                    FIOShortColumn.DefaultValue = "Получатель:" & vbLf & ShortFio(FioStr)
                    ' Choose takes a 1-based index from BoyOrGirl. Any result outside 1 to 3 gives
                    ' Nothing for the greeting word.
                    TheHeader1Column.DefaultValue = Choose(BoyOrGirl(FioStr(2)), "Уважаемая ", "Уважаемый ", "Уважаемый(ая) ") & IOFunction(FioStr) & ","
                    TypeOfLineColumn.DefaultValue = 1
                    For T1 = 0 To UBound(TS)
                        Dim T22 = TS(T1)
                        Dim FH As CurDataSet.Family_HRow
                        FH = CDS.Family_H.FindByCFH(T22)
                        ' The new row takes the current column defaults, which are the teacher
                        ' fields set just above.
                        Dim Row1 As Notification2Row = NewNotification2Row
                        Row1.SortAndShow = T1 + 1
                        Row1.Subject = AllSubjects.FindByCP(FH.FamilyTimesheetRow.CP).SubjectName
                        Row1.GN = FamilyGroupName(CDS.SchoolGroups, CDS.Families, FH.FamilyTimesheetRow.CF)
                        Dim NRS = RealNumberOfStudentsInTheGroup(FH.CT2, CDS)
                        Row1.NC = NRS(0)
                        Row1.NC1 = NRS(1)
                        Row1.NC2 = NRS(2)
                        Row1.H = FH.H
                        Rows.Add(Row1)
                    Next

                    ' The homeroom line is built only when bottom item 8 has V = 1.
                    If CDS.NotificationBot.FindByB(8).V = 1 Then
                        ' Builds a DataTable filter with a #month/day/year# date literal, which
                        ' keeps only appointments starting on or before the DayOn setting.
                        Dim [When] As String = "DayOn <=#" & My.MySettings.Default.DayOn.Month & "/" & My.MySettings.Default.DayOn.Day & "/" & My.MySettings.Default.DayOn.Year & "#"
                        Dim KLGI As Integer() = (From A As CurDataSet.KlRukRow In CDS.KlRuk.Select("CT1 =" & T & " AND " & [When]) Select A.CG).ToArray
                        Dim KlGN = KLGI.Intersect((From B In CDS.SchoolGroups Select B.CG)).ToArray

                        'от всех должностей классного руководителя отбираем те, которые 
                        'начались раньше, чем нужно
                        'Ой что-то я запутался с этими классами - вроде элегантно получилось!
                        Dim newKlGIs(-1) As Integer
                        For Each ID In KlGN
                            ' Rows are sorted by DayOn ascending, so Last is the newest
                            ' appointment for the class. The teacher keeps the class only if they
                            ' hold that newest appointment, not merely an older one.
                            Dim KLL() As CurDataSet.KlRukRow = CDS.KlRuk.Select("CG =" & ID & " AND " & [When], "DayOn")
                            If KLL.Length > 0 Then
                                If KLL.Last.CT1 = T Then newKlGIs = newKlGIs.Append(ID).ToArray
                            End If
                        Next

                        ' совмещаем классы, если у нескольких ставок одно классное руководство
                        ' (дабы классы не дублировались)
                        If newKlGIs.Length > 0 Then
                            Dim RR() As String = (From RRR In CDS.SchoolGroups Where newKlGIs.Contains(RRR.CG) Select RRR.GN).ToArray
                            Array.Sort(RR)
                            Dim KlStr As String = "Классное руководство в " & String.Join(", ", RR)
                            If newKlGIs.Length = 1 Then KlStr &= " классе." Else KlStr &= " классах."
                            Dim CurRows() As DataRow
                            ' Applies the text to every row already added for this teacher,
                            ' replacing the Bottom8 default.
                            CurRows = Me.Select("CT1 =" & T)
                            For Each Row As Notification2Row In CurRows
                                Row.Bottom8 = KlStr
                            Next
                        Else
                            Dim CurRows() As DataRow
                            CurRows = Me.Select("CT1 =" & T)
                            For Each Row As Notification2Row In CurRows
                                ' With no current homeroom class, item 8 is hidden for this
                                ' teacher's rows only.
                                Row.ShowBottom8 = 0
                            Next

                        End If
                    End If
                End If
            Next
            ' Totals are updated once, after every teacher's rows are in place.
            UpdateTotals(CDS)
        End Sub

    End Class
End Class
