''' <summary>
''' Edits one family's set of blocks on a form. InitMe must run first, with the data set and the
''' family key. It copies that family's groups and blocks, and each block's hour, teacher and count
''' rows, into the shared AllLists tables. The Load handler then sizes the form and draws one
''' MetaGroupControl for each block row. Groups and blocks are marked deleted through IsDeleted
''' flags rather than removed, and the lists and checks here filter on IsDeleted = 0. Selected
''' blocks can be spread across the width, aligned by top, or given a subject. Button1 closes the
''' form with UseMe set only after the content check and the curriculum overlap check both pass.
''' </summary>
Public Class FamilyMaster
    ''' <summary>
    ''' Only Button1 sets this to True, and only after both checks pass; closing the form any other
    ''' way leaves it False.
    ''' </summary>
    Public UseMe As Boolean = False
    ''' <summary>
    ''' Set by InitMe; used in InitMe's row filters and passed on to the curriculum overlap check.
    ''' </summary>
    Public CodeFamily As Integer = 0
    ''' <summary>
    ''' Must run before the form is shown, because the Load handler draws blocks from the
    ''' MetagroupSubjects rows filled here. FamilyGroups and MetagroupSubjects are cleared first.
    ''' Hour, teacher and count rows are only appended.
    ''' </summary>
    Public Sub InitMe(CDS As CurDataSet, CF As Integer)
        AllLists.Subjects.SetMe()
        AllLists.SchoolGroups.SetMe(CDS.SchoolGroups)
        AllLists.Tarif1.SetMe(CDS.Tarif1)
        CodeFamily = CF
        AllLists.FamilyGroups.Clear()
        ' The key is joined into the filter text as a number, so this selects only the live family
        ' rows for this family.
        Dim DRS() As DataRow = CDS.Families.Select("IsDeleted =0 AND CF =" & CodeFamily)
        Dim ind As Integer = 0
        Dim myFamily As CurDataSet.FamiliesRow
        Dim mySchoolROUPS As AllLists.SchoolGroupsRow
        While ind < DRS.Length
            myFamily = DRS(ind)
            mySchoolROUPS = AllLists.SchoolGroups.FindByCG(myFamily.CG)
            ' A family row whose group is not in SchoolGroups is skipped. The second value uses
            ' Val, which reads only the leading number of the group name, so "10A" gives 10 and a
            ' name with no leading digits gives 0.
            If Not IsNothing(mySchoolROUPS) Then AllLists.FamilyGroups.Rows.Add(myFamily.CG, Val(mySchoolROUPS.GN), mySchoolROUPS.GN, myFamily.IsDeleted, myFamily.CG)
            ind += 1
        End While
        AllLists.MetagroupSubjects.Clear()
        DRS = CDS.FamilyTimesheet.Select("IsDeleted =0 AND CF =" & CodeFamily)
        ind = 0
        Dim TSR As CurDataSet.FamilyTimesheetRow
        While ind < DRS.Length
            TSR = DRS(ind)
            AllLists.MetagroupSubjects.Rows.Add(TSR.CT2, TSR.CP, TSR.X, TSR.Y, TSR.W)

            ' The DayOn <= DayOff condition keeps only rows whose range is not reversed; a row
            ' with DayOn after DayOff never reaches the hours table.
            Dim DRSH() As DataRow = CDS.Family_H.Select("DayOn <= DayOff AND CT2 =" & TSR.CT2)
            Dim indH As Integer = 0
            While indH < DRSH.Length
                Dim MGHsR As CurDataSet.Family_HRow = DRSH(indH)
                AllLists.MetagroupHours.Rows.Add(MGHsR.CFH, MGHsR.CT2, MGHsR.H, MGHsR.DayOn, MGHsR.DayOff)
                indH += 1
            End While
            Dim DRST1() As DataRow = CDS.family_ct1.Select("DayOn <= DayOff AND CT2 =" & TSR.CT2)
            Dim indT1 As Integer = 0
            While indT1 < DRST1.Length
                Dim MGT1R As CurDataSet.family_ct1Row = DRST1(indT1)
                ' This placeholder text is kept when the teacher key has no row in Tarif1, so the
                ' teacher row is still added.
                Dim FIO1 As String = "УЧИТЕЛЬ УДАЛЕН"
                If Not IsNothing(CDS.Tarif1.FindByCT1(MGT1R.CT1)) Then FIO1 = CDS.Tarif1.FindByCT1(MGT1R.CT1).FIO
                AllLists.MetaGroupTeachers.Rows.Add(MGT1R.CF1, MGT1R.CT2, MGT1R.CT1, FIO1, MGT1R.DayOn, MGT1R.DayOff)
                indT1 += 1
            End While
            Dim DRSNC() As DataRow = CDS.family_nc.Select("DayOn <= DayOff AND CT2 =" & TSR.CT2)
            Dim indNC As Integer = 0
            While indNC < DRSNC.Length
                Dim MGNCR As CurDataSet.family_ncRow = DRSNC(indNC)
                AllLists.MetagroupNC.Rows.Add(MGNCR.CFN, MGNCR.CT2, MGNCR.NC, MGNCR.NC1, MGNCR.NC2, MGNCR.DayOn, MGNCR.DayOff)
                indNC += 1
            End While

            ind += 1
        End While
    End Sub
    ''' <summary>
    ''' The pixel size of one of the 20 horizontal steps; Load computes it before any block is
    ''' drawn, and PublishARectangle scales stored coordinates by it.
    ''' </summary>
    Dim WidthOfTheStep As Integer = 1
    Private Sub FamilyMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The spread, align and subject buttons start disabled; MarkSelectedControls enables them
        ' once two or more blocks are selected.
        Button3.Enabled = False
        Button3.BackgroundImage = My.Resources.W0
        Button4.Enabled = False
        Button4.BackgroundImage = My.Resources.T0
        Button5.Enabled = False
        Me.Text = "Конструктор метакомплексов (" & Format(My.Settings.DayOn, "dd MMMM yyyy") & ")"

        Dim NewWidth As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim NewHeight As Integer = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(NewWidth, NewHeight)
        ' Only the group-name column stays visible, sized to the grid width less a fixed margin;
        ' every other bound column is hidden.
        For Each kolonka As DataGridViewColumn In DataGridView1.Columns
            If kolonka.Name = "CGDataGridViewTextBoxColumn" Then
                kolonka.Visible = True
                kolonka.Width = DataGridView1.Width - 20 - 25
            Else
                kolonka.Visible = False
            End If
        Next
        ' The loop ends at the smallest step with step*20 >= Delta, and the decrement leaves the
        ' largest step with step*20 < Delta. Example: Delta = 250 stops at 13 (260), then drops to
        ' 12, so column 0 is 240 pixels. Delta of 20 or less gives 0.
        Dim Delta As Integer = TableLayoutPanel1.Left - 200
        WidthOfTheStep = 1
        While WidthOfTheStep * 20 < Delta
            WidthOfTheStep += 1
        End While
        WidthOfTheStep -= 1
        TableLayoutPanel2.ColumnStyles(0).Width = WidthOfTheStep * 20
        ' The grid lists only live groups, so a group marked deleted drops out of view while its
        ' row stays in the table.
        FamilyGroupsBindingSource.Filter = "IsDeleted =0"
        CalkChildren()
        Dim MyParentDataSet As CurDataSet = ParentCurDataSet()
        For Each MGSR As AllLists.MetagroupSubjectsRow In AllLists.MetagroupSubjects.Rows
            ' Only X, Y and W of the stored row are used; the rectangle height of 1 is not read by
            ' PublishARectangle.
            PublishARectangle(MGSR.CT2, New Rectangle(MGSR.X, MGSR.Y, MGSR.W, 1), RealNumberOfStudentsInTheGroup(MGSR.CT2, MyParentDataSet))
        Next
    End Sub

    ''' <summary>
    ''' X and W are stored in hundredths of the 20-step width. Example: step 12 and W = 50 give
    ''' 50*12*20/100 = 120 pixels. Y counts rows of four vertical steps below Label2. The Double
    ''' result is rounded when assigned to the integer properties.
    ''' </summary>
    Private Sub PublishARectangle(CT2 As Integer, ControlRectangle As Rectangle, NOC() As Integer)
        Dim MGC As New MetaGroupControl(CT2, Label2.Width, Me.Height, WidthOfTheStep, Label2.Height)
        MGC.Width = ControlRectangle.Width * WidthOfTheStep * 20 / 100
        ' The three counts are shown joined by slashes, for example "0/0/0" for a new block.
        MGC.NC.Text = String.Join("/", NOC)
        MGC.Location = New Point(ControlRectangle.X * WidthOfTheStep * 20 / 100, ControlRectangle.Y * 4 * MGC.VerticalStep + Label2.Height)
        Me.Controls.Add(MGC)
        ' BringToFront keeps the new block above the form's fixed controls.
        MGC.BringToFront()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The content check runs first, so the overlap check and its prompt are reached only when
        ' there is something valid to save.
        If AllCorrect() Then
            If CrossSectionsOk() Then
                UseMe = True
                Me.Close()
            End If
        End If
    End Sub

    Private Function CrossSectionsOk() As Boolean
        ' Union with an empty array removes duplicates, so each subject key and each group key is
        ' passed to the overlap check once.
        Dim TH() As DataRow = AllLists.MetagroupSubjects.Select("IsDeleted =0")
        Dim mgr() As Integer = (From X As AllLists.MetagroupSubjectsRow In TH Select X.CP).ToArray
        mgr = mgr.Union({}).ToArray
        Dim CG() As DataRow = AllLists.FamilyGroups.Select("IsDeleted =0")
        Dim mGP() As Integer = (From X As AllLists.FamilyGroupsRow In CG Select FamilyCG = X.CG).ToArray
        mGP = mGP.Union({}).ToArray
        ' Only the first open form named CurriculaForm is used. The function returns from inside
        ' the loop, so the failure message below appears only when no such form is open.
        For Each X As Form In Application.OpenForms
            If X.Name = "CurriculaForm" Then
                Dim CurForm As CurriculaForm = X
                Dim TextFromCS() As String = CurForm.CrossSections(mGP, mgr, CodeFamily)
                If TextFromCS.Length = 0 Then
                    CrossSectionsOk = True
                Else
                    Dim strMessage As String = "ВНИМАНИЕ!" & vbLf & "В учебном плане уже есть "
                    If TextFromCS.Length = 1 Then
                        strMessage &= "группа"
                    Else
                        strMessage &= "группы"
                    End If
                    ' At most five entries are listed. Example: eight entries give UBound 7, so at
                    ' i = 4 the text adds "...и еще 3" and stops. Exactly five entries exit at i =
                    ' 4 without the tail.
                    For i As Integer = 0 To UBound(TextFromCS)
                        strMessage &= vbLf & TextFromCS(i)
                        If i = 4 AndAlso UBound(TextFromCS) = 4 Then Exit For
                        If i = 4 Then
                            strMessage &= vbLf & "...и еще " & UBound(TextFromCS) - i & "."
                            Exit For
                        End If
                    Next
                    strMessage &= vbLf & vbLf & "Если продолжить сохранение, то все вышеперечисленные нагрузки будут удалены."
                    strMessage &= vbLf & vbLf & "Продолжить выполнение операции?"
                    ' A Yes answer lets the save go on even though the listed loads clash; the
                    ' message tells the user they will be deleted.
                    If MsgBox(strMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.ProjectNick) = MsgBoxResult.Yes Then
                        CrossSectionsOk = True
                    Else
                        CrossSectionsOk = False
                    End If
                End If
                Exit Function
            End If
        Next
        Dim TextForMS As String = "Не удалось найти открытую форму учебного плана, поэтому никак не получается проверить пересечения"
        TextForMS &= vbLf & "(сохранение невозможно)"
        MsgBox(TextForMS, MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
        CrossSectionsOk = False
    End Function

    Private Function AllCorrect() As Boolean
        ' At least one live group is required. With groups but no live blocks, the result depends
        ' on whether any blocks were deleted: if so, the user is asked whether the whole set is
        ' being removed, and Yes allows the save.
        If AllLists.FamilyGroups.Select("IsDeleted =0").Count > 0 Then
            If AllLists.MetagroupSubjects.Select("IsDeleted =0").Count > 0 Then
                AllCorrect = True
            Else
                Dim TextMessage = "В метакомплексе нет ни одной группы"
                If AllLists.MetagroupSubjects.Select("IsDeleted =1").Count > 0 Then
                    TextMessage &= "." & vbLf & "Вы планируете его удалить?"
                    TextMessage &= vbLf & vbLf & "(для выхода без сохранения нажмите на крестик в правом верхнем углу формы)"
                    If MsgBox(TextMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.ProjectNick) = MsgBoxResult.Yes Then
                        AllCorrect = True
                    Else
                        AllCorrect = False
                    End If
                Else
                    TextMessage &= ","
                    TextMessage &= vbLf & "то есть пока сохранять нечего."
                    TextMessage &= vbLf & vbLf & "(для выхода без сохранения нажмите на крестик в правом верхнем углу формы)"
                    MsgBox(TextMessage, MsgBoxStyle.Information, My.Settings.ProjectNick)
                    AllCorrect = False
                End If
            End If
        Else
            Dim TextMessage = "Необходимо перечислить классы,"
            TextMessage &= vbLf & "для которых строится метакомплекс"
            TextMessage &= vbLf & "(сейчас там пусто)"
            MsgBox(TextMessage, MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
            ' The grid flashes four times at 150 ms per half-cycle. DoEvents repaints each color,
            ' and the UI thread is blocked for about 1.2 seconds.
            For j As Integer = 1 To 4
                DataGridView1.BackgroundColor = Color.Fuchsia
                Application.DoEvents()
                Threading.Thread.Sleep(150)
                DataGridView1.BackgroundColor = SystemColors.Control
                Application.DoEvents()
                Threading.Thread.Sleep(150)
            Next
            AllCorrect = False
        End If
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim TopMGC As Integer = 0
        Dim MGCS() As Control = (From CTRL As Control In Controls.Cast(Of Object)() Where InStr(CTRL.Name, "MGC_") > 0).ToArray
        ' Every control whose name contains "MGC_" must be a MetaGroupControl, or this cast fails.
        ' Removed blocks keep their rows, so their keys count too.
        Dim CT2s() As Integer = (From X As MetaGroupControl In MGCS Select X.myCT2).Concat(From R As AllLists.MetagroupSubjectsRow In AllLists.MetagroupSubjects Select R.CT2).ToArray
        If CT2s.Length > 0 Then
            TopMGC = CT2s.Min
            ' New blocks get keys at or below -123456789, each one less than the current minimum,
            ' so an added block never shares a key with another or with a removed one; if the
            ' minimum is -123456790, the next is -123456791.
            If TopMGC > -123456789 Then
                TopMGC = -123456789
            Else
                TopMGC -= 1
            End If
        Else
            TopMGC = -123456789
        End If
        ' A new block starts at the top left with W = 50, half of the full width, and zero counts.
        PublishARectangle(TopMGC, New Rectangle(0, 0, 50, 1), {0, 0, 0})
    End Sub

    ''' <summary>
    ''' The row is only marked deleted, not removed, so its key stays in the table and Button2 never
    ''' reuses it. The control is found by the "MGC_" name plus the key.
    ''' </summary>
    Public Sub RemoveMetaGroupControl(CT2 As Integer)
        Dim MGCR As AllLists.MetagroupSubjectsRow = AllLists.MetagroupSubjects.FindByCT2(CT2)
        If Not IsNothing(MGCR) Then MGCR.IsDeleted = 1
        Me.Controls.Remove(Controls("MGC_" & CT2))
    End Sub
    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Dim CGException = e.Exception.Message
        ' The handler relies on the exception text containing "Значение" exactly once. Every digit
        ' after that word is joined into one number, so text holding "15" gives 15.
        Dim OtAccess() As String = Split(CGException, "Значение")
        If OtAccess.Length = 2 Then
            Dim TextNumber As String = ""
            Dim Simvols() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
            For iL As Integer = 1 To Len(OtAccess(1))
                If Array.IndexOf(Simvols, Mid(OtAccess(1), iL, 1)) > -1 Then
                    TextNumber &= Mid(OtAccess(1), iL, 1)
                End If
            Next
            Dim CG As Integer = Val(TextNumber)
            If CG > 0 Then
                Dim myFGR As AllLists.FamilyGroupsRow = AllLists.FamilyGroups.FindByCG(CG)
                If Not IsNothing(myFGR) Then
                    ' A duplicate of a group that was marked deleted brings that row back instead
                    ' of rejecting the entry; a duplicate of a live group, or any unparsed error,
                    ' shows the same warning.
                    If myFGR.IsDeleted = 1 Then
                        myFGR.IsDeleted = 0
                    Else
                        MsgBox("Нельзя повторять классы", MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
                    End If
                Else
                    MsgBox("Нельзя повторять классы", MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
                End If
            Else
                MsgBox("Нельзя повторять классы", MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
            End If
        Else
            MsgBox("Нельзя повторять классы", MsgBoxStyle.Exclamation, My.Settings.ProjectNick)
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' The totals label is recomputed after every finished cell edit, so added or changed
        ' groups update it at once.
        CalkChildren()
    End Sub

    Private Sub CalkChildren()
        Try
            ' Moving focus to Button1 and calling EndEdit commit a pending grid edit before
            ' counting. An exception from a rejected edit is swallowed so the recount still runs.
            Button1.Select()
            FamilyGroupsBindingSource.EndEdit()
        Catch ex As Exception

        End Try
        ' Index 0, 1 and 2 hold the three count columns: NC, NC1 and NC2 minus their H
        ' counterparts for NewPupil, and the H columns alone for HomePupil.
        Dim NewPupil(2) As Integer
        Dim HomePupil(2) As Integer
        Dim NotSet() As Integer = {}
        Dim DRS() As DataRow = AllLists.FamilyGroups.Select("IsDeleted =0")
        Dim ind As Integer = 0
        Dim myFamily As AllLists.FamilyGroupsRow
        Dim mySchoolROUPS As AllLists.SchoolGroupsRow
        While ind < DRS.Length
            myFamily = DRS(ind)
            mySchoolROUPS = AllLists.SchoolGroups.FindByCG(myFamily.CG)
            If Not IsNothing(mySchoolROUPS) Then
                NewPupil(0) += mySchoolROUPS.NC - mySchoolROUPS.HNC
                NewPupil(1) += mySchoolROUPS.NC1 - mySchoolROUPS.HNC1
                NewPupil(2) += mySchoolROUPS.NC2 - mySchoolROUPS.HNC2
                ' A group with NC = 0 is collected by key so its name can be listed as having no
                ' count data.
                If mySchoolROUPS.NC = 0 Then NotSet = NotSet.Append(myFamily.CG).ToArray
                HomePupil(0) += mySchoolROUPS.HNC
                HomePupil(1) += mySchoolROUPS.HNC1
                HomePupil(2) += mySchoolROUPS.HNC2
            End If
            ind += 1
        End While
        Dim LabelText As String = "Всего учеников " & NewPupil(0) & "/" & NewPupil(1) & "/" & NewPupil(2)
        Dim Stateless As String = ""
        If NotSet.Length > 0 Then
            Stateless = "нет информаци о наполняемости в " & AllLists.SchoolGroups.FindByCG(NotSet(0)).GN
            ' Names are joined as "a", "a и b" or "a, b и c": every name but the last gets a comma
            ' and the last gets "и".
            For i As Integer = 1 To UBound(NotSet)
                If i < UBound(NotSet) Then
                    Stateless &= ", " & AllLists.SchoolGroups.FindByCG(NotSet(i)).GN
                Else
                    Stateless &= " и " & AllLists.SchoolGroups.FindByCG(NotSet(i)).GN
                End If
            Next
        End If
        Dim StatelessH As String = ""
        If HomePupil.Sum > 0 Then
            StatelessH = HomePupil(0) & "/" & HomePupil(1) & "/" & HomePupil(2)
        End If
        Label2.Text = LabelText
        If StatelessH <> "" Then
            ' Val reads only the number before the first slash, so "2/1/1" gives 2 and picks the
            ' plural wording, while "1/0/1" picks the singular.
            If Val(StatelessH) > 1 Then
                Label2.Text &= " (с учетом надомников " & StatelessH & ")"
            Else
                Label2.Text &= " (с учетом надомника " & StatelessH & ")"
            End If
        End If
        If Stateless <> "" Then
            Label2.Text &= ", " & Stateless
        End If

    End Sub

    ''' <summary>
    ''' With Ctrl held, every block's current IsSelected state is kept and only restyled. Without
    ''' Ctrl, every block except the one named for CT2 is deselected.
    ''' </summary>
    Public Sub MarkSelectedControls(CT2 As Integer)
        Dim SCASelected As Integer = 0
        If My.Computer.Keyboard.CtrlKeyDown Then
            For Each CTRL As Control In Controls
                If InStr(CTRL.Name, "MGC_") > 0 Then
                    Dim CMGC As MetaGroupControl = CTRL
                    CMGC.SetSelectedStyle()
                    If CMGC.IsSelected Then SCASelected += 1
                End If
            Next
        Else
            For Each CTRL As Control In Controls
                If InStr(CTRL.Name, "MGC_") > 0 Then
                    Dim CMGC As MetaGroupControl = CTRL
                    If CTRL.Name <> "MGC_" & CT2 Then CMGC.IsSelected = False
                    CMGC.SetSelectedStyle()
                    If CMGC.IsSelected Then SCASelected += 1
                End If
            Next
        End If
        ' The spread, align and subject buttons need at least two selected blocks, the same
        ' minimum Button3 and Button4 enforce.
        If SCASelected > 1 Then
            Button3.Enabled = True
            Button3.BackgroundImage = My.Resources.W1
            Button4.Enabled = True
            Button4.BackgroundImage = My.Resources.T1
            Button5.Enabled = True
        Else
            Button3.Enabled = False
            Button3.BackgroundImage = My.Resources.W0
            Button4.Enabled = False
            Button4.BackgroundImage = My.Resources.T0
            Button5.Enabled = False
        End If
    End Sub

    Private Sub DataGridView1_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.RowHeaderMouseClick
        ' The grid's new-row placeholder has no bound row to mark, so clicks on it are ignored.
        If DataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        If MsgBox("Удалить класс?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.ProjectNick) = MsgBoxResult.Yes Then
            ' Setting the IsDeleted cell hides the row through the binding filter while keeping
            ' it, so a later duplicate entry of the same group can bring it back.
            DataGridView1.Rows(e.RowIndex).Cells("IsDeleted").Value = 1
            CalkChildren()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Lefts() As Integer = {}
        Dim MGCS() As String = {}
        For Each CTRL As Control In Controls
            If InStr(CTRL.Name, "MGC_") > 0 Then
                Dim MGC As MetaGroupControl = CTRL
                If MGC.IsSelected Then
                    Lefts = Lefts.Append(CTRL.Left).ToArray
                    MGCS = MGCS.Append(CTRL.Name).ToArray
                End If
            End If
        Next
        If Lefts.Length = 0 Then
            MsgBox("Для выполнения процедуры выравнивания необходимо выбрать минимум две метагруппы", MsgBoxStyle.Information, My.Settings.ProjectNick)
            Exit Sub
        End If
        If Lefts.Length = 1 Then
            MsgBox("Для выполнения процедуры выравнивания необходимо выбрать минимум две метагруппы", MsgBoxStyle.Information, My.Settings.ProjectNick)
            Exit Sub
        End If

        ' The 20 steps are handed out one at a time in turn. Example: three blocks get 7, 7 and 6.
        ' With more than 20 blocks selected, those after the twentieth get 0.
        Dim WIP(UBound(Lefts)) As Integer
        While True
            For Step1 As Integer = 0 To UBound(WIP)
                WIP(Step1) += 1
                If WIP.Sum = 20 Then Exit While
            Next
        End While
        ' Sorting the names along with their left edges keeps the blocks in their current
        ' left-to-right order, so the leftmost blocks receive the larger shares.
        Array.Sort(Lefts, MGCS)
        Dim NewLeft As Integer = 0
        ' One step here is Label2.Width / 20, rounded on assignment; blocks are placed edge to
        ' edge from x = 0.
        Dim OneRectangle As Integer = Label2.Width / 20
        For Step1 As Integer = 0 To UBound(Lefts)
            Dim MGC As MetaGroupControl = Controls(MGCS(Step1))
            MGC.Left = NewLeft * OneRectangle
            MGC.Width = WIP(Step1) * OneRectangle
            ' Each moved block writes its new position and width back through its own control, so
            ' the change reaches the table rows.
            MGC.SendMyCoordinatesToDataBase()
            NewLeft += WIP(Step1)
        Next
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Tops() As Integer = {}
        Dim MGCS() As String = {}
        For Each CTRL As Control In Controls
            If InStr(CTRL.Name, "MGC_") > 0 Then
                Dim MGC As MetaGroupControl = CTRL
                If MGC.IsSelected Then
                    Tops = Tops.Append(CTRL.Top).ToArray
                    MGCS = MGCS.Append(CTRL.Name).ToArray
                End If
            End If
        Next
        If Tops.Length = 0 Then
            MsgBox("Для выполнения процедуры выравнивания необходимо выбрать минимум две метагруппы", MsgBoxStyle.Information, My.Settings.ProjectNick)
            Exit Sub
        End If
        If Tops.Length = 1 Then
            MsgBox("Для выполнения процедуры выравнивания необходимо выбрать минимум две метагруппы", MsgBoxStyle.Information, My.Settings.ProjectNick)
            Exit Sub
        End If
        ' All selected blocks take the smallest Top, so they line up with the highest of them.
        Dim NewTop As Integer = Tops.Min
        For Step1 As Integer = 0 To UBound(Tops)
            Dim MGC As MetaGroupControl = Controls(MGCS(Step1))
            MGC.Top = NewTop
            MGC.SendMyCoordinatesToDataBase()
        Next
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim MGCS() As String = {}
        Dim CPS() As Integer = {}
        For Each CTRL As Control In Controls
            If InStr(CTRL.Name, "MGC_") > 0 Then
                Dim MGC As MetaGroupControl = CTRL
                If MGC.IsSelected Then
                    MGCS = MGCS.Append(CTRL.Name).ToArray
                    ' The current subject key of each selected block is kept only to count how
                    ' many already have a subject.
                    CPS = CPS.Append(MGC.myCP).ToArray
                End If
            End If
        Next

        Dim NewSubjSerch As New SearchSubject()
        NewSubjSerch.InitMe()
        NewSubjSerch.ShowDialog()
        ' A SelectedCP of zero or less means no subject was chosen, and nothing changes. A newly
        ' created subject triggers a reload of Subjects so it can be found.
        If NewSubjSerch.SelectedCP > 0 Then
            If NewSubjSerch.IsNewSubject Then AllLists.Subjects.SetMe()
            ' Cnt counts selected blocks whose key is above zero; when any exist, the user must
            ' confirm the rename, and a No answer leaves every block unchanged.
            Dim Cnt As Integer = CPS.Where(Function(X As Integer) X > 0).Select(Function(X As Integer) X).ToArray.Length
            If Cnt > 0 Then
                Dim MessageText As String = "Внимание!"
                MessageText &= vbLf & "Вы собираетесь изменить наименование предмета в "
                If Cnt = 1 Then
                    MessageText &= "одной из подгрупп."
                Else
                    MessageText &= Cnt & "-х подгруппах."
                End If
                MessageText &= vbLf & "Продолжить выполнение команды?"
                If MsgBox(MessageText, MsgBoxStyle.YesNo + MsgBoxStyle.Question, My.Settings.ProjectNick) <> MsgBoxResult.Yes Then Exit Sub
            End If
            For Each SN In MGCS
                Dim MGC As MetaGroupControl = Controls(SN)
                MGC.SetTheSubject(NewSubjSerch)
            Next
        End If
    End Sub

End Class
