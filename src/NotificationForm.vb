' Builds per-school teacher notifications for the current school year and prints them through a
' report viewer. InitMe must run first: it loads the tables and fills the parallel Teachers and
' TimeSheets arrays, and it adds one Notification1 grid row per qualifying teacher. The user then
' marks which teachers to include (UseMe) and edits the signatory text in the NotificationBot
' grid. Button2 commits those edits, saves them, and passes the arrays and the selected teachers
' to Notification2 before the report refreshes. The ShowKids flag is read from and written to the
' schools table in PostgreSQL, keyed by the configured school code.
Imports Npgsql
Public Class NotificationForm

    Private AllSubjects As New AllLists.SubjectsDataTable

    ''' <summary>
    ''' Loads every table it reads, then walks the current non-deleted families of this school. A
    ''' family counts only if at least one of its groups belongs to the current year. For each of
    ''' its timesheets there must be exactly one current Family_H row with H &gt; 0, and exactly one
    ''' current teacher who also has a current Tarif1 row. That timesheet's CFH is then filed under
    ''' the teacher.
    ''' </summary>
    Public Sub InitMe()
        AllSubjects.SetMe()
        Me.CurDataSet.InterfaceFlag.SetShowOrHide()
        Me.CurDataSet.Tarif1.SetMe()
        Me.CurDataSet.schoolGroupnos.SetMe()
        Me.CurDataSet.SchoolGroups.SetMe()
        ' Runs after both group tables are loaded, because it is given schoolGroupnos.
        Me.CurDataSet.SchoolGroups.SetNC(Me.CurDataSet.schoolGroupnos)
        Me.CurDataSet.FamiliesKey.SetMe()
        Me.CurDataSet.Families.SetMe()
        Me.CurDataSet.FamilyTimesheet.SetMe()
        Me.CurDataSet.Family_H.SetMe()
        Me.CurDataSet.family_ct1.SetMe()
        Me.CurDataSet.family_nc.SetMe()
        Me.CurDataSet.NotificationBot.SetMe()
        Dim CurrentTeachers() As Integer = (From X As CurDataSet.Tarif1Row In Me.CurDataSet.Tarif1.Select(CurrentDateFilter()) Select X.CT1).ToArray
        Dim CurrentGroups() As Integer = (From X As CurDataSet.SchoolGroupsRow In Me.CurDataSet.SchoolGroups.Select("CY =" & CodeOfTheYear()) Select X.CG).ToArray
        Dim CurrentFamilies() As Integer = (From X As CurDataSet.FamiliesKeyRow In Me.CurDataSet.FamiliesKey.Select("IsDeleted =0 AND CY =" & CodeOfTheYear() & " AND CS =" & My.MySettings.Default.CodeSchool) Select X.CF).ToArray
        For Each CF As Integer In CurrentFamilies
            Dim FamilyGroups() As Integer = (From X As CurDataSet.FamiliesRow In Me.CurDataSet.Families.Select("IsDeleted =0 AND CF =" & CF) Select X.CG).ToArray
            If FamilyGroups.Intersect(CurrentGroups).ToArray.Length > 0 Then
                Dim FamilyTimesheets() As Integer = (From X As CurDataSet.FamilyTimesheetRow In Me.CurDataSet.FamilyTimesheet.Select("IsDeleted =0 AND CF =" & CF) Select X.CT2).ToArray
                For Each CT2 As Integer In FamilyTimesheets
                    Dim HRows() As CurDataSet.Family_HRow = CType(Me.CurDataSet.Family_H.Select("CT2 =" & CT2 & " AND " & CurrentDateFilter() & " AND H >0"), CurDataSet.Family_HRow())
                    If HRows.Length = 1 Then
                        Dim FamilyTeachers() As Integer = (From X As CurDataSet.family_ct1Row In Me.CurDataSet.family_ct1.Select("CT2 =" & CT2 & " AND " & CurrentDateFilter()) Select X.CT1).ToArray
                        If FamilyTeachers.Length > 0 Then
                            If FamilyTeachers.Length = 1 Then
                                If Array.IndexOf(CurrentTeachers, FamilyTeachers(0)) > -1 Then
                                    Dim Index As Integer = Array.IndexOf(Teachers, FamilyTeachers(0))
                                    ' The first time a teacher is seen, a grid row, a Teachers
                                    ' entry and an empty TimeSheets slot are added together, so
                                    ' the two arrays stay index-aligned. For example, with
                                    ' Teachers empty, teacher 12 becomes Teachers(0), the empty
                                    ' slot becomes TimeSheets(0), and Index is 0.
                                    If Index < 0 Then
                                        Me.PrintingDataSet.Notification1.Rows.Add(New Object() {FamilyTeachers(0), Me.CurDataSet.Tarif1.FindByCT1(FamilyTeachers(0)).FIO})
                                        Teachers = Teachers.Append(FamilyTeachers(0)).ToArray
                                        TimeSheets = TimeSheets.Append(New Integer() {}).ToArray
                                        Index = UBound(TimeSheets)
                                    End If
                                    ' The same teacher can collect CFH values from many families.
                                    TimeSheets(Index) = TimeSheets(Index).Append(HRows(0).CFH).ToArray
                                End If
                            Else
                                Debugger.Break()
                            End If
                        End If
                    ElseIf HRows.Length > 1 Then
                        Debugger.Break()
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub NotificationForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim SomeDate = FirstDayOfTheYear()
        ' The second year is printed as the following year minus 2000, giving the short two-digit
        ' form for years 2000–2099.
        Me.Text = "Уведомления на " & SomeDate.Year & "/" & SomeDate.Year + 1 - 2000 & " учебный год"
        Dim w As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim h As Integer = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point With {.X = 0,
                                     .Y = 0}
        Me.ClientSize = New Size With {.Width = w, .Height = h}
        DataGridView1.Columns("CT1DataGridViewTextBoxColumn").Visible = False
        DataGridView1.Columns("UseMeDataGridViewTextBoxColumn").Visible = False
        With DataGridView1.Columns("FIODataGridViewTextBoxColumn")
            .Visible = True
            ' The name column takes the grid width left after the 150-pixel label column and a
            ' 25-pixel margin. DataGridView2 uses the same split.
            .Width = DataGridView1.Width - 25 - 150
        End With
        With DataGridView1.Columns("UseMeTextDataGridViewTextBoxColumn")
            .Visible = True
            .Width = 150
        End With
        DataGridView2.Columns("BotTextDataGridViewTextBoxColumn").Width = DataGridView2.Width - 25 - 150
        DataGridView2.Columns("VDataGridViewTextBoxColumn").Width = 150
        ' ShowAll starts at 0, so this first call flips it to 1 and marks every row already added
        ' by InitMe as included.
        SetShowOrNot()
        Notification1BindingSource.Sort = "FIO"
        NotificationBotBindingSource.Sort = "B"
        ShowKids = GetShowKids()
        SetButton3Text()
    End Sub

    Private Sub SetButton3Text()
        If ShowKids = 1 Then
            Button3.Text = "Показать колонку с детьми"
        Else
            Button3.Text = "Скрыть колонку с детьми"
        End If
    End Sub

    ''' <summary>
    ''' Toggles ShowAll and applies it to every Notification1 row. Choose is 1-based, so with
    ''' ShowAll 0 the row label is "Скрыть" and Button1 offers "Показать всех"; with 1 the labels
    ''' swap.
    ''' </summary>
    Private Sub SetShowOrNot()
        If ShowAll = 1 Then
            ShowAll = 0
        Else
            ShowAll = 1
        End If
        For Each R As PrintingDataSet.Notification1Row In Me.PrintingDataSet.Notification1.Rows
            R.UseMe = ShowAll
            R.UseMeText = Choose(ShowAll + 1, "Скрыть", "Показать")
        Next
        Button1.Text = Choose(ShowAll + 1, "Показать", "Скрыть") & " всех"
    End Sub

    ''' <summary>
    ''' 0 or 1, flipped by SetShowOrNot before each use.
    ''' </summary>
    Private ShowAll As Integer = 0
    ''' <summary>
    ''' Teacher codes; index i matches TimeSheets(i).
    ''' </summary>
    Private Teachers() As Integer = {}
    ''' <summary>
    ''' For each teacher, the CFH values gathered in InitMe.
    ''' </summary>
    Private TimeSheets()() As Integer = {}

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SetShowOrNot()
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks give index -1 and are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If DataGridView1.Columns(e.ColumnIndex).Name = "UseMeTextDataGridViewTextBoxColumn" Then
            ' Only the label column toggles inclusion. The hidden UseMe cell flips between 0 and
            ' 1, and the label is recomputed with the same Choose mapping as SetShowOrNot.
            If DataGridView1.Rows(e.RowIndex).Cells("UseMeDataGridViewTextBoxColumn").Value = 1 Then
                DataGridView1.Rows(e.RowIndex).Cells("UseMeDataGridViewTextBoxColumn").Value = 0
            Else
                DataGridView1.Rows(e.RowIndex).Cells("UseMeDataGridViewTextBoxColumn").Value = 1
            End If
            DataGridView1.Rows(e.RowIndex).Cells("UseMeTextDataGridViewTextBoxColumn").Value = Choose(DataGridView1.Rows(e.RowIndex).Cells("UseMeDataGridViewTextBoxColumn").Value + 1, "Скрыть", "Показать")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' EndEdit pushes pending grid edits into the tables, so the UseMe toggles and signatory
        ' text are present before saving and filtering.
        Notification1BindingSource.EndEdit()
        NotificationBotBindingSource.EndEdit()
        Me.CurDataSet.NotificationBot.SaveMe()
        ' Only teachers still marked UseMe = 1 are passed on; the full Teachers and TimeSheets
        ' arrays go along with them.
        Dim UseMeTeachers() As Integer = (From X As PrintingDataSet.Notification1Row In Me.PrintingDataSet.Notification1 Where X.UseMe = 1 Select X.CT1).ToArray
        Me.PrintingDataSet.Notification2.SetMe(Teachers, TimeSheets, Me.CurDataSet, Me.AllSubjects, UseMeTeachers, ShowKids)
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub DataGridView2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        ' Only the NotificationBot row with B = 7 edits its text through a prompt. The prompt's
        ' default is the current text, or a placeholder when the cell is null.
        If DataGridView2.Rows(e.RowIndex).Cells("BDataGridViewTextBoxColumn").Value = 7 Then
            If DataGridView2.Columns(e.ColumnIndex).Name = "BotTextDataGridViewTextBoxColumn" Then
                Dim DefaultValue As String = "Подписант от лица школы"
                If Not IsDBNull(DataGridView2.Rows(e.RowIndex).Cells("BotTextDataGridViewTextBoxColumn").Value) Then DefaultValue = DataGridView2.Rows(e.RowIndex).Cells("BotTextDataGridViewTextBoxColumn").Value
                Dim R As String = InputBox("Кто будет подписывать документ?", My.MySettings.Default.ProjectNick, DefaultValue)
                ' InputBox returns an empty string on Cancel as well, so cancelling also shows the
                ' warning and leaves the cell unchanged.
                If R = "" Then
                    MsgBox("Нельзя, чтобы это поле было пустым", vbOKOnly + vbExclamation, My.MySettings.Default.ProjectNick)
                Else
                    DataGridView2.Rows(e.RowIndex).Cells("BotTextDataGridViewTextBoxColumn").Value = R
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns 0 when IsNiceToConnectDB(True) is False, or when the query fails before a row is
    ''' read; any error message is shown in a message box. If several rows match, the value from the
    ''' last one read is kept.
    ''' </summary>
    Private Function GetShowKids() As Integer
        Dim R As Integer = 0
        If IsNiceToConnectDB(True) Then
            Dim PSQLConnection = New NpgsqlConnection(PostgreConnection())
            Try
                PSQLConnection.Open()
                Dim pgre As NpgsqlDataReader
                Using Z As New NpgsqlCommand("SELECT showcids FROM schools WHERE cs=" & My.MySettings.Default.CodeSchool, PSQLConnection)
                    pgre = Z.ExecuteReader()
                    While pgre.Read
                        R = pgre.Item("showcids")
                    End While
                    pgre.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            PSQLConnection.Dispose()
            PSQLConnection.Close()
        End If
        Return R
    End Function

    Private Sub UpdateCids()
        ' Stores the already toggled ShowKids for this school, so the next form load reads the
        ' same setting back.
        Dim Q1 = "UPDATE schools SET showcids =" & ShowKids & " WHERE cs=" & My.MySettings.Default.CodeSchool
        ApplySQLArrayToDB({Q1}, False, True)
    End Sub

    ''' <summary>
    ''' 0 or 1; read from the database on load, and also passed to Notification2.SetMe.
    ''' </summary>
    Private ShowKids As Integer = 0

    ''' <summary>
    ''' Flips the flag, persists it, then updates the button caption to offer the opposite action.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ShowKids = 1 Then
            ShowKids = 0
        Else
            ShowKids = 1
        End If
        UpdateCids()
        SetButton3Text()
    End Sub
End Class
