' Finds the families that overlap a selection of groups and subjects, lists or clears them, builds
' SQL text for family hour, count and teacher rows, and fills a default curriculum for empty group
' columns. It also folds a teacher timesheet table back into family_ct1 rows and handles sorting,
' dialogs and highlight buttons. All the work goes through the shared CurDataSet tables, the
' CURDataTable grid source and My.MySettings. Parent rows are added before their child rows, and
' child rows copy the parent's key after the parent is added. CrossingFamilies feeds both
' CrossSections and ClearCrossSections.
Imports Npgsql
Imports NpgsqlTypes

Partial Public Class CurriculaForm
    Inherits System.Windows.Forms.Form

#Region "Безполезная функция"
    ''' <summary>
    ''' Marks each family that overlaps the given groups and subjects as deleted, except family CF
    ''' itself, and blanks its cells in the grid table. Only the IsDeleted flags change, and the
    ''' rows stay in their tables.
    ''' </summary>
    Private Sub ClearCrossSections(CGS As Integer(), CPS As Integer(), CF As Integer)
        'цel' - очистить ячейки в базе и т.д. от данных пересекающихся классов
        Dim LFC As Integer() = CrossingFamilies(CGS, CPS, CF) 'Семейства которые пересекаются
        For Each CFK In LFC
            ' Read before the rows are marked deleted, so it still holds the family's cells.
            Dim FC As New FamilyClass(CFK, CurDataSet)
            Dim FamKRow As CurDataSet.FamiliesKeyRow = CurDataSet.FamiliesKey.FindByCF(CFK)
            ' When the key row is missing the flags are skipped, but the family's grid cells are
            ' still cleared below.
            If Not IsNothing(FamKRow) Then
                FamKRow.IsDeleted = 1
                Dim FRows As DataRow() = CurDataSet.Families.Select("CF =" & CFK)
                For Each FR As CurDataSet.FamiliesRow In FRows
                    FR.IsDeleted = 1
                Next
                For Each FTRow As CurDataSet.FamilyTimesheetRow In CurDataSet.FamilyTimesheet.Select("CF =" & CFK)
                    FTRow.IsDeleted = 1
                Next
            End If
            ClearAllInFamily(FC)
        Next
    End Sub
    ''' <summary>
    ''' Blanks the cells of the family's groups for each subject in the family. A subject whose CP
    ''' matches zero rows or several rows is left alone, and a group with no CG_ column in the grid
    ''' is skipped, so a missing column never throws.
    ''' </summary>
    Private Sub ClearAllInFamily(FC As FamilyClass)
        'цель - очистить таблицу учебного плана связанную с данным семейством
        Dim LCols As String() = (From X In CURDataTable.Columns Select CType(X, DataColumn).ColumnName).ToArray
        For Each CPSU In FC.CPS
            Dim Rows As DataRow() = CURDataTable.Select("CP =" & CPSU)
            If Rows.Length = 1 Then
                'Только если ровно одна строчка
                For Each CGS In FC.CGS
                    If Array.IndexOf(LCols, "CG_" & CGS) > -1 Then
                        Rows(0)("CG_" & CGS) = "" 'Очистили
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns one text for each overlapping family (CF excluded) that has at least one group and
    ''' one subject. The text holds the group names joined by ", ", then one line per subject,
    ''' sorted and joined by line feeds. Example: groups 5А and 5Б with subjects Math and Art give
    ''' "5А, 5Б Art" and "5А, 5Б Math" on two lines. Families without groups or subjects add
    ''' nothing, so the result can be empty.
    ''' </summary>
    Public Function CrossSections(CGS As Integer(), CPS As Integer(), CF As Integer) As String()
        'Цель - Посчитать классы, которые пересекаются с классами указанными в CGS - то - есть только по X 
        '     - Также CF - чтобы не включать его – ибо идёт заполнение для него.
        Dim LFC As Integer() = CrossingFamilies(CGS, CPS, CF) 'Семейства которые пересекаются
        Dim R As String() = {}
        For Each FamCross In LFC
            Dim X As New FamilyClass(FamCross, CurDataSet)
            If X.CGS.Length > 0 And X.CPS.Length > 0 Then
                'Разобраться по X (CP или по CCP в момент работы с таблицей)
                Dim A As String = CurDataSet.SchoolGroups.FindByCG(X.CGS(0)).GN
                For CGC = 1 To UBound(X.CGS)
                    A = A & ", " & CurDataSet.SchoolGroups.FindByCG(X.CGS(CGC)).GN
                Next
                Dim LSL As String() = {}
                For CPSI = 0 To UBound(X.CPS)
                    LSL = LSL.Append(A & " " & AllSubjects.FindByCP(X.CPS(CPSI)).SubjectName).ToArray
                Next
                ' Union with an empty array drops duplicate lines, so a subject listed twice in
                ' the family shows once.
                LSL = LSL.Union({}).ToArray
                Array.Sort(LSL)
                ' LSL always has at least one entry here because X.CPS is not empty.
                Dim AA As String = LSL(0)
                For CS = 1 To UBound(LSL)
                    AA = AA & vbLf & LSL(CS)
                Next
                R = R.Append(AA).ToArray
            End If
        Next

        Return R
    End Function
    ''' <summary>
    ''' Tries every pair of group and subject and collects the family code that FamilyClass gives
    ''' for it. Code 0 means no family and is dropped, as is the caller's own CF. Example: groups
    ''' {3, 4} with subject {10}, where both pairs belong to family 7, return {7}.
    ''' </summary>
    Private Function CrossingFamilies(CGS As Integer(), CPS As Integer(), CF As Integer) As Integer()
        'цель - узнать кодf (CF) пересекающихся семейств от CGS 
        'в - массив кодов классов, которые пересекаются
        'вх - массив кодов классов с которыми вычисляется пересечение
        Dim LG As Integer() = {} 'Счётчик или что-то типо того
        For Each CSS In CGS
            For Each Subj In CPS
                Dim ChFam As New FamilyClass(CSS, Subj, CurDataSet)
                If Not ChFam.CF = 0 Then
                    If Not ChFam.CF = CF Then
                        LG = LG.Append(ChFam.CF).ToArray
                    End If
                End If
            Next
        Next
        ' Union with an empty array keeps the first occurrence of each code, in order, and drops
        ' repeats, since one family can cover several pairs.
        LG = LG.Union({}).ToArray

        Return LG
    End Function
