' Loads the tables of CurDataSet from the PostgreSQL database and turns their edits back into SQL
' statements. Every load goes through ReadTable, which maps reader fields by position onto named
' columns. Many queries select a field twice so that an "Old" column holds the loaded value.
' ChangesToSQLArray and SaveMe later compare against those copies or against RowState to decide
' what to write. The fixed pick lists are filled in memory through FillList. SaveMe sends its
' statements through ApplySQLArrayToDB and marks the table as saved only after that succeeds.
Imports Npgsql

Partial Class CurDataSet
    ''' <summary>
    ''' Fills T with the rows of SQL, reader field i going to column Columns(i). @cs is the current
    ''' school and @cy the current year code; @id is the extra value a query may need. The loaded
    ''' rows count as unchanged. A failure is announced unless Announce is False.
    ''' </summary>
    Friend Shared Function ReadTable(T As DataTable, SQL As String, Columns As String(), Optional Id As Long = 0, Optional Announce As Boolean = True) As Boolean
        ' The table is emptied before the connection is tried, so a failed read never leaves the
        ' previous contents behind; rows read before an error stay in the table in Added state,
        ' because AcceptChanges is then skipped.
        T.Clear()
        ' A new connection is made for each call and opened inside the Try, so an unreachable
        ' server ends in the Catch and the function returns False instead of throwing.
        Dim Connection As New NpgsqlConnection(PostgreConnection())
        Try
            Connection.Open()
            Using Command As New NpgsqlCommand(SQL, Connection)
                ' All three parameters are bound on every command, whichever of them the SQL
                ' actually names; @id is 0 unless the caller passes Id.
                Command.Parameters.AddWithValue("cs", My.MySettings.Default.CodeSchool)
                Command.Parameters.AddWithValue("cy", CodeOfTheYear())
                Command.Parameters.AddWithValue("id", Id)
                Using DR As NpgsqlDataReader = Command.ExecuteReader()
                    While DR.Read
                        Dim R As DataRow = T.NewRow
                        ' Reader field i goes into Columns(i), so the SELECT list and Columns must
                        ' match in count and order. Selecting a field twice (gn, gn) fills both
                        ' the working column and its Old copy.
                        For i As Integer = 0 To UBound(Columns)
                            R(Columns(i)) = DR(i)
                        Next
                        T.Rows.Add(R)
                    End While
                End Using
            End Using
            ' Marking the loaded rows Unchanged means the RowState tests in the save code see only
            ' edits made afterwards.
            T.AcceptChanges()
            Connection.Dispose()
            Connection.Close()
            Return True
        Catch ex As Exception
            ' SetByCompID passes Announce False, so a failed connection there returns False
            ' without a message box.
            If Announce Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Connection.Dispose()
            Connection.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A text value for SQL: quoted, with ' doubled.
    ''' </summary>
    Friend Shared Function TextToSQL(S As Object) As String
        ' DBNull and Nothing both become '' (empty text, not NULL). Otherwise every ' is doubled
        ' inside the quotes, so O'Neil becomes 'O''Neil'.
        If IsDBNull(S) OrElse IsNothing(S) Then Return "''"
        Return "'" & Replace(S, "'", "''") & "'"
    End Function

    ''' <summary>
    ''' A number for SQL, with a dot whatever the culture.
    ''' </summary>
    Friend Shared Function NumberToSQL(N As Single) As String
        ' The value is rounded to two places before the culture's decimal comma is swapped for a
        ' dot. For example, 1.333 printed as "1,33" becomes "1.33".
        Return Replace(Math.Round(N, 2).ToString, ",", ".")
    End Function

    ''' <summary>
    ''' Codes and Texts are paired by index into the first two columns. Texts needs at least as many
    ''' entries as Codes. The rows are left in Added state.
    ''' </summary>
    Friend Shared Sub FillList(T As DataTable, Codes As Integer(), Texts As String())
        T.Clear()
        For i As Integer = 0 To UBound(Codes)
            T.Rows.Add(Codes(i), Texts(i))
        Next
    End Sub

    Partial Class SchoolGroupsDataTable
        Public Sub SetMe()
            ' gn and nick are read twice so that GNOld and NickOld keep the loaded values.
            ReadTable(Me, "SELECT cg, gn, gn, nick, nick, tog, csp, cy FROM schoolgroups WHERE cs = @cs AND cy = @cy ORDER BY cg;",
                      {"CG", "GN", "GNOld", "Nick", "NickOld", "TOG", "CSP", "CY"})
            For Each R As SchoolGroupsRow In Me
                ' Val reads only the leading number of the class name, so "10А" gives P = 10 and a
                ' name without leading digits gives 0. ChangeThroughTheYearForm sorts its classes
                ' by "P, GN".
                R.P = Val(R.GN)
            Next
            ' A second AcceptChanges keeps the computed P from counting as an edit.
            AcceptChanges()
        End Sub

        ''' <summary>
        ''' Each class gets the last count recorded on or before the working date, or 0.
        ''' </summary>
        Public Sub SetNC(schoolGroupnos As schoolGroupnosDataTable)
            ' The date is built by hand as #month/day/year#, the order DataTable expressions
            ' expect whatever the culture.
            Dim D As String = "#" & My.MySettings.Default.DayOn.Month & "/" & My.MySettings.Default.DayOn.Day & "/" & My.MySettings.Default.DayOn.Year & "#"
            For Each R As SchoolGroupsRow In Me
                ' Sorting by DayOn makes N.Last the newest count dated on or before the working
                ' date. Counts dated after it are never seen, so a class whose only count is later
                ' gets 0.
                Dim N() As schoolGroupnosRow = schoolGroupnos.Select("CG =" & R.CG & " AND DayOn <=" & D, "DayOn")
                If N.Length > 0 Then
                    R.NC = N.Last.NC : R.NC1 = N.Last.NC1 : R.NC2 = N.Last.NC2
                Else
                    R.NC = 0 : R.NC1 = 0 : R.NC2 = 0
                End If
                ' The Old copies let ChangesToSQLArray write counts only for classes whose counts
                ' were actually edited.
                R.NCOld = R.NC : R.NC1Old = R.NC1 : R.NC2Old = R.NC2
            Next
            AcceptChanges()
        End Sub

        ''' <summary>
        ''' Each class gets its class teacher on the working date: the last appointment on or before
        ''' it, if that teacher is in the list; otherwise 0.
        ''' </summary>
        Public Sub SetKlRuk(KlRuk As KlRukDataTable, ListOfTeachers As ListOfTeachersDataTable)
            Dim D As String = "#" & My.MySettings.Default.DayOn.Month & "/" & My.MySettings.Default.DayOn.Day & "/" & My.MySettings.Default.DayOn.Year & "#"
            For Each R As SchoolGroupsRow In Me
                ' As in SetNC, K.Last is the newest appointment not after the working date.
                Dim K() As KlRukRow = KlRuk.Select("CG =" & R.CG & " AND DayOn <=" & D, "DayOn")
                R.CT1 = 0
                If K.Length > 0 Then
                    ' ListOfTeachers must already be filled for the same date. A teacher missing
                    ' from it, such as one no longer employed, leaves CT1 at 0.
                    If Not IsNothing(ListOfTeachers.FindByCT1(K.Last.CT1)) Then R.CT1 = K.Last.CT1
                End If
                R.CT1Old = R.CT1
            Next
            AcceptChanges()
        End Sub

        ''' <summary>
        ''' One INSERT ... RETURNING cg per new class (temporary negative CG); Deb gets their
        ''' temporary keys in the same order.
        ''' </summary>
        Public Function InsertToSQLArray(ByRef Deb() As Integer) As String()
            Dim Q() As String = {}
            ' New classes carry negative temporary CG values; CY 0 rows are excluded here. The
            ' statements and the Deb keys are appended in the same CG DESC order (-1, -2, ...), so
            ' the cg returned by statement i belongs to the class with Deb(i).
            For Each R As SchoolGroupsRow In Me.Select("CG <0 AND CY >0", "CG DESC")
                Q = Q.Append("INSERT INTO schoolgroups (cs, cy, gn, nick, tog, csp) VALUES (" & My.MySettings.Default.CodeSchool & ", " & R.CY & ", " &
                             TextToSQL(R("GN")) & ", " & TextToSQL(R("Nick")) & ", " & R.TOG & ", " & R.CSP & ") RETURNING cg;").ToArray
                ' Deb is ByRef and only appended to, so keys already in it stay in front of these.
                Deb = Deb.Append(R.CG).ToArray
            Next
            Return Q
        End Function

        ''' <summary>
        ''' Changed classes are updated (CY 0 deletes); changed pupil counts go to schoolgroupnos and
        ''' a changed class teacher to klruk, both from the working date.
        ''' </summary>
        Public Function ChangesToSQLArray(schoolGroupnos As schoolGroupnosDataTable) As String()
            Dim Q() As String = {}
            Dim D As String = DateToSQL(My.MySettings.Default.DayOn)
            For Each R As SchoolGroupsRow In Me
                ' Rows with negative CG are left to InsertToSQLArray; unchanged rows produce
                ' nothing.
                If R.RowState = DataRowState.Unchanged Or R.CG < 0 Then Continue For
                ' An Added row with a real CG gets no UPDATE, but its counts are always written.
                Dim IsNew As Boolean = (R.RowState = DataRowState.Added)
                If Not IsNew Then
                    Q = Q.Append("UPDATE schoolgroups SET gn =" & TextToSQL(R("GN")) & ", nick =" & TextToSQL(R("Nick")) & ", tog =" & R.TOG &
                                 ", csp =" & R.CSP & ", cy =" & R.CY & " WHERE cg =" & R.CG & ";").ToArray
                End If
                If IsNew Or R.NC <> R.NCOld Or R.NC1 <> R.NC1Old Or R.NC2 <> R.NC2Old Then
                    ' Deleting the row dated on the working date first means a second save on the
                    ' same day replaces that row. Rows with other dates remain, and SetNC picks
                    ' the newest of them.
                    Q = Q.Append("DELETE FROM schoolgroupnos WHERE cg =" & R.CG & " AND dayon =" & D & ";").ToArray
                    Q = Q.Append("INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (" & R.CG & ", " & D & ", " & R.NC & ", " & R.NC1 & ", " & R.NC2 & ");").ToArray
                End If
                If R.CT1 <> R.CT1Old Then
                    ' Same delete-then-insert rule for the class teacher, keyed by class and
                    ' working date.
                    Q = Q.Append("DELETE FROM klruk WHERE cg =" & R.CG & " AND dayon =" & D & ";").ToArray
                    Q = Q.Append("INSERT INTO klruk (ct1, cg, dayon) VALUES (" & R.CT1 & ", " & R.CG & ", " & D & ");").ToArray
                End If
            Next
            Return Q
        End Function
    End Class

    Partial Class schoolGroupnosDataTable
        Public Sub SetMe()
            ReadTable(Me, "SELECT n.cg, n.dayon, n.nc, n.nc1, n.nc2 FROM schoolgroupnos n JOIN schoolgroups g ON g.cg = n.cg WHERE g.cs = @cs;",
                      {"CG", "DayOn", "NC", "NC1", "NC2"})
        End Sub
    End Class

    Partial Class KlRukDataTable
        Public Sub SetMe()
            ReadTable(Me, "SELECT k.ct1, k.cg, k.dayon FROM klruk k JOIN schoolgroups g ON g.cg = k.cg WHERE g.cs = @cs;", {"CT1", "CG", "DayOn"})
        End Sub
    End Class

    Partial Class Tarif1DataTable
        Public Sub SetMe()
            ' fio, dayon and dayoff are read twice to fill the Old columns used by
            ' ChangesToSQLArray.
            ReadTable(Me, "SELECT ct1, fio, dayon, dayoff, fio, dayon, dayoff FROM tarif1 WHERE cs = @cs;",
                      {"CT1", "FIO", "DayOn", "DayOff", "FIOOld", "DayOnOld", "DayOffOld"})
        End Sub

        ''' <summary>
        ''' New staff (negative CT1) are inserted; those whose name or dates changed are updated.
        ''' </summary>
        Public Function ChangesToSQLArray() As String()
            Dim Q() As String = {}
            For Each R As Tarif1Row In Me
                ' Deleted rows are skipped before any field is read, since a deleted row's current
                ' values can't be read; no DELETE is built for them.
                If R.RowState = DataRowState.Deleted Then Continue For
                ' A negative CT1 marks staff not yet in the database; the database assigns the
                ' real key.
                If R.CT1 < 0 Then
                    Q = Q.Append("INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (" & My.MySettings.Default.CodeSchool & ", " & TextToSQL(R.FIO) & ", " &
                                 DateToSQL(R.DayOn) & ", " & DateToSQL(R.DayOff) & ");").ToArray
                ElseIf R.IsFIOOldNull OrElse R.FIO <> R.FIOOld OrElse R.DayOn <> R("DayOnOld") OrElse R.DayOff <> R("DayOffOld") Then
                    Q = Q.Append("UPDATE tarif1 SET fio =" & TextToSQL(R.FIO) & ", dayon =" & DateToSQL(R.DayOn) & ", dayoff =" & DateToSQL(R.DayOff) &
                                 " WHERE ct1 =" & R.CT1 & ";").ToArray
                End If
            Next
            Return Q
        End Function

        ''' <summary>
        ''' "Фамилия И.О." of a member of staff; "вакансия" for 0 or someone not in the list.
        ''' </summary>
        Public Function FIOShort(CT1 As Integer) As String
            Dim R As Tarif1Row = FindByCT1(CT1)
            ' 0 and codes missing from the table both give "вакансия".
            If IsNothing(R) Then Return "вакансия"
            ' Splitting on single spaces and dropping the empty pieces absorbs repeated spaces, so
            ' "Surname  First Middle" becomes "Surname F.M.".
            Dim W() As String = Split(Trim(R.FIO), " ").Where(Function(X) X <> "").ToArray
            ' A one-word name is returned as it is, without initials.
            If W.Length < 2 Then Return Trim(R.FIO)
            Return W(0) & " " & String.Join("", W.Skip(1).Select(Function(X) Left(X, 1) & "."))
        End Function
    End Class

    Partial Class ListOfTeachersDataTable
        ''' <summary>
        ''' Staff employed on the working date, by name, after a "---" entry for no teacher (0).
        ''' </summary>
        Public Sub SetMe(T1 As Tarif1DataTable)
            Clear()
            ' The "---" entry with code 0 comes first, so choosing it means no teacher. The staff
            ' follow, filtered by CurrentDateFilter() and sorted by FIO.
            Rows.Add(0, "---")
            For Each R As Tarif1Row In T1.Select(CurrentDateFilter(), "FIO")
                Rows.Add(R.CT1, R.FIO)
            Next
        End Sub
    End Class

    Partial Class SchoolPartsDataTable
        ''' <summary>
        ''' The school's divisions, plus the row CSP 0 that stands for all of them.
        ''' </summary>
        Public Sub SetMe()
            ' The table is read from shoolparts as named there. The CSP 0 row is added afterwards
            ' with colour 0, 0, 0 and accepted, so it never counts as a change.
            ReadTable(Me, "SELECT csp, fullname, shortname, fullname, shortname, r, g, b FROM shoolparts WHERE cs = @cs;",
                      {"CSP", "FullName", "ShortName", "FullNameOld", "ShortNameOld", "R", "G", "B"})
            Rows.Add(0, "Все структурные подразделения", " все", "", "", 0, 0, 0)
            AcceptChanges()
        End Sub

        Public Function ChangesToSQLArray() As String()
            Dim Q() As String = {}
            For Each R As SchoolPartsRow In Me
                ' Deleted rows are skipped before their fields are read, and CSP 0 is skipped
                ' because it exists only in memory. Negative CSP rows are inserted, and only
                ' Modified rows are updated.
                If R.RowState = DataRowState.Deleted OrElse R.CSP = 0 Then Continue For
                If R.CSP < 0 Then
                    Q = Q.Append("INSERT INTO shoolparts (cs, fullname, shortname, r, g, b) VALUES (" & My.MySettings.Default.CodeSchool & ", " &
                                 TextToSQL(R.FullName) & ", " & TextToSQL(R.ShortName) & ", " & R.R & ", " & R.G & ", " & R.B & ");").ToArray
                ElseIf R.RowState = DataRowState.Modified Then
                    Q = Q.Append("UPDATE shoolparts SET fullname =" & TextToSQL(R.FullName) & ", shortname =" & TextToSQL(R.ShortName) &
                                 ", r =" & R.R & ", g =" & R.G & ", b =" & R.B & " WHERE csp =" & R.CSP & ";").ToArray
                End If
            Next
            Return Q
        End Function

        ''' <summary>
        ''' The colour of the first division in CSPs; white when it is unknown or has no colour.
        ''' </summary>
        Public Function Get_CSP_Color(CSPs As Integer()) As Color
            ' An empty array, an unknown CSP and a colour of 0, 0, 0 all give white. The CSP 0 row
            ' therefore shows white, and so does a division set to pure black.
            If CSPs.Length > 0 Then
                Dim R As SchoolPartsRow = FindByCSP(CSPs(0))
                If Not IsNothing(R) Then
                    If R.R + R.G + R.B > 0 Then Return Color.FromArgb(R.R, R.G, R.B)
                End If
            End If
            Return Color.White
        End Function
    End Class

    Partial Class SPForSGDataTable
        Public Sub SetMe(SP As SchoolPartsDataTable)
            Clear()
            ' Every division is copied, including the CSP 0 "all divisions" row when SchoolParts
            ' was filled by its SetMe.
            For Each R As SchoolPartsRow In SP
                Rows.Add(R.CSP, R.ShortName)
            Next
        End Sub
    End Class

    Partial Class ParallelesDataTable
        Public Sub SetMe()
            FillList(Me, {-4, -3, -2, -1, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11},
                     {"Все параллели", "1-4 классы", "5-9 классы", "10-11 классы", "1 классы", "2 классы", "3 классы", "4 классы", "5 классы",
                      "6 классы", "7 классы", "8 классы", "9 классы", "10 классы", "11 классы"})
        End Sub
    End Class

    Partial Class InterfaceFlagDataTable
        Public Sub SetToAssignTOG()
            FillList(Me, {1, 2, 3}, {"Класс", "Надомник", "Индивидуал"})
        End Sub

        Public Sub SetToChoosePeople()
            ' The codes are listed as 1, 0, 2, so the list shows "working on the date" first.
            FillList(Me, {1, 0, 2}, {"Работают на дату", "Все сотрудники", "Все, кроме ошибочных дат"})
        End Sub

        Public Sub SetShowOrHide()
            FillList(Me, {1, 0}, {"Показать", "Скрыть"})
        End Sub

        Public Sub SetToSortSubjects()
            FillList(Me, {1, 2}, {"По алфавиту", "Как в плане по умолчанию"})
        End Sub
    End Class

    Partial Class InterfaceFlag1DataTable
        Public Sub SetToFilterTOG()
            FillList(Me, {0, 1, 2, 3}, {"Все группы", "Только классы", "Только надомники", "Только инд.прор."})
        End Sub
    End Class

    Partial Class PR1SubjectDataTable
        Public Sub SetMe()
            FillList(Me, {1, 2, 3, 4, 5, 6, 7, 8, 9, 300},
                     {"Русский язык и литературное чтение", "Родной язык и литературное чтение на родном языке", "Иностранный язык",
                      "Математика и информатика", "Обществознание и естествознание (окружающий мир)", "Основы религиозных культур и светской этики",
                      "Искусство", "Технология", "Физическая культура", "---"})
        End Sub
    End Class

    Partial Class PR5SubjectDataTable
        Public Sub SetMe()
            FillList(Me, {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 300},
                     {"Русский язык и литература", "Родной язык и родная литература", "Иностранные языки", "Математика и информатика",
                      "Общественно-научные предметы", "Основы духовно-нравственной культуры народов России", "Естественно-научные предметы",
                      "Искусство", "Технология", "Физическая культура и основы безопасности", "---"})
        End Sub
    End Class

    Partial Class PR10SubjectDataTable
        Public Sub SetMe()
            FillList(Me, {1, 2, 3, 4, 5, 6, 7, 300},
                     {"Русский язык и литература", "Родной язык и родная литература", "Иностранные языки", "Математика и информатика",
                      "Общественно-научные предметы", "Естественно-научные предметы", "Физическая культура и основы безопасности", "---"})
        End Sub
    End Class

    Partial Class DefaultCurDataTable
        Public Sub SetMe()
            ' KL is "kl1, kl2, ..., kl11" and is used twice in the SELECT.
            Dim KL As String = String.Join(", ", Enumerable.Range(1, 11).Select(Function(i) "kl" & i))
            Dim Cols As String() = {"CP", "Pri", "OLDPri", "PR1", "PR5", "PR10", "PartOfCur", "H_S_Flag"}
            ' There are 8 names, then KL1 to KL11, then OLD1 to OLD11, 30 columns in all. This
            ' matches the 30 fields selected, with pri read a second time into OLDPri.
            Cols = Cols.Concat(Enumerable.Range(1, 11).Select(Function(i) "KL" & i)).Concat(Enumerable.Range(1, 11).Select(Function(i) "OLD" & i)).ToArray
            ReadTable(Me, "SELECT cp, pri, pri, pr1, pr5, pr10, partofcur, h_s_flag, " & KL & ", " & KL & " FROM default_cur WHERE cs = @cs;", Cols)
            For Each R As DefaultCurRow In Me
                ' Every loaded subject starts as IsNewSubject 0, and AcceptChanges keeps that
                ' assignment from counting as an edit.
                R.IsNewSubject = 0
            Next
            AcceptChanges()
        End Sub

        ''' <summary>
        ''' Writes new subjects (IsNewSubject 1), removes deleted ones (2) and updates the changed
        ''' rest. Returns whether the database took it.
        ''' </summary>
        Public Function SaveMe() As Boolean
            Dim Q() As String = {}
            For Each R As DefaultCurRow In Me
                ' The eleven hour columns are formatted for every row, and each needs a numeric
                ' value for NumberToSQL.
                Dim KL As String() = Enumerable.Range(1, 11).Select(Function(i) NumberToSQL(R("KL" & i))).ToArray
                ' The value 2 is tested before 1, so a row marked 2 is only deleted, never
                ' inserted.
                If R.IsNewSubject = 2 Then
                    Q = Q.Append("DELETE FROM default_cur WHERE cs =" & My.MySettings.Default.CodeSchool & " AND cp =" & R.CP & ";").ToArray
                ElseIf R.IsNewSubject = 1 Then
                    Q = Q.Append("INSERT INTO default_cur (cs, cp, pri, pr1, pr5, pr10, partofcur, h_s_flag, " &
                                 String.Join(", ", Enumerable.Range(1, 11).Select(Function(i) "kl" & i)) & ") VALUES (" &
                                 My.MySettings.Default.CodeSchool & ", " & R.CP & ", " & R.Pri & ", " & R.PR1 & ", " & R.PR5 & ", " & R.PR10 & ", " &
                                 R.PartOfCur & ", " & R.H_S_Flag & ", " & String.Join(", ", KL) & ");").ToArray
                ElseIf R.RowState <> DataRowState.Unchanged Then
                    Q = Q.Append("UPDATE default_cur SET pri =" & R.Pri & ", pr1 =" & R.PR1 & ", pr5 =" & R.PR5 & ", pr10 =" & R.PR10 &
                                 ", partofcur =" & R.PartOfCur & ", h_s_flag =" & R.H_S_Flag & ", " &
                                 String.Join(", ", Enumerable.Range(1, 11).Select(Function(i) "kl" & i & " =" & KL(i - 1))) &
                                 " WHERE cs =" & My.MySettings.Default.CodeSchool & " AND cp =" & R.CP & ";").ToArray
                End If
            Next
            ' On failure nothing in the table is reset, so the same edits can be saved again.
            If Not ApplySQLArrayToDB(Q, False, True) Then Return False
            ' The rows marked 2 are removed from the table only after the database has accepted
            ' their DELETE.
            For Each R As DefaultCurRow In Me.Select("IsNewSubject =2")
                R.Delete()
            Next
            ' Select("") returns the current rows only, so the rows deleted just above are not
            ' touched here.
            For Each R As DefaultCurRow In Me.Select("")
                R.IsNewSubject = 0
                R.OLDPri = R.Pri
                For i As Integer = 1 To 11
                    R("OLD" & i) = R("KL" & i)
                Next
            Next
            ' AcceptChanges makes the deletions final and leaves every remaining row Unchanged.
            AcceptChanges()
            Return True
        End Function
    End Class

    Partial Class FamiliesKeyDataTable
        Public Sub SetMe()
            ReadTable(Me, "SELECT cf, cs, cy, isdeleted FROM familieskey WHERE cs = @cs AND cy = @cy;", {"CF", "CS", "CY", "IsDeleted"})
        End Sub
    End Class

    Partial Class FamiliesDataTable
        Public Sub SetMe()
            ' Families are limited to the school and year through familieskey.
            ReadTable(Me, "SELECT f.cf, f.cg, f.isdeleted FROM families f JOIN familieskey k ON k.cf = f.cf WHERE k.cs = @cs AND k.cy = @cy;",
                      {"CF", "CG", "IsDeleted"})
        End Sub
    End Class

    Partial Class FamilyTimesheetDataTable
        Public Sub SetMe()
            ' Loads are limited to the school and year through familieskey, like Families.
            ReadTable(Me, "SELECT t.ct2, t.cf, t.cp, t.w, t.x, t.y, t.isdeleted FROM familytimesheet t JOIN familieskey k ON k.cf = t.cf WHERE k.cs = @cs AND k.cy = @cy;",
                      {"CT2", "CF", "CP", "W", "X", "Y", "IsDeleted"})
        End Sub
    End Class

    ' The children of a load: the loads of the current school and year.
    Private Const LoadsOfTheYear As String = " JOIN familytimesheet t ON t.ct2 = c.ct2 JOIN familieskey k ON k.cf = t.cf WHERE k.cs = @cs AND k.cy = @cy;"

    Partial Class Family_HDataTable
        Public Sub SetMe()
            ' The child table is aliased c so that LoadsOfTheYear can complete the query, joining
            ' through the load and its family to the school and year.
            ReadTable(Me, "SELECT c.cfh, c.ct2, c.h, c.dayon, c.dayoff, c.dayon, c.dayoff FROM family_h c" & LoadsOfTheYear,
                      {"CFH", "CT2", "H", "DayOn", "DayOff", "DayOnOld", "DayOffOld"})
        End Sub
    End Class

    Partial Class family_ct1DataTable
        Public Sub SetMe()
            ReadTable(Me, "SELECT c.cf1, c.ct2, c.ct1, c.dayon, c.dayoff, c.dayon, c.dayoff FROM family_ct1 c" & LoadsOfTheYear,
                      {"CF1", "CT2", "CT1", "DayOn", "DayOff", "DayOnOld", "DayOffOld"})
        End Sub
    End Class

    Partial Class family_ncDataTable
        Public Sub SetMe()
            ' The dates and counts are each read twice to fill their Old columns.
            ReadTable(Me, "SELECT c.cfn, c.ct2, c.nc, c.nc1, c.nc2, c.dayon, c.dayoff, c.dayon, c.dayoff, c.nc, c.nc1, c.nc2 FROM family_nc c" & LoadsOfTheYear,
                      {"CFN", "CT2", "NC", "NC1", "NC2", "DayOn", "DayOff", "DayOnOld", "DayOffOld", "NCOld", "NC1Old", "NC2Old"})
        End Sub
    End Class

    Partial Class NotificationBotDataTable
        ''' <summary>
        ''' The footer lines of the notices, B 1 to 8; a line the school has not saved yet is shown.
        ''' </summary>
        Public Sub SetMe()
            ' v is read twice so that OldV keeps the loaded value.
            ReadTable(Me, "SELECT rid, b, bottext, v, v FROM notificationbottom WHERE cs = @cs;", {"RID", "B", "BotText", "V", "OldV"})
            Dim Texts As String() = {"Строка о нагрузке на учебный год", "Строка о нагрузке", "Строка об ознакомлении", "Строка о согласии",
                                     "Строка о возражениях", "Строка о дате", "Подписант от лица школы", "Строка о классном руководстве"}
            For B As Integer = 1 To 8
                ' Each line from 1 to 8 that the school has no saved row for is added with RID 0,
                ' its default text and V 1. These rows stay Added, so the next SaveMe writes them.
                If IsNothing(FindByB(B)) Then Rows.Add(0, B, Texts(B - 1), 1, 1)
            Next
        End Sub

        ''' <summary>
        ''' Saves the lines that are new or changed.
        ''' </summary>
        Public Function SaveMe() As Boolean
            Dim Q() As String = {}
            For Each R As NotificationBotRow In Me
                If R.RowState = DataRowState.Unchanged Then Continue For
                ' The delete-then-insert pair works whether or not line B already exists in the
                ' database.
                Q = Q.Append("DELETE FROM notificationbottom WHERE cs =" & My.MySettings.Default.CodeSchool & " AND b =" & R.B & ";").ToArray
                Q = Q.Append("INSERT INTO notificationbottom (cs, b, bottext, v) VALUES (" & My.MySettings.Default.CodeSchool & ", " & R.B & ", " &
                             TextToSQL(R("BotText")) & ", " & R.V & ");").ToArray
            Next
            ' OldV and RowState are reset only after the database has accepted all the statements.
            If Not ApplySQLArrayToDB(Q, False, True) Then Return False
            For Each R As NotificationBotRow In Me
                R.OldV = R.V
            Next
            AcceptChanges()
            Return True
        End Function
    End Class

    Partial Class TheShoolDataTable
        ''' <summary>
        ''' The users this computer is bound to, with their schools. False only when the server
        ''' can't be reached.
        ''' </summary>
        Public Function SetByCompID() As Boolean
            Dim User As New UserClass
            ' The computer id is bound as @id from DriveSerialNumber, and Announce False keeps an
            ' unreachable server silent so the caller can act on the False result.
            Return ReadTable(Me, "SELECT u.cs, u.uid, s.schoolname, u.un, u.thepass, u.dayon FROM usercomps c JOIN users u ON u.uid = c.uid " &
                             "JOIN schools s ON s.cs = u.cs WHERE c.compid = @id;", {"CS", "UID", "SchoolName", "UN", "ThePass", "DayOn"}, User.DriveSerialNumber, False)
        End Function
    End Class

    Partial Class AllUsersDataTable
        Public Sub SetMe()
            ReadTable(Me, "SELECT u.uid, u.cs, u.un, u.thepass, s.schoolname FROM users u JOIN schools s ON s.cs = u.cs;", {"UID", "CS", "UN", "ThePass", "SchoolName"})
        End Sub
    End Class

    Partial Class AllSchoolsDataTable
        Public Sub SetMe()
            ReadTable(Me, "SELECT cs, schoolname FROM schools;", {"CS", "SchoolName"})
        End Sub
    End Class
End Class
