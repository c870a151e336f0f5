''' <summary>
''' Lets the user pick, per subject, how it is passed on (the H_S_Flag column in DataGridView1),
''' saves those choices, and builds one of two reports chosen by MyRegime, which must be set before
''' the form loads. Load fills PrintingDataSet.SubjectExport from the saved defaults. Button1
''' reloads the working data, merges new subjects and the edited flags back into DefaultCur, and
''' then fills either AccountantDepartment or PersonTimeSheet. In the first mode ResultingFlag
''' records the outcome of the check, and SetAppearanceOfControls turns it into the label text, the
''' filter on the report data and the state of Button2, which can lift that filter.
''' </summary>
Public Class AccountantDepartmentForm
    'int MyRegime= > AccountantDepartmant ReportViewer, =  2 > PersonTimeSheetGrouped ReportViewer
    'int ResultingFlag= -1 => начальное значение формы, Button1 Enabled = True, обновление таблицы. 
    '                    =  0 => все подготовлено, Button1 Enabled = True, обновление таблицы. Button2 Disabled,
    '                    =  1 => есть неиндентифицированные ошибки, Button1 Enabled = True, обновление таблицы. Button2 Enable, обновление таблицы, ошибки видны
    '                    =  2 => есть неиндентифицированные ошибки, Button1 Enabled = True, обновление таблицы. Button2 Disabled, ошибки НЕ видны
    Public MyRegime As Integer = 1
    ''' <summary>
    ''' Button1_Click builds this as 0, plus 1 when any row has Mistake &gt; 0, plus 2 when any row
    ''' has Negatives &gt; 0, so after a run in mode 1 it is 0 to 3; it stays -1 until such a run
    ''' succeeds.
    ''' </summary>
    Private ResultingFlag As Integer = -1
    ''' <summary>
    ''' DefaultCur holds the remembered per-subject settings (CP, Pri, H_S_Flag) shared by Load and
    ''' Button1_Click; AllSubjects supplies subject names by CP and is loaded before either of them
    ''' looks up a name.
    ''' </summary>
    Dim DefaultCur As New CurDataSet.DefaultCurDataTable, AllSubjects As New AllLists.SubjectsDataTable
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '1. сохраняем введеные руками данные, сохраняем
        '2. Обновляем таблицу ти
        Try
            ' Moving focus off the grid makes it commit the cell being edited, and EndEdit pushes
            ' that edit into SubjectExport, so a flag typed just before the click is not lost.
            Button1.Select()
            SubjectExportBindingSource.EndEdit()
            ' A fresh data set is loaded on each click; SetNC takes the already filled
            ' schoolGroupnos, so that table is loaded first.
            Dim MyTemp As New CurDataSet
            MyTemp.Tarif1.SetMe()
            MyTemp.schoolGroupnos.SetMe()
            MyTemp.SchoolGroups.SetMe
            MyTemp.SchoolGroups.SetNC(MyTemp.schoolGroupnos)
            MyTemp.FamiliesKey.SetMe
            MyTemp.Families.SetMe
            MyTemp.FamilyTimesheet.SetMe
            MyTemp.Family_H.SetMe
            MyTemp.family_ct1.SetMe
            MyTemp.family_nc.SetMe
            MyTemp.SchoolParts.SetMe
            ' Only timesheet rows with IsDeleted = 0 supply subject codes.
            Dim AllCPs() As Integer = (From R In MyTemp.FamilyTimesheet Where R.IsDeleted = 0 Select R.CP).ToArray
            ' A union with an empty array removes duplicates, e.g. {5, 3, 5} becomes {5, 3}.
            AllCPs = AllCPs.Union(New Integer() {}).ToArray
            For Each CP As Integer In AllCPs
                ' Subjects that appear in the timesheet but not yet in the grid are added with
                ' H_S_Flag 1; a CP absent from AllSubjects makes FindByCP return Nothing, and the
                ' resulting exception ends in the Catch below.
                If IsNothing(PrintingDataSet.SubjectExport.FindByCP(CP)) Then
                    PrintingDataSet.SubjectExport.Rows.Add({CP, AllSubjects.FindByCP(CP).SubjectName, 1})
                End If
            Next
            For Each R As PrintingDataSet.SubjectExportRow In PrintingDataSet.SubjectExport
                If IsNothing(DefaultCur.FindByCP(R.CP)) Then
                    Dim MyRow As CurDataSet.DefaultCurRow = DefaultCur.NewDefaultCurRow
                    MyRow.CP = R.CP
                    ' New subjects go to the end of the priority order: existing Pri values 2 and
                    ' 7 give 8, and an empty table gives 0 + 1 = 1.
                    MyRow.Pri = DefaultCur.Select(Function(X) X.Pri).ToArray.DefaultIfEmpty(0).Max + 1
                    MyRow.H_S_Flag = R.H_S_Flag
                    DefaultCur.Rows.Add(MyRow)
                Else
                    ' Known subjects keep their Pri and only take the flag chosen in the grid;
                    ' DefaultCur rows whose CP is not in the grid are left unchanged.
                    DefaultCur.FindByCP(R.CP).H_S_Flag = R.H_S_Flag
                End If
            Next
            ' Saved in both modes and before the report step, so an exception while building the
            ' report comes after this save.
            DefaultCur.SaveMe()
            If MyRegime = 1 Then
                PrintingDataSet.AccountantDepartment.SetMe(MyTemp, AllSubjects, PrintingDataSet.SubjectExport)
                ResultingFlag = 0
                ' Example: one row with Mistake 2 and no negatives gives 0 + 1 = 1; negatives
                ' alone give 2; both give 3.
                If PrintingDataSet.AccountantDepartment.Select(Function(X) X.Mistake).ToArray.Sum > 0 Then ResultingFlag += 1
                If PrintingDataSet.AccountantDepartment.Select(Function(X) X.Negatives).ToArray.Sum > 0 Then ResultingFlag += 2
                ReportViewer1.RefreshReport()
            Else
                PrintingDataSet.PersonTimeSheet.SetMe(MyTemp, PrintingDataSet.SubjectExport)
                ReportViewer2.RefreshReport
            End If
            SetAppearanceOfControls()
        Catch ex As Exception
            MsgBox("Не удалось сохранить. Попробуйте еще раз, пожалуйста, может быть тогда получится.", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
        End Try
    End Sub

    Private Sub AccountantDepartmentForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Choose picks the title by MyRegime (1 or 2) and returns Nothing for any other value,
        ' leaving only the date from the DayOn setting.
        Me.Text = Choose(MyRegime, "Выгрузка для бухгалтерии на ", "Нагрузка учителей на ") & Format(My.MySettings.Default.DayOn, "dd MMMM yyyy")
        ' The form fills the primary screen, less 20 px of width and 80 px of height, anchored at
        ' the top-left corner.
        Dim MaxW As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - 20
        Dim MaxH As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(MaxW, MaxH)

        DataGridView1.Columns("CPDataGridViewTextBoxColumn").Visible = False
        DataGridView1.Columns("HSFlagDataGridViewTextBoxColumn").Width = 150
        DataGridView1.Columns("HSFlagDataGridViewTextBoxColumn").HeaderText = "Как передавать"

        With DataGridView1.Columns("SubjectUserNameDataGridViewTextBoxColumn")
            .HeaderText = "Предмет"
            .SortMode = DataGridViewColumnSortMode.NotSortable
            .DefaultCellStyle.BackColor = SystemColors.Control
            .DefaultCellStyle.SelectionBackColor = SystemColors.ControlDarkDark
            .ReadOnly = True
            ' The subject column takes the grid width left after the flag column, less 25 px.
            .Width = DataGridView1.Width - 25 - DataGridView1.Columns("HSFlagDataGridViewTextBoxColumn").Width
        End With
        ' Called before the data loads; with ResultingFlag still -1 it only sets texts and button
        ' states.
        SetAppearanceOfControls()
        AllSubjects.SetMe()
        PrintingDataSet.H_S_FlagS.SetMe()
        DefaultCur.SetMe()
        ' SubjectExport is rebuilt from the saved defaults on every load, so the grid starts with
        ' exactly the subjects in DefaultCur.
        PrintingDataSet.SubjectExport.Clear()
        For Each R As CurDataSet.DefaultCurRow In DefaultCur.Rows
            PrintingDataSet.SubjectExport.Rows.Add(R.CP, AllSubjects.FindByCP(R.CP).SubjectName, R.H_S_Flag)
        Next
        SubjectExportBindingSource.Sort = "SubjectUserName"
        ' Only the viewer for the current mode is shown; its table column gets 68 percent and the
        ' hidden one 2 percent.
        If MyRegime = 1 Then
            ReportViewer1.Visible = True
            ReportViewer2.Visible = False
            TableLayoutPanel1.ColumnStyles(0) = New ColumnStyle(SizeType.Percent, 68)
            TableLayoutPanel1.ColumnStyles(1) = New ColumnStyle(SizeType.Percent, 2)
        Else
            ReportViewer1.Visible = False
            ReportViewer2.Visible = True
            TableLayoutPanel1.ColumnStyles(0) = New ColumnStyle(SizeType.Percent, 2)
            TableLayoutPanel1.ColumnStyles(1) = New ColumnStyle(SizeType.Percent, 68)
        End If

    End Sub
    ''' <summary>
    ''' Sets the visible state from MyRegime and, in mode 1, from ResultingFlag; cases 1 to 3 filter
    ''' the report data down to rows with mistakes or negatives.
    ''' </summary>
    Private Sub SetAppearanceOfControls()
        If MyRegime = 1 Then
            Button2.Visible = True
            Button1.Text = "Подготовить файл выгрузки"
            Select Case ResultingFlag
                Case -1
                    Button1.Enabled = True
                    With Button2
                        .Text = ""
                        .Enabled = False
                    End With
                    With Label1
                        .Text = "Глубокоуважаемый пользователь!" & Chr(10)
                        .Text &= "Чтобы подготовить данные к экспорту в бухгалтерию, нажмите на кнопку "
                        .Text &= "'Подготовить файл выгрузки' (зеленая такая, расположена внизу формы)"
                        .ForeColor = Color.DarkBlue
                    End With
                Case 0
                    Button1.Enabled = True
                    With Button2
                        .Text = ""
                        .Enabled = False
                    End With
                    With Label1
                        .Text = "Данные подготовлены. " & Chr(10)
                        .Text &= "Теперь их можно экспортировать в формат *.xlsx или *.txt, и получившийся после этого файл передать экономисту." & Chr(10)
                        .ForeColor = Color.DarkGreen
                    End With
                    AccountantDepartmentBindingSource.Filter = ""
                ' Only this case (mistakes without negatives) lets Button2 clear the filter; cases
                ' 2 and 3 disable it.
                Case 1
                    Button1.Enabled = True
                    With Button2
                        .Text = "Игнорировать проблему"
                        .Enabled = True
                    End With
                    With Label1
                        .Text = "Данные подготовлены, но проверка показала, что количество детей проставлено не везде, где это требуется для корректных расчетов." & Chr(10)
                        .Text &= "Рекомендуем передавать файл экономисту после устранения недочетов."
                        .ForeColor = Color.DarkRed
                    End With
                    AccountantDepartmentBindingSource.Filter = "Mistake >0 OR Negatives >0"
                Case 2
                    AccountantDepartmentBindingSource.Filter = "Mistake >0 OR Negatives >0"
                    Button1.Enabled = True
                    With Button2
                        .Text = "Игнорировать проблему"
                        .Enabled = False
                    End With
                    With Label1
                        .Text = "Данные подготовлены, но проверка показала, что в данных есть отрицательные значения." & Chr(10)
                        .Text &= "Пожалуйста, проверьте корректность численности инвалидов. Пока НЕ рекомендуем передавать такой файл экономисту."
                        .ForeColor = Color.DeepPink
                    End With
                Case 3
                    AccountantDepartmentBindingSource.Filter = "Mistake >0 OR Negatives >0"
                    Button1.Enabled = True
                    With Button2
                        .Text = "Игнорировать проблему"
                        .Enabled = False
                    End With
                    With Label1
                        .Text = "Данные подготовлены, но проверка показала, что количество детей проставлено не везде, где это требуется для корректных расчетов." & Chr(10)
                        .Text &= "Пожалуйста, проверьте корректность численности инвалидов. Пока НЕ рекомендуем передавать такой файл экономисту."
                        .ForeColor = Color.DeepPink
                    End With
            End Select
        Else
            ' In mode 2 Button2 is hidden, and the label is the same whatever the last run
            ' produced.
            Button2.Visible = False
            Button1.Text = "Обновить таблицу с нагрузкой"
            With Label1
                .Text = "Глубокоуважаемый пользователь!" & Chr(10)
                .Text &= "Чтобы посмотреть нагрузку учителей, нажмите на кнопку "
                .Text &= "'Обновить таблицу с нагрузкой' (зеленая такая, расположена внизу формы)"
                .ForeColor = Color.DarkBlue
            End With

        End If
    End Sub

    ''' <summary>
    ''' Removes the problem-only filter so the report shows every row again; ResultingFlag is not
    ''' changed, so the next SetAppearanceOfControls call reapplies the filter.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        AccountantDepartmentBindingSource.Filter = ""
        ReportViewer1.RefreshReport()
    End Sub
End Class