#End Region

    ''' <summary>
    ''' Builds the SQL text that rewrites the hours and period of one family_h row, found by its key
    ''' cfh. The values are concatenated into the text, not passed as parameters.
    ''' </summary>
    Private Function UpdateString(xRH As CurDataSet.Family_HRow) As String
        Dim R As String = "UPDATE family_h SET " &
            "h =" & Replace(xRH.H.ToString, ",", ".")
        R = R & ", dayon =" & DateToSQL(xRH.DayOn)
        R = R & ", dayoff =" & DateToSQL(xRH.DayOff)

        R = R & " WHERE cfh =" & xRH.CFH & ";"

        Return R
    End Function
    ''' <summary>
    ''' Same pattern for family_nc, keyed by cfn; the three counts are written as their plain
    ''' ToString text.
    ''' </summary>
    Private Function UpdateString(xNC As CurDataSet.family_ncRow) As String
        Dim R As String = "UPDATE family_nc SET nc=" & xNC.NC
        R = R & ", nc1=" & xNC.NC1
        R = R & ", nc2=" & xNC.NC2
        R = R & ", dayon =" & DateToSQL(xNC.DayOn)
        R = R & ", dayoff =" & DateToSQL(xNC.DayOff)

        R = R & " WHERE cfn =" & xNC.CFN & ";"

        Return R
    End Function
    ''' <summary>
    ''' Same pattern for family_ct1, keyed by cf1, setting the linked ct1 and the period.
    ''' </summary>
    Private Function UpdateString(xT1 As CurDataSet.family_ct1Row) As String
        Dim R As String = "UPDATE family_ct1 SET " &
            "ct1=" & xT1.CT1
        R = R & ", dayon =" & DateToSQL(xT1.DayOn)
        R = R & ", dayoff =" & DateToSQL(xT1.DayOff)

        R = R & " WHERE cf1 =" & xT1.CF1 & ";"

        Return R
    End Function
    ''' <summary>
    ''' Builds the INSERT for a new family_h row; the key column is not in the column list. Hours
    ''' are rounded to two places before the comma-to-dot swap, so 1.333 is written as 1.33.
    ''' </summary>
    Private Function InsertString(FH As CurDataSet.Family_HRow) As String
        Dim R As String = "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES ("
        R = R & FH.CT2 & ", " & Replace(Math.Round(FH.H, 2).ToString, ",", ".") & ", "
        'Здесь должно быть FH.H!!!!!
        R = R & DateToSQL(FH.DayOn) & ", " & DateToSQL(FH.DayOff) & ");"

        Return R
    End Function
    ''' <summary>
    ''' INSERT that links a ct2 to a ct1 for a period.
    ''' </summary>
    Private Function InsertString(FT1 As CurDataSet.family_ct1Row) As String
        Dim R As String = "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES ("
        R = R & FT1.CT2 & ", " & FT1.CT1 & ", "
        R = R & DateToSQL(FT1.DayOn) & ", " & DateToSQL(FT1.DayOff) & ");"

        Return R
    End Function
    ''' <summary>
    ''' INSERT of the three counts for a ct2 over a period.
    ''' </summary>
    Private Function InsertString(FNC As CurDataSet.family_ncRow) As String
        Dim R As String = "INSERT INTO family_nc (ct2, nc, nc1, nc2, dayon, dayoff) VALUES ("
        R = R & FNC.CT2 & ", " & FNC.NC & ", " & FNC.NC1 & ", " & FNC.NC2 & ", "
        R = R & DateToSQL(FNC.DayOn) & ", " & DateToSQL(FNC.DayOff) & ");"

        Return R
    End Function
    ''' <summary>
    ''' Creates default curriculum rows for each group column that NeedsToBeFilledByDefault reports
    ''' as empty. The parallel is the leading number of the group name read through Val, so "7Б"
    ''' gives 7; a name giving 0 or a number above 11 is skipped. For each subject with positive
    ''' hours in DefaultCur's KLn column it adds a FamiliesKey row, a Families row for the group, a
    ''' FamilyTimesheet row for the subject and a Family_H row with those hours, then publishes the
    ''' family.
    ''' </summary>
    Private Sub SetDefaultCurriculaSub()
        Dim SE As String() = NeedsToBeFilledByDefault()
        If SE.Length > 0 Then
            Dim CF As Integer() = {}
            CurDataSet.DefaultCur.SetMe() 'Заполняем таблицу с учебным планом по-умолчанию, чтобы ей пользоваться
            For Each Str As String In SE
                Dim CG As Integer = Val(Replace(Str, "CG_", ""))
                Dim CP As Integer = Val(CurDataSet.SchoolGroups.FindByCG(CG).GN)
                If (CP > 0) And (CP < 12) Then
                    Dim KL As String = "KL" & CP
                    ' For parallel 7 the filter reads "KL7 >0".
                    Dim RowsC As DataRow() = CurDataSet.DefaultCur.Select(KL & " >0")
                    For Each Row As CurDataSet.DefaultCurRow In RowsC
                        Dim NFam As CurDataSet.FamiliesKeyRow = CurDataSet.FamiliesKey.NewFamiliesKeyRow
                        NFam.CS = My.MySettings.Default.CodeSchool
                        NFam.CY = CodeOfTheYear()
                        CurDataSet.FamiliesKey.Rows.Add(NFam)
                        ' NFam.CF is read only after the row is added, so the child rows copy the
                        ' key the FamiliesKey row holds once it is in the table; FTS.CT2 is read
                        ' after adding FTS in the same way.
                        CF = CF.Append(NFam.CF).ToArray
                        Dim NFams As CurDataSet.FamiliesRow = CurDataSet.Families.NewFamiliesRow
                        NFams.CG = CG
                        NFams.CF = NFam.CF
                        CurDataSet.Families.Rows.Add(NFams)
                        Dim FTS As CurDataSet.FamilyTimesheetRow = CurDataSet.FamilyTimesheet.NewFamilyTimesheetRow
                        FTS.CF = NFam.CF
                        FTS.CP = Row.CP
                        FTS.W = 100
                        CurDataSet.FamilyTimesheet.Rows.Add(FTS)
                        Dim NFH As CurDataSet.Family_HRow = CurDataSet.Family_H.NewFamily_HRow
                        NFH.CT2 = FTS.CT2
                        NFH.H = Row(KL)
                        NFH.DayOn = My.MySettings.Default.DayOn
                        ' The hours period runs from DayOn to the day before the same date one
                        ' year later.
                        NFH.DayOff = NFH.DayOn.AddYears(1).AddDays(-1)
                        NFH.DayOnOld = New Date(1963, 01, 28)
                        NFH.DayOffOld = New Date(1963, 01, 28)

                        CurDataSet.Family_H.Rows.Add(NFH)
                        Dim FClass As New FamilyClass(CG, Row.CP, CurDataSet)
                        PulishAFamily(FClass)
                    Next
                End If
            Next
            ' Disabled only when at least one column needed filling; otherwise the menu item keeps
            ' its state.
            MenuStrip1.Items("SetDefaultCurricula").Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Returns the names of grid columns containing "CG_" whose group has TOG = 1 and whose cells
    ''' are DBNull, empty or whitespace in every row. One non-blank cell excludes the column. InStr
    ''' &gt; 0 matches "CG_" anywhere in the name, not only at the start.
    ''' </summary>
    Private Function NeedsToBeFilledByDefault() As String()
        'Цель - Выдаёт список колонок - классов, где нет нагрузки, и таких, которые требуется заполнить по умолчанию
        Dim LN As String() = (From X In CURDataTable.Columns Where InStr(CType(X, DataColumn).ColumnName, "CG_") > 0 Select CType(X, DataColumn).ColumnName).ToArray
        Dim R1 As String() = {}
        For Each Str As String In LN
            Dim CG As Integer = Val(Replace(Str, "CG_", ""))
            If CurDataSet.SchoolGroups.FindByCG(CG).TOG = 1 Then 'Если вкладка открыта (отображается учебный план для данного класса)
                Dim NeedToBeFilled As Boolean = True
                For Each RCur As DataRow In CURDataTable.Rows
                    Dim RMeet As String = ""
                    ' DBNull is turned into an empty string so that Trim works on every cell.
                    If Not IsDBNull(RCur(Str)) Then
                        RMeet = RCur(Str)
                    End If
                    If Not Trim(RMeet) = "" Then
                        'Если в ячейке есть какая-либо информация всё равно нет смысла заполнять по-умолчанию
                        NeedToBeFilled = False
                        Exit For
                    End If
                Next
                If NeedToBeFilled Then
                    R1 = R1.Append(Str).ToArray
                End If
            End If
        Next
        Return R1
    End Function
    ''' <summary>
    ''' Ignored while the form is still loading; after that the choice is stored in settings,
    ''' applied to the binding source and the grid repainted.
    ''' </summary>
    Private Sub ComboBox2_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedValueChanged
        If Not IsNothing(ComboBox2.SelectedValue) Then
            If IsNotLoadedYet Then
            Else
                My.MySettings.Default.TypeOfSubjectsSort = ComboBox2.SelectedValue
                SetSortOfSubjects()
                PaintInCurrentMode()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Value 1 sorts by subject name and any other value by the PriSort column. Nothing changes
    ''' until the binding source has a data source and a value is selected. Any exception while
    ''' sorting is discarded, so the previous order remains.
    ''' </summary>
    Private Sub SetSortOfSubjects()
        Try
            If Not IsNothing(CURBindingSource.DataSource) Then
                If Not IsNothing(ComboBox2.SelectedValue) Then
                    If ComboBox2.SelectedValue = 1 Then
                        CURBindingSource.Sort = "Subject"
                    Else
                        CURBindingSource.Sort = "PriSort"
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CurriculaDataGridView_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles CurriculaDataGridView.CellMouseUp
        If e.RowIndex < 0 Then
        Else
        End If
    End Sub
    ''' <summary>
    ''' Maps FilterCP to a range of parallels: -4 gives 1–11, -3 gives 1–4, -2 gives 5–9, -1 gives
    ''' 10–11, and any other value n gives n–n. The range goes into Parallel1 and Parallel2 before
    ''' the TeachersTimeSheet dialog opens, and the dialog's table is applied only if it sets UseMe.
    ''' </summary>
    Private Sub AllSubjectsShow()
        'Цель - Показать все предметы по выбранным параллелям, которые выбраны на панели. Произвести их расстановку по часам согласно заданному базой
        Dim NowPar As Integer() = {1, 1}
        If My.MySettings.Default.FilterCP = -4 Then
            NowPar = {1, 11}
        ElseIf My.MySettings.Default.FilterCP = -3 Then
            NowPar = {1, 4}
        ElseIf My.MySettings.Default.FilterCP = -2 Then
            NowPar = {5, 9}
        ElseIf My.MySettings.Default.FilterCP = -1 Then
            NowPar = {10, 11}
        Else
            NowPar = {My.MySettings.Default.FilterCP, My.MySettings.Default.FilterCP}
        End If
        My.MySettings.Default.Parallel1 = NowPar(0)
        My.MySettings.Default.Parallel2 = NowPar(1)
        Dim frm As New TeachersTimeSheet
        frm.ShowDialog()
        If frm.UseMe Then
            GetDataFromTeachersTimeSheetDataTable(frm.TeachersTimeSheetDataTable)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Collects the CP of each row whose Subject cell is selected; selections in other columns are
    ''' ignored. A row has one Subject cell, so each selected row adds its CP once.
    ''' </summary>
    Private Function ChoosenSubjectsCP() As Integer()
        Dim R As Integer() = {}
        For SC = 0 To CurriculaDataGridView.SelectedCells.Count - 1
            If CurriculaDataGridView.Columns(CurriculaDataGridView.SelectedCells(SC).ColumnIndex).Name = "Subject" Then
                R = R.Append(CInt(CurriculaDataGridView.Rows(CurriculaDataGridView.SelectedCells(SC).RowIndex).Cells("CP").Value)).ToArray
            End If
        Next
        Return R
    End Function

    ''' <summary>
    ''' Opens TeachersForm for the selected subjects and repaints after it closes; with no subject
    ''' selected it only shows a message asking the user to select some.
    ''' </summary>
    Private Sub CallAFewSubjects()
        Dim CPS As Integer() = ChoosenSubjectsCP()
        If CPS.Length > 0 Then
            Dim LC As String() = (From X In CurriculaDataGridView.Columns Where InStr(CType(X, DataGridViewColumn).Name, "CG_") = 1 Select CType(X, DataGridViewColumn).Name).ToArray
            Dim LC2 As String() = New String(UBound(LC)) {}
            For CS = 0 To UBound(LC)
                LC2(CS) = CurriculaDataGridView.Columns(LC(CS)).HeaderText
            Next
            Dim frm As New TeachersForm
            frm.InitMe(CPS) 'LC2 - класс глобальный
            frm.ShowDialog()
            PaintInCurrentMode()
        Else
            Dim SS As String = "Дорогой пользователь!"
            SS = SS & vbLf & vbLf & "Выделите мышкой один или несколько предметов, пожалуйста."
            MsgBox(SS, MsgBoxStyle.Information, My.MySettings.Default.ProjectNick)
        End If
    End Sub

