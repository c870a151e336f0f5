Partial Public Class CurriculaForm
    Inherits System.Windows.Forms.Form

    Private Sub SaveNOSData(CT2S() As Integer, NOSDataTable As DataTable)
#Disable Warning BC42016 ' Неявное преобразование "Object" в "Integer".
#Disable Warning BC42016 ' Неявное преобразование "Object" в "Integer".
        For Each NOS As DataRow In NOSDataTable.Rows
            Dim CFN() As String = Split(NOS("CFN"), ":")
            ' CFN holds one colon-separated entry per CT2 in CT2S, in the same order. On a count
            ' mismatch the method stops with a message, but rows added for earlier records stay in
            ' family_nc.
            If CFN.Length = CT2S.Length Then
                For CFNI As Integer = 0 To UBound(CT2S)
                    If CFN(CFNI) = "def" Then
                        Continue For
                    End If
                    ' "0" or empty means no family_nc row exists yet, so a new one is created.
                    ' "def" is skipped, and "family_nc=<n>" edits the existing row with key n.
                    If CFN(CFNI) = "0" Or CFN(CFNI) = "" Then
                        If IsDBNull(NOS("CT2_" & CT2S(CFNI))) = False Then
                            If NOS("CT2_" & CT2S(CFNI)) <> "" Then
                                Dim NCL() As String = Split(NOS("CT2_" & CT2S(CFNI)), "/")
                                ' The cell must read exactly "NC/NC1/NC2". Any other shape is
                                ' ignored, and a non-numeric part becomes 0 through Val.
                                If NCL.Length = 3 Then
                                    Dim NCR As CurDataSet.family_ncRow
                                    NCR = CurDataSet.family_nc.Newfamily_ncRow()
                                    NCR.DayOn = NOS("DayOn")
                                    ' A new row runs from its DayOn to one day before the same
                                    ' date a year after FirstDayOfTheYear. The clipping loop below
                                    ' then shortens any earlier row of the same CT2.
                                    NCR.DayOff = FirstDayOfTheYear.AddYears(1).AddDays(-1)
                                    NCR.NC = Val(NCL(0))
                                    NCR.NC1 = Val(NCL(1))
                                    NCR.NC2 = Val(NCL(2))
                                    NCR.CT2 = CT2S(CFNI)
                                    NCR.DayOnOld = NCR.DayOn : NCR.DayOffOld = NCR.DayOff
                                    NCR.NCOld = Val(NCL(0))
                                    NCR.NC1Old = Val(NCL(1))
                                    NCR.NC2Old = Val(NCL(2))
                                    NCR.CT2 = CT2S(CFNI)
                                    CurDataSet.family_nc.Rows.Add(NCR)
                                    Dim CurNC() As CurDataSet.family_ncRow
                                    ' After the insert, every row of this CT2 whose DayOn is not
                                    ' after its DayOff is taken in DayOn order, and each one is
                                    ' closed the day before the next one starts. For rows starting
                                    ' on days 1, 40 and 90, the first two end on days 39 and 89,
                                    ' and the last keeps its own DayOff.
                                    CurNC = CurDataSet.family_nc.Select("DayOn <= DayOff AND CT2 =" & CT2S(CFNI), "DayOn")
                                    For CurNCI As Integer = 1 To UBound(CurNC)
                                        CurNC(CurNCI - 1).DayOff = CurNC(CurNCI).DayOn.AddDays(-1)
                                    Next
                                End If
                            End If
                        End If
                    ElseIf Split(CFN(CFNI), "=").Length = 2 Then
                        If Split(CFN(CFNI), "=")(0) = "family_nc" Then
                            If IsDBNull(NOS("CT2_" & CT2S(CFNI))) = False Then
                                If NOS("CT2_" & CT2S(CFNI)) <> "" Then
                                    Dim C_FN_NC As Integer = Val(Split(CFN(CFNI), "=")(1))
                                    Dim NCL() As String = Split(NOS("CT2_" & CT2S(CFNI)), "/")
                                    If NCL.Length = 3 Then
                                        Dim ChangedFamily_NC_String As CurDataSet.family_ncRow
                                        ' If no row has this key, the entry is silently skipped.
                                        ChangedFamily_NC_String = CurDataSet.family_nc.FindByCFN(C_FN_NC)
                                        If IsNothing(ChangedFamily_NC_String) = False Then
                                            ChangedFamily_NC_String.NC = Val(NCL(0))
                                            ChangedFamily_NC_String.NC1 = Val(NCL(1))
                                            ChangedFamily_NC_String.NC2 = Val(NCL(2))
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            Else
                MsgBox("Ошибка сохранени данных", vbExclamation, My.MySettings.Default.ProjectNick)
                Exit Sub
            End If
        Next

