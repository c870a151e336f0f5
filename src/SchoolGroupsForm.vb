''' <summary>
''' A window for listing, editing and saving the school's classes for the date in the DayOn setting,
''' with the rows shown in a grid bound to SchoolGroupsBindingSource over CurDataSet.SchoolGroups.
''' InitMe must run before the form loads: it fills the lookup tables in dependency order and sets
''' the defaults for new rows. Load then lays out the grid, and the NotSetYet flag stops filtering
''' until layout is complete. Button1 saves by normalizing and checking names and group sizes,
''' writing inserts and taking their new keys, then applying the remaining changes before closing.
''' </summary>
Public Class SchoolGroupsForm
    Public Sub InitMe()
        FilterControl1.InitMe()

        ' Only the row with key 0 is relabelled, and only if it exists.
        Dim SPr As CurDataSet.SchoolPartsRow = FilterControl1.CurDataSet.SchoolParts.FindByCSP(0)
        If Not IsNothing(SPr) Then
            SPr.ShortName = " все стр.подр."
        End If
        CurDataSet.InterfaceFlag.SetToAssignTOG()
        CurDataSet.InterfaceFlag1.SetToFilterTOG()
        ' The order matters: SPForSG reads SchoolParts, ListOfTeachers reads Tarif1, and the SetNC
        ' and SetKlRuk calls below read tables set here.
        CurDataSet.SchoolParts.SetMe()
        CurDataSet.SPForSG.SetMe(CurDataSet.SchoolParts)
        CurDataSet.Tarif1.SetMe()
        CurDataSet.ListOfTeachers.SetMe(CurDataSet.Tarif1)
        CurDataSet.schoolGroupnos.SetMe()
        CurDataSet.KlRuk.SetMe()

        CurDataSet.SchoolGroups.SetMe()

        ' New rows get the current year code and the filtered school part, so rows added in the
        ' grid start out matching the filter.
        CurDataSet.SchoolGroups.CYColumn.DefaultValue = CodeOfTheYear()
        CurDataSet.SchoolGroups.CSPColumn.DefaultValue = My.MySettings.Default.FilterSP
        SetTOGDefaultValue()

        CurDataSet.SchoolGroups.SetNC(CurDataSet.schoolGroupnos)

        CurDataSet.SchoolGroups.SetKlRuk(CurDataSet.KlRuk, CurDataSet.ListOfTeachers)
    End Sub
    Private Sub SetTOGDefaultValue()
        ' FilterTOG 0 and FilterTOG 1 both give an NC default of 25, and with 0 the type default
        ' falls back to 1; any other type starts with an NC of 1.
        If My.MySettings.Default.FilterTOG = 0 Then
            CurDataSet.SchoolGroups.TOGColumn.DefaultValue = 1
            CurDataSet.SchoolGroups.NCColumn.DefaultValue = 25
        Else
            CurDataSet.SchoolGroups.TOGColumn.DefaultValue = My.MySettings.Default.FilterTOG
            If CurDataSet.SchoolGroups.TOGColumn.DefaultValue = 1 Then
                CurDataSet.SchoolGroups.NCColumn.DefaultValue = 25
            Else
                CurDataSet.SchoolGroups.NCColumn.DefaultValue = 1
            End If
        End If
    End Sub
    Private Sub SchoolGroupsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form fills the primary screen from the top-left corner, less 20 pixels of width and
        ' 80 of height.
        Dim W As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim H As Integer = Screen.PrimaryScreen.Bounds.Height - 80
        Dim P As New Point(0, 0)
        Location = P
        ClientSize = New Size(W, H)

        With DataGridView3
            With .Columns
                .Item("CY").Visible = False
                .Item("P").Visible = False
                .Item("CGDataGridViewTextBoxColumn").Visible = False

                .Item("GNDataGridViewTextBoxColumn").Width = 150
                .Item("NickDataGridViewTextBoxColumn").Width = 150
                .Item("NickDataGridViewTextBoxColumn").HeaderText = "Примечание" & vbLf & "(напр., профиль)"
                .Item("TOGDataGridViewTextBoxColumn").Width = 100
                .Item("CSPDataGridViewTextBoxColumn1").Width = 100
                .Item("NC").Width = 100
                ' Each count header shows the DayOn date, so the user sees which day the figures
                ' refer to.
                .Item("NC").HeaderText = "Детей всего" & vbLf & "(на " & Format(My.MySettings.Default.DayOn, "dd.MM") & ")"
                .Item("NC1").Width = 100
                .Item("NC1").HeaderText = "Инв. k=2" & vbLf & "(на " & Format(My.MySettings.Default.DayOn, "dd.MM") & ")"
                .Item("NC2").Width = 100
                .Item("NC2").HeaderText = "Инв. k=3" & vbLf & "(на " & Format(My.MySettings.Default.DayOn, "dd.MM") & ")"
                .Item("CT1").HeaderText = "Классный руководитель" & vbLf & "(на " & Format(My.MySettings.Default.DayOn, "dd.MM.yyyy") & ")"
                ' CT1 takes the remaining width. For example, a 1200-pixel grid minus 45 and the
                ' seven fixed widths (150+150+100×5 = 800) leaves 355.
                .Item("CT1").Width = DataGridView3.Width - 20 - 25 - .Item("GNDataGridViewTextBoxColumn").Width - .Item("NickDataGridViewTextBoxColumn").Width - .Item("TOGDataGridViewTextBoxColumn").Width - .Item("CSPDataGridViewTextBoxColumn1").Width - .Item("NC").Width - .Item("NC1").Width - .Item("NC2").Width

            End With
        End With

        ' P holds the leading number of the class name, so classes sort numerically: "9б" (P 9)
        ' comes before "10а" (P 10), which a plain text sort would reverse.
        SchoolGroupsBindingSource.Sort = "P, GN, TOG"

        Me.ComboBox1.SelectedValue = My.MySettings.Default.FilterTOG
        FilterControl1.SetSizes()
        ' Adding and editing are allowed only when DayOn is day 1 of month 9. On any other date
        ' the grid is read-only.
        If (My.MySettings.Default.DayOn.Day = 1) And (My.MySettings.Default.DayOn.Month = 9) Then
            DataGridView3.AllowUserToAddRows = True
            DataGridView3.Enabled = True
        Else
            DataGridView3.AllowUserToAddRows = False
            DataGridView3.Enabled = False
        End If
        Me.Text = "Список класов на " & Format(My.MySettings.Default.DayOn, "dd MMMM yyyy")

        ' The flag must be cleared before the call, or SetSchoolGroupsFilter would return at once
        ' and no filter would be applied.
        NotSetYet = False
        SetSchoolGroupsFilter()
    End Sub
    ''' <summary>
    ''' Stays True until Load finishes, so the filter and combo handlers do nothing during setup. It
    ''' is set back to True after a successful save, so events raised while closing are ignored.
    ''' </summary>
    Dim NotSetYet As Boolean = True
    Public Sub SetSchoolGroupsFilter()
        If NotSetYet Then Exit Sub
        SchoolGroupsBindingSource.Filter = SchoolGroupFilter()
        ' Keeps the new-row default in step with the current FilterSP setting whenever the filter
        ' is reapplied.
        CurDataSet.SchoolGroups.CSPColumn.DefaultValue = My.MySettings.Default.FilterSP
        PaintSP()
    End Sub
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        ' The list's binding selects its first item before Load; that must not overwrite the kept type.
        If NotSetYet Then Exit Sub
        ' The chosen type is stored in settings, then used for the new-row defaults and the
        ' filter.
        My.MySettings.Default.FilterTOG = CInt(ComboBox1.SelectedValue)
        SetTOGDefaultValue()
        SetSchoolGroupsFilter()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Moving focus to the button commits any cell still being edited before EndEdit pushes it
        ' into the row.
        Button1.Select()
        Try
            SchoolGroupsBindingSource.EndEdit()
            If DataIsCorrect() Then
                If ProperLenth() Then
                    ' Deb starts empty. The loop below pairs Deb(i) with NKey(i) by index, so if
                    ' no entries come back the loop runs 0 To -1 and does nothing.
                    Dim Deb As Integer() = {}
                    Dim arr() As String = CurDataSet.SchoolGroups.InsertToSQLArray(Deb)
                    If arr.Length > 0 Then
                        Dim NKey() As Integer = GetTheKeyForTheTable(arr)
                        For i As Integer = 0 To UBound(Deb)
                            Dim SGR As CurDataSet.SchoolGroupsRow = CurDataSet.SchoolGroups.FindByCG(Deb(i))
                            If Not IsNothing(SGR) Then
                                ' The inserted row takes its key from the database. Its current
                                ' name and note become the "old" values, so the following change
                                ' pass starts from the saved state.
                                SGR.CG = NKey(i)
                                SGR.GNOld = SGR.GN
                                If SGR.IsNickNull Then SGR.Nick = ""
                                SGR.NickOld = SGR.Nick
                            End If
                        Next
                    End If

                    Dim arr2() As String = CurDataSet.SchoolGroups.ChangesToSQLArray(CurDataSet.schoolGroupnos)

                    ' The form closes only if applying the changes succeeds. Otherwise it stays
                    ' open with the edits kept.
                    If ApplySQLArrayToDB(arr2, False, True) Then
                        NotSetYet = True
                        Me.Close()
                    End If

                End If
            End If
        Catch ex As Exception
            ' Any exception in the save path ends here, and the form stays open.
            MsgBox("Не сохраняется (", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
        End Try
    End Sub
    ''' <summary>
    ''' Checks only the rows the grid currently shows, skipping the new-row placeholder. An empty
    ''' (DBNull) name or note counts as length 0, and the first value over 8 characters stops the
    ''' save.
    ''' </summary>
    Private Function ProperLenth() As Boolean
        For Each r As DataGridViewRow In Me.DataGridView3.Rows
            If Not r.IsNewRow Then
                Dim c As String = ""
                If Not IsDBNull(r.Cells.Item("GNDataGridViewTextBoxColumn").Value) Then c = r.Cells.Item("GNDataGridViewTextBoxColumn").Value
                If c.Length > 8 Then
                    MsgBox("Наименование класса" & vbLf & vbLf & "'" & c & "'" & vbLf & vbLf & "содержит больше 8 символов" & vbLf & "(сохранение невозможно)", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
                    Return False
                End If
                c = ""
                If Not IsDBNull(r.Cells.Item("NickDataGridViewTextBoxColumn").Value) Then c = r.Cells.Item("NickDataGridViewTextBoxColumn").Value
                If c.Length > 8 Then
                    MsgBox("Примечание" & vbLf & vbLf & "'" & c & "'" & vbLf & vbLf & "содержит больше 8 символов" & vbLf & "(сохранение невозможно)", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
                    Return False
                End If
            End If
        Next
        Return True
    End Function
    Private Sub DataGridView3_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView3.RowHeaderMouseClick
        If e.RowIndex < 0 Then Exit Sub
        If DataGridView3.Rows(e.RowIndex).IsNewRow Then Exit Sub
        If MsgBox("Удалить класс?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, My.MySettings.Default.ProjectNick) = MsgBoxResult.Yes Then

            ' The row is not removed from the table. Setting CY to 0 takes it out of every check
            ' in DataIsCorrect, because those select "CY >0".
            DataGridView3.Rows(e.RowIndex).Cells.Item("CY").Value = 0
            Button1.Select()
            SchoolGroupsBindingSource.EndEdit()
            SetSchoolGroupsFilter()
        End If
    End Sub
    Private Sub DataGridView3_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellEndEdit
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Select Case DataGridView3.Columns(e.ColumnIndex).Name
            Case "GNDataGridViewTextBoxColumn"
                ' Val reads the leading digits, so "10а" gives 10 and a name with no leading digit
                ' gives 0.
                DataGridView3.Rows(e.RowIndex).Cells.Item("P").Value = Val(DataGridView3.Rows(e.RowIndex).Cells.Item("GNDataGridViewTextBoxColumn").Value)
                SchoolGroupsBindingSource.EndEdit()
                ' After EndEdit, P is recomputed for every row in the table, not just the edited
                ' one.
                For Each SGR As CurDataSet.SchoolGroupsRow In CurDataSet.SchoolGroups.Rows
                    SGR.P = Val(SGR.GN)
                Next
            Case "CSPDataGridViewTextBoxColumn1"
                PaintSP()
        End Select
    End Sub
    Private Function DataIsCorrect() As Boolean
        'Проверяем имена классов: приводим к нижнему регистру и убираем пробелы

        Dim SGRs() As DataRow = CurDataSet.SchoolGroups.Select("CY >0")
        For i As Integer = 0 To SGRs.Length - 1
            Dim SGR As CurDataSet.SchoolGroupsRow = CType(SGRs(i), CurDataSet.SchoolGroupsRow)
            ' Each name is lower-cased and trimmed, and all inner spaces are removed, so " 5 А "
            ' becomes "5а". Replace removes every space in one pass, so the loop stops on its
            ' second check.
            SGR.GN = LCase(SGR.GN)
            SGR.GN = Trim(SGR.GN)
            Do
                If SGR.GN.Length = Replace(SGR.GN, " ", "").Length Then Exit Do
                SGR.GN = Replace(SGR.GN, " ", "")
            Loop
        Next
        Dim Klasses As String()
        'проверяем, не заведены ли классы больше одного раза


        Klasses = (From r As DataRow In CurDataSet.SchoolGroups.Select("TOG =1 AND CY >0") Select CType(r, CurDataSet.SchoolGroupsRow)).Select(Function(cg) cg.GN).ToArray
        Dim DistinctClasses(-1) As String
        Dim ArrNofClasses(-1) As Integer
        ' DistinctClasses and ArrNofClasses grow together and share indexes. For example,
        ' {"5а","5б","5а"} gives {"5а","5б"} with counts {2,1}, and only "5а 2 раза" is reported.
        For i As Integer = 0 To UBound(Klasses)
            Dim Ind As Integer = Array.IndexOf(DistinctClasses, Klasses(i))
            If Ind < 0 Then
                ReDim Preserve DistinctClasses(DistinctClasses.Length)
                DistinctClasses(UBound(DistinctClasses)) = Klasses(i)
                ReDim Preserve ArrNofClasses(ArrNofClasses.Length)
                Ind = UBound(ArrNofClasses)
            End If
            ArrNofClasses(Ind) = ArrNofClasses(Ind) + 1
        Next
        Dim Msg As String = ""
        For i As Integer = 0 To UBound(ArrNofClasses)
            If ArrNofClasses(i) > 1 Then
                Dim NextMsg As String = DistinctClasses(i) & " " & ArrNofClasses(i) & " раза"
                If Msg = "" Then
                    Msg = NextMsg
                Else
                    Msg = Msg & vbLf & NextMsg
                End If
            End If
        Next
        If Msg <> "" Then
            Dim FullMsg As String = "Внимание!" & vbLf & "Некоторые классы встречаются более одного раза:"
            FullMsg = FullMsg & vbLf & Msg
            MsgBox(FullMsg, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Return False
        End If


        'проверяем численность групп
        For Each SGR As CurDataSet.SchoolGroupsRow In CurDataSet.SchoolGroups.Select("CY >0")
            ' The two sub-counts together may not exceed the total. For example, NC 2 with NC1 2
            ' and NC2 1 fails (3 > 2) and is listed as "(2/2/1)"; Msg is still empty here because
            ' a duplicate error would already have returned.
            If SGR.NC1 + SGR.NC2 > SGR.NC Then
                Dim NextMsg As String = SGR.GN
                If SGR.TOG = 2 Then
                    NextMsg = NextMsg & " надомник"
                ElseIf SGR.TOG = 3 Then
                    NextMsg = NextMsg & " индивидуал"
                End If
                NextMsg = NextMsg & " (" & SGR.NC & "/" & SGR.NC1 & "/" & SGR.NC2 & ")"
                If Msg = "" Then
                    Msg = NextMsg
                Else
                    Msg = Msg & vbLf & NextMsg
                End If
            End If
        Next
        If Msg <> "" Then
            Dim FullMsg As String = "Некорректная численность в некоторых группах:"
            FullMsg = FullMsg & vbLf & Msg
            MsgBox(FullMsg, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Having this handler, even an empty one, stops the grid from showing its own error dialog for
    ''' values it cannot convert.
    ''' </summary>
    Private Sub DataGridView3_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView3.DataError

    End Sub
    Private Sub PaintSP()
        For Each r As DataGridViewRow In DataGridView3.Rows
            If Not r.IsNewRow Then
                ' Each visible row is coloured by its school part, with the single CSP value
                ' passed as a one-element array. This runs after each filter change and after each
                ' edit of that column.
                r.DefaultCellStyle.BackColor = CurDataSet.SchoolParts.Get_CSP_Color(New Integer() {r.Cells.Item("CSPDataGridViewTextBoxColumn1").Value})
            End If
        Next
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closes without running the save path in Button1_Click.
        Me.Close()
    End Sub
End Class