#Region "Получение данных о часах учителей из DataTable "
    ''' <summary>
    ''' Walks the timesheet rows in DayOn order and, for each CT2_ column, turns the run of periods
    ''' into family_ct1 rows for that ct2 code. Position CT in the colon-separated CF1S and CT1S
    ''' lists is taken to match the CT-th CT2_ column. A new period closes the pending one on the
    ''' day before its own DayOn.
    ''' </summary>
    Public Sub GetDataFromTeachersTimeSheetDataTable(TeachersTimeSheetDataTable As DataTable)
        ' A table with no columns has nothing to apply.
        If Not TeachersTimeSheetDataTable.Columns.Count = 0 Then
            Dim RS As DataRow() = TeachersTimeSheetDataTable.Select("", "DayOn")
            Dim LCT As String() = (From X In TeachersTimeSheetDataTable.Columns Where InStr(CType(X, DataColumn).ColumnName, "CT2_") = 1 Select CType(X, DataColumn).ColumnName).ToArray
            ' State is reset for each column. OldCT1 is the pending family_ct1 key (0 when there
            ' is no existing row), OldCT2 the ct1 value to link, and OldDayOn the period's start.
            For CT = 0 To UBound(LCT)
                Dim CurCT As Integer = Val(Replace(LCT(CT), "CT2_", ""))
                Dim OldCT1 As Integer = 0
                Dim OldCT2 As Integer = 0
                Dim OldDayOn As Date = New Date(1, 1, 1)
                Dim OldDayOff As Date = New Date(1, 1, 1)
                For CS = 0 To UBound(RS)
                    ' Val turns each piece into a number, and a piece that is not numeric gives 0.
                    Dim NewCT1 As Integer() = (From X In Split(RS(CS)("CF1S"), ":") Select CInt(Val(X))).ToArray ' Срезаем и конвертим в массив чисел настоящий массив часов учителей
                    Dim NewCT2 As Integer() = (From X In Split(RS(CS)("CT1S"), ":") Select CInt(Val(X))).ToArray ' Срезаем и конвертим в массив чисел настоящий массив часов учеников
                    ' A zero pair means the column takes no part in this row, so the pending
                    ' period carries on unchanged.
                    If (NewCT1(CT) = 0) And (NewCT2(CT) = 0) Then
                        'Идёт обработка строки, в которой объединения не происходит, поэтому нужно её просто пропустить
                        'Никаких процедур с ней не проводим,
                    ElseIf (NewCT1(CT) = 0) And (NewCT2(CT) <> 0) Then
                        'Идёт обработка строки, в которой заканчивается период назначения учителя и после этой даты работает С часами - до конца года не-распределённый учитель
                        If Not OldCT1 = 0 Then
                            'То что должно выполняться постоянно.
                            CurDataSet.family_ct1.FindByCF1(OldCT1).DayOff = CDate(RS(CS)("DayOn")).AddDays(-1) ' Меняем дату окончания группы на день до сегодня
                            ' The existing row keeps its DayOn; it now ends the day before this
                            ' row and links to the pending value. The new value then becomes
                            ' pending with no existing row.
                            CurDataSet.family_ct1.FindByCF1(OldCT1).CT1 = OldCT2
                            OldCT1 = NewCT1(CT)
                            OldCT2 = NewCT2(CT)
                            OldDayOn = RS(CS)("DayOn")
                        Else
                            ' A pending new period is written before the next one starts.
                            If Not OldCT2 = 0 Then
                                Dim Rt1 As CurDataSet.family_ct1Row = CurDataSet.family_ct1.Newfamily_ct1Row
                                Rt1.CT2 = CurCT
                                Rt1.CT1 = OldCT2
                                Rt1.DayOn = OldDayOn
                                Rt1.DayOff = CDate(RS(CS)("DayOn")).AddDays(-1)
                                Rt1.DayOnOld = New Date(1863, 1, 28)
                                Rt1.DayOffOld = New Date(1863, 1, 28)
                                CurDataSet.family_ct1.Rows.Add(Rt1)
                            End If
                            OldCT1 = NewCT1(CT)
                            OldCT2 = NewCT2(CT)
                            OldDayOn = RS(CS)("DayOn")
                        End If
                    ElseIf (NewCT1(CT) <> 0) And (NewCT2(CT) = 0) Then
                        'такой ситуации не может возникнуть
                        Debugger.Break()

                    ElseIf (NewCT1(CT) <> 0) And (NewCT2(CT) <> 0) Then
                        'В этом случае зацикливаться на определении OldCT не нужно
                        'Идёт обработка строки, в которой есть как объединение, так и расформирование групп.
                        'Формируем сперва редактирование существующих - расформирование
                        If Not OldCT2 = 0 Then
                            ' A pending period with no row is inserted and closed the day before
                            ' this row, while an existing row is relinked with its dates
                            ' unchanged.
                            If OldCT1 = 0 Then
                                'В этом случае мы не нашли ни одного учителя ведущего именно этот класс
                                Dim Rt1 As CurDataSet.family_ct1Row = CurDataSet.family_ct1.Newfamily_ct1Row
                                Rt1.CT2 = CurCT
                                Rt1.CT1 = OldCT2
                                Rt1.DayOn = OldDayOn
                                Rt1.DayOff = CDate(RS(CS)("DayOn")).AddDays(-1)
                                Rt1.DayOnOld = New Date(1863, 1, 28)
                                Rt1.DayOffOld = New Date(1863, 1, 28)
                                CurDataSet.family_ct1.Rows.Add(Rt1)
                            Else
                                CurDataSet.family_ct1.FindByCF1(OldCT1).CT1 = OldCT2
                                'Обновляем связку, ничего не меняя в строке. Ведь её нужно будет поменять на новый CT1
                            End If
                            OldCT1 = NewCT1(CT)
                            OldCT2 = NewCT2(CT)
                            OldDayOn = RS(CS)("DayOn")

                        Else
                            ' Nothing was pending, so this row starts the column's first period.
                            OldCT1 = NewCT1(CT)
                            OldCT2 = NewCT2(CT)
                            OldDayOn = RS(CS)("DayOn")
                        End If
                    End If
                Next
                If CurCT = 0 Then
                    Debugger.Break()
                End If
                ' After the last row the pending period runs to year end. Example: a row at d1
                ' with CF1 12 and CT1 3, then a row at d2 with CF1 0 and CT1 5: row 12 gets ct1 3
                ' and ends at d2−1, then here a new row links ct2 to 5 from d2 to year end.
                If (OldCT1 = 0) And (OldCT2 <> 0) Then
                    'Если OldCT1 - остался пустым - это значит, что до конца периода не был перевыбран учитель в группу
                    Dim Rt1 As CurDataSet.family_ct1Row = CurDataSet.family_ct1.Newfamily_ct1Row
                    Rt1.CT2 = CurCT
                    Rt1.CT1 = OldCT2
                    Rt1.DayOn = OldDayOn
                    ' Year end is the day before the same date one year after FirstDayOfTheYear.
                    Rt1.DayOff = UsefulModule.FirstDayOfTheYear.AddYears(1).AddDays(-1)
                    Rt1.DayOnOld = New Date(1863, 1, 28)
                    Rt1.DayOffOld = New Date(1863, 1, 28)
                    CurDataSet.family_ct1.Rows.Add(Rt1)
                ElseIf (Not OldCT1 = 0) And (Not OldCT2 = 0) Then
                    'В этом случае свяжем до конца года CT1 с CT2
                    CurDataSet.family_ct1.FindByCF1(OldCT1).CT1 = OldCT2
                ElseIf (OldCT1 = 0) And (OldCT2 = 0) Then
                    'Это что-то плохое – такой ситуации быть не может
                Else
                    Debugger.Break()
                End If

            Next
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Toggles the highlight of unassigned teacher hours and turns the student highlight off, so
    ''' after either button click at most one highlight is on. Then it redraws and relabels both
    ''' buttons.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ShowNoStudentTimeSheet = False
        ShowNoTeacherTimesheet = Not ShowNoTeacherTimesheet
        ShowTeachers()
        SetButton4Text()
    End Sub
    ''' <summary>
    ''' Mirror of Button4: toggles the student highlight and turns the teacher one off.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ShowNoStudentTimeSheet = Not ShowNoStudentTimeSheet
        ShowNoTeacherTimesheet = False
        ShowStudents()
        SetButton4Text()
    End Sub
    ''' <summary>
    ''' While its highlight is on, each button offers to cancel it; otherwise it offers its
    ''' highlight action.
    ''' </summary>
    Private Sub SetButton4Text()
        If ShowNoTeacherTimesheet Then
            Button4.Text = "Отменить выделение"
        Else
            Button4.Text = "Выделить нерозданные часы"
        End If
        If ShowNoStudentTimeSheet Then
            Button5.Text = "Отменить выделение"
        Else
            Button5.Text = "Выделить подгруппы без детей"
        End If
    End Sub

End Class