#Enable Warning BC42016 ' Неявное преобразование "Object" в "Integer".
#Enable Warning BC42016 ' Неявное преобразование "Object" в "Integer".
    End Sub

    Private Sub CallTeachersForHours()
        Dim CC1S() As Integer = {}, CC2S() As String = {}, CTS() As String = {}
        For Each cell As DataGridViewCell In CurriculaDataGridView.SelectedCells
            If InStr(CurriculaDataGridView.Columns(cell.ColumnIndex).Name, "CG_") = 1 Then
                If cell.Value & "" <> "" Then
                    ' A column named "CG_<n>" holds group n, and the row's CP cell gives the
                    ' parallel. Empty cells are not counted as assigned hours.
                    Dim CG As Integer = Val(Replace(CurriculaDataGridView.Columns(cell.ColumnIndex).Name, "CG_", ""))
                    Dim CP As Integer = CurriculaDataGridView.Rows(cell.RowIndex).Cells("CP").Value
                    Dim ThisFamily As New FamilyClass(CG, CP, CurDataSet)
                    Dim TeacherIFamiliesString() As String = {}
                    Dim TeacherIFamilies() As String = ThisFamily.TeachersInTime(CurDataSet, TeacherIFamiliesString)
                    For iFor As Integer = 0 To UBound(TeacherIFamilies)
                        ' CT2S of the family is indexed in step with TeacherIFamilies, so it needs
                        ' at least as many entries.
                        ReDim Preserve CC1S(UBound(CC1S) + 1) : CC1S(UBound(CC1S)) = ThisFamily.CT2S(iFor)
                        ReDim Preserve CC2S(UBound(CC2S) + 1) : CC2S(UBound(CC2S)) = TeacherIFamilies(iFor)
                        ReDim Preserve CTS(UBound(CTS) + 1) : CTS(UBound(CTS)) = Join(TeacherIFamiliesString, "+")
                    Next
                End If
            End If
        Next

        If CC1S.Length > 0 Then
            Dim CTSA As Integer()() = {}, CTSAS() As String = {}, CTSACTS As String()() = {}
            For CTSI As Integer = 0 To UBound(CC1S)
                Dim CTsAI As Integer = Array.IndexOf(CTSAS, CC2S(CTSI))
                If CTsAI < 0 Then
                    ReDim Preserve CTSAS(UBound(CTSAS) + 1) : CTSAS(UBound(CTSAS)) = CC2S(CTSI)
                    ReDim Preserve CTSA(UBound(CTSA) + 1) : CTSA(UBound(CTSA)) = New Integer() {}
                    Dim CTS_CTS() As String = Split(CC2S(CTSI), "+")
                    Dim CTS_CTSRes(UBound(CTS_CTS)) As String
                    For CTS_CTSI As Integer = 0 To UBound(CTS_CTSRes)
                        CTS_CTSRes(CTS_CTSI) = ""
                    Next
                    ReDim Preserve CTSACTS(UBound(CTSACTS) + 1) : CTSACTS(UBound(CTSACTS)) = CTS_CTSRes
                    CTsAI = UBound(CTSAS)
                End If
                ' Selected hours are grouped by identical teacher key. For keys "5+7","5+7","9"
                ' with CT2 12, 13, 20, the result is CTSAS={"5+7","9"} and CTSA={{12,13},{20}}.
                ReDim Preserve CTSA(CTsAI)(UBound(CTSA(CTsAI)) + 1) : CTSA(CTsAI)(UBound(CTSA(CTsAI))) = CC1S(CTSI)
                Dim CurCTS() As String = Split(CTS(CTSI), "+")
                For CurCTSI As Integer = 0 To UBound(CurCTS)
                    ' Each slot of CTSACTS matches one "+" part of the key and collects the
                    ' matching parts from every hour in the group. CTS must not have more parts
                    ' than the key, or the index overflows and the caller shows its hint message.
                    If CTSACTS(CTsAI)(CurCTSI) = "" Then
                        CTSACTS(CTsAI)(CurCTSI) = CurCTS(CurCTSI)
                    Else
                        CTSACTS(CTsAI)(CurCTSI) &= "+" & CurCTS(CurCTSI)
                    End If
                Next

            Next
            Dim SetTeachers As New AssistantPro.SetTeachers
            SetTeachers.InitMe(CTSA, CTSAS, CurDataSet, CTSACTS)
            SetTeachers.ShowDialog()
            If SetTeachers.UseMe = True Then
                For Each CurTeacher As CurDataSet.TimeSheetTeacher2Row In SetTeachers.CurDataSet.TimeSheetTeacher2.Rows
                    ' CF1S "0" means a new assignment, so one family_ct1 row is added per CT2 in
                    ' the colon-separated CPS. Otherwise CF1S lists "+"-separated keys of existing
                    ' rows to update.
                    If CurTeacher.CF1S = "0" Then
                        For Each CT2 As String In Split(CurTeacher.CPS, ":")
                            Dim InFamily_CT1 As CurDataSet.family_ct1Row
                            InFamily_CT1 = CurDataSet.family_ct1.Newfamily_ct1Row()
                            InFamily_CT1.CT2 = Val(CT2)
                            InFamily_CT1.CT1 = CurTeacher.CT1
                            InFamily_CT1.DayOn = CurTeacher.DayOn
                            InFamily_CT1.DayOff = CurTeacher.DayOff
                            ' New rows get one fixed date as both Old dates instead of copies of
                            ' DayOn and DayOff, as SaveNOSData uses.
                            InFamily_CT1.DayOnOld = New Date(1963, 1, 28) : InFamily_CT1.DayOffOld = New Date(1963, 1, 28)
                            CurDataSet.family_ct1.Rows.Add(InFamily_CT1)
                        Next
                    Else
                        Dim CF1Array() As Integer = (From X As String In Split(CurTeacher.CF1S, "+") Select CInt(Val(X))).ToArray
                        For Each CF1 As Integer In CF1Array
                            Dim InFamily_CT1 As CurDataSet.family_ct1Row
                            InFamily_CT1 = CurDataSet.family_ct1.FindByCF1(CF1)
                            If IsNothing(InFamily_CT1) = False Then
                                InFamily_CT1.CT1 = CurTeacher.CT1
                                InFamily_CT1.DayOn = CurTeacher.DayOn
                                InFamily_CT1.DayOff = CurTeacher.DayOff
                            Else
                                Stop
                            End If
                        Next
                    End If
                Next
            End If

            ' The grid is repainted in the mode currently shown: teachers view, pupils view or
            ' plain curriculum.
            If ShowNoTeacherTimesheet = True Then
                ShowTeachers()
            ElseIf ShowNoStudentTimeSheet Then
                ShowStudents()
            Else
                InitialCPSPaint()
            End If
        Else
            Dim CurText As String = "Дорогой пользователь!"
            CurText &= vbLf & vbLf & "Выделите мышкой какую-нибудь нагрузку, пожалуйста."
            MsgBox(CurText, vbInformation, My.MySettings.Default.ProjectNick)
        End If

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Me.Close()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub


    Private Sub ForChoosenHoursToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForChoosenHoursToolStripMenuItem.Click
        Try
            CallTeachersForHours()
        Catch ex As Exception
            Dim CurText As String = "Для редактирования нагрузки в подгруппах, пожалуйста, выделите предмет/предметы и воспользуйтесь пунктом меню"
            CurText &= vbLf & vbLf & "Расстановка учителей - Для выделенных предметов"
            MsgBox(CurText, vbInformation, My.MySettings.Default.ProjectNick)
        End Try
    End Sub
    Private Sub SetDefaultCurricula_Click(sender As Object, e As EventArgs) Handles SetDefaultCurricula.Click
        SetDefaultCurriculaSub()
        ' The rows added for new subjects have no colours yet.
        PaintInCurrentMode()
    End Sub

    Private Sub ForChoosenSubjectsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForChoosenSubjectsToolStripMenuItem.Click
        CallAFewSubjects()
    End Sub
    Private Sub ThroughTheYearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThroughTheYearToolStripMenuItem.Click
        AllSubjectsShow()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim CurCurriculaTable As New PrintingDataSet.CurriculaDataTable

        Me.CurDataSet.PR1Subject.SetMe()
        Dim CPS() As Integer = Me.CurDataSet.PR1Subject.Select(Function(X As CurDataSet.PR1SubjectRow) X.PR1).ToArray
        Dim SubjectNames() As String = Me.CurDataSet.PR1Subject.Select(Function(X As CurDataSet.PR1SubjectRow) X.PR1Name).ToArray
        Dim CParallel As Integer = 1
        ' FilterCP picks the subject list. -1 or grades 10–12 use PR10, and -2 or grades 5–9 use
        ' PR5. Anything else keeps PR1 with parallel 1. CPS and SubjectNames come from the same
        ' table, so their indexes line up.
        If Array.IndexOf({-1, 10, 11, 12}, My.MySettings.Default.FilterCP) > -1 Then
            Me.CurDataSet.PR10Subject.SetMe()
            CPS = Me.CurDataSet.PR10Subject.Select(Function(X As CurDataSet.PR10SubjectRow) X.PR10).ToArray
            SubjectNames = Me.CurDataSet.PR10Subject.Select(Function(X As CurDataSet.PR10SubjectRow) X.PR10Name).ToArray
            CParallel = 10
        ElseIf Array.IndexOf({-2, 5, 6, 7, 8, 9}, My.MySettings.Default.FilterCP) > -1 Then
            Me.CurDataSet.PR5Subject.SetMe()
            CPS = Me.CurDataSet.PR5Subject.Select(Function(X As CurDataSet.PR5SubjectRow) X.PR5).ToArray
            SubjectNames = Me.CurDataSet.PR5Subject.Select(Function(X As CurDataSet.PR5SubjectRow) X.PR5Name).ToArray
            CParallel = 5
        End If

        Dim NewPrintCurricula As New PrintCurricula
        NewPrintCurricula.InitMe(CurriculaDataGridView, CPS, SubjectNames, Me.CurDataSet.DefaultCur, CParallel)
        NewPrintCurricula.ShowDialog()
    End Sub

    Private Sub MetaGroupsMenuItem_Click(sender As Object, e As EventArgs) Handles MetaGroupsMenuItem.Click
        DealWithMeta()
        ' The same repaint choice is used after teacher assignment, so the grid stays in its
        ' current view.
        If ShowNoTeacherTimesheet = True Then
            ShowTeachers()
        ElseIf ShowNoStudentTimeSheet Then
            ShowStudents()
        Else
            InitialCPSPaint()
        End If
    End Sub


    Private Sub StudentsMIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StudentsMIToolStripMenuItem.Click
        ' Students are shown after the number dialog so the grid reflects the saved counts.
        CallNumberOfStudents()
        ShowStudents()
    End Sub

    Private Sub TeachersMIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TeachersMIToolStripMenuItem.Click
        Dim CPSA() As Integer = ChoosenSubjectsCP()
        Dim CurSelectedHoursCount As Integer = 0
        For Each cell As DataGridViewCell In CurriculaDataGridView.SelectedCells
            If InStr(CurriculaDataGridView.Columns(cell.ColumnIndex).Name, "CG_") = 1 Then
                If cell.Value & "" <> "" Then
                    CurSelectedHoursCount += 1
                End If
            End If
        Next

        ' Only the colour changes, and the items stay clickable. That is why CallTeachersForHours
        ' still handles an empty selection with its own message.
        If CPSA.Length = 0 Then
            Me.ForChoosenSubjectsToolStripMenuItem.ForeColor = ForeColor.Gray
        Else
            Me.ForChoosenSubjectsToolStripMenuItem.ForeColor = ForeColor.Black
        End If
        If CurSelectedHoursCount = 0 Then
            Me.ForChoosenHoursToolStripMenuItem.ForeColor = ForeColor.Gray
        Else
            Me.ForChoosenHoursToolStripMenuItem.ForeColor = ForeColor.Black
        End If

    End Sub


    Private Sub CurriculaDataGridView_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles CurriculaDataGridView.CellMouseEnter
        If e.RowIndex > -1 And e.ColumnIndex > -1 Then
            Dim CG As String = CurriculaDataGridView.Columns(e.ColumnIndex).Name
            If InStr(CG, "CG_") = 1 Then
                Dim CGI As Integer = Val(Replace(CG, "CG_", ""))
                Dim CPI As Integer = CurriculaDataGridView.Rows(e.RowIndex).Cells("CP").Value
                Dim CurFamily As New FamilyClass(CGI, CPI, Me.CurDataSet)
                ' Cells with CF 0 keep whatever tooltip they already had. A FamilyClass is built
                ' on every mouse enter, so this runs often.
                If CurFamily.CF = 0 Then

                Else
                    CurriculaDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = CurFamily.ToolTipTextInDGV(Me.CurDataSet, CPI)
                End If
            End If
        End If
    End Sub

    Private Sub CurriculaInputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurriculaInputToolStripMenuItem.Click

    End Sub

    Private Sub TimeSheetInputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TimeSheetInputToolStripMenuItem.Click
        Process.Start("https://video.example/tutorial-timesheet-input")
    End Sub
    Private Sub SplittingSchoolGroupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SplittingSchoolGroupToolStripMenuItem.Click
        Process.Start("https://video.example/tutorial-splitting-groups")
    End Sub
    Private Sub MethaComplexToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MethaComplexToolStripMenuItem.Click
        Process.Start("https://video.example/tutorial-meta-groups")
    End Sub

    Private Sub HoursPerWeekToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HoursPerWeekToolStripMenuItem.Click
        ' CallFlag selects the mode: 1 for hours per week, 2 for teachers, 3 for number of
        ' students.
        CallChangeThroughTheYear(1)
    End Sub
    Private Sub TeachersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TeachersToolStripMenuItem.Click
        CallChangeThroughTheYear(2)
    End Sub
    Private Sub NumberOfStudentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NumberOfStudentsToolStripMenuItem.Click
        CallChangeThroughTheYear(3)
    End Sub

    Private Sub CallChangeThroughTheYear(CallFlag As Integer)
        ' SelectedValue 0 is the mixed mode. Mid-year changes are refused there, and the combo box
        ' flashes to point the user at it.
        If ComboBox1.SelectedValue = 0 Then
            Dim CurText As String = "Форму для внесения изменений в течение учебного года можно открыть в режимах:"
            CurText &= vbLf & vbLf & "   'Только классы'"
            CurText &= vbLf & "   'Только надомники'"
            CurText &= vbLf & "   'Только инд.прор.'"
            MsgBox(CurText, vbInformation, My.MySettings.Default.ProjectNick)
            ' DoEvents before each pause lets the colour change repaint. The loop blocks the form
            ' for about 1.2 seconds (4 × 2 × 150 ms).
            For iFor As Integer = 1 To 4
                ComboBox1.BackColor = Color.Fuchsia
                Windows.Forms.Application.DoEvents() : System.Threading.Thread.Sleep(150)
                ComboBox1.BackColor = SystemColors.Window
                Windows.Forms.Application.DoEvents() : System.Threading.Thread.Sleep(150)
            Next
        Else
            Dim Parallel12() As Integer = {1, 1}
            ' FilterCP maps to a grade range: -4 → 1..11, -3 → 1..4, -2 → 5..9, -1 → 10..11. Any
            ' other value is taken as a single grade, used as both bounds.
            If My.MySettings.Default.FilterCP = -4 Then
                Parallel12 = {1, 11}
            ElseIf My.MySettings.Default.FilterCP = -3 Then
                Parallel12 = {1, 4}
            ElseIf My.MySettings.Default.FilterCP = -2 Then
                Parallel12 = {5, 9}
            ElseIf My.MySettings.Default.FilterCP = -1 Then
                Parallel12 = {10, 11}
            Else
                Parallel12 = {My.MySettings.Default.FilterCP, My.MySettings.Default.FilterCP}
            End If
            ' The range is passed through the shared settings, not through SetMe, and it persists
            ' after the dialog closes.
            My.MySettings.Default.Parallel1 = Parallel12(0)
            My.MySettings.Default.Parallel2 = Parallel12(1)
            Dim ChangeThroughTheYearForm As New ChangeThroughTheYearForm
            ChangeThroughTheYearForm.SetMe(CallFlag, ComboBox1.SelectedValue)
            ChangeThroughTheYearForm.ShowDialog()
            If ChangeThroughTheYearForm.UseMe = True Then
                SetCurrentDGV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This repeats CallChangeThroughTheYear(1) line for line, so keep the two in step when
    ''' changing either.
    ''' </summary>
    Private Sub ChangeCurThroughTheYearToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeCurThroughTheYearToolStripMenuItem.Click
        If ComboBox1.SelectedValue = 0 Then
            Dim CurText As String = "Форму для внесения изменений в течение учебного года можно открыть в режимах:"
            CurText &= vbLf & vbLf & "   'Только классы'"
            CurText &= vbLf & "   'Только надомники'"
            CurText &= vbLf & "   'Только инд.прор.'"
            MsgBox(CurText, vbInformation, My.MySettings.Default.ProjectNick)
            For iFor As Integer = 1 To 4
                ComboBox1.BackColor = Color.Fuchsia
                Windows.Forms.Application.DoEvents() : System.Threading.Thread.Sleep(150)
                ComboBox1.BackColor = SystemColors.Window
                Windows.Forms.Application.DoEvents() : System.Threading.Thread.Sleep(150)
            Next
        Else
            Dim Parallel12() As Integer = {1, 1}
            If My.MySettings.Default.FilterCP = -4 Then
                Parallel12 = {1, 11}
            ElseIf My.MySettings.Default.FilterCP = -3 Then
                Parallel12 = {1, 4}
            ElseIf My.MySettings.Default.FilterCP = -2 Then
                Parallel12 = {5, 9}
            ElseIf My.MySettings.Default.FilterCP = -1 Then
                Parallel12 = {10, 11}
            Else
                Parallel12 = {My.MySettings.Default.FilterCP, My.MySettings.Default.FilterCP}
            End If
            My.MySettings.Default.Parallel1 = Parallel12(0)
            My.MySettings.Default.Parallel2 = Parallel12(1)
            Dim ChangeCurThroughTheYearForm As New ChangeThroughTheYearForm
            ChangeCurThroughTheYearForm.SetMe(1, ComboBox1.SelectedValue)
            ChangeCurThroughTheYearForm.ShowDialog()
            If ChangeCurThroughTheYearForm.UseMe = True Then
                SetCurrentDGV()
            End If
        End If
    End Sub


End Class
