' Builds a grid of pupil counts by date and class from the loaded schoolgroupnos rows, lets the
' user edit it, and writes the differences back to the PostgreSQL table. InitMe has to run before
' the form is shown, because the Load handler looks up grid columns by the names InitMe gives the
' table. Load then sets headers and the group-type choice and clears NotSetYet. From then on
' SetCurrentDGV and ComboBox1 hide or show class columns. SaveMe compares each row with the
' version accepted at load, and both buttons set NotSetYet back to True before closing.
Imports Npgsql

''' <summary>
''' Pupil counts of the school's classes through the year, as schoolgroupnos holds them: one row
''' per date on which a count was recorded, one column CG_&lt;CG&gt; per class with "NC/NC1/NC2".
''' A count holds from its date until the class's next recorded date.
''' </summary>
Public Class NumberOfStudentsForm
    Private NOSDataTable As New DataTable
    ''' <summary>
    ''' Blocks filtering until Load has finished; setting ComboBox1.SelectedValue during Load fires
    ''' its handler before the grid is ready.
    ''' </summary>
    Dim NotSetYet As Boolean = True

    Public Sub InitMe()
        FilterControl1.InitMe()
        CurDataSet.InterfaceFlag1.SetToFilterTOG()
        CurDataSet.SchoolGroups.SetMe()
        CurDataSet.schoolGroupnos.SetMe()

        NOSDataTable.Columns.Add("DayOn", GetType(Date))
        ' The sort "P, GN, TOG" fixes the order of the class columns, and so the order of the
        ' grid's columns.
        For Each SGR As CurDataSet.SchoolGroupsRow In CurDataSet.SchoolGroups.Select("", "P, GN, TOG")
            NOSDataTable.Columns.Add("CG_" & SGR.CG, GetType(String))
        Next
        For Each R As CurDataSet.schoolGroupnosRow In CurDataSet.schoolGroupnos
            ' Records of a class that is not in SchoolGroups get no column, so they are neither
            ' shown nor saved.
            If Not NOSDataTable.Columns.Contains("CG_" & R.CG) Then Continue For
            ' Classes recorded on the same date share one row: if CG 5 and CG 7 both have records
            ' on the same day, they fill two cells of that one row.
            Dim Row As DataRow = DateRow(R.DayOn)
            Row("CG_" & R.CG) = R.NC & "/" & R.NC1 & "/" & R.NC2
        Next
        ' What is loaded counts as unchanged; the save writes only what differs from it.
        NOSDataTable.AcceptChanges()
        NOSBindingSource.DataSource = NOSDataTable
        NOSBindingSource.Sort = "DayOn"

        DateTimePicker1.MinDate = FirstDayOfTheYear()
        DateTimePicker1.MaxDate = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        DateTimePicker1.Value = My.MySettings.Default.DayOn
    End Sub

    ''' <summary>
    ''' The row of date D, added if there is none yet.
    ''' </summary>
    Private Function DateRow(D As Date) As DataRow
        For Each Row As DataRow In NOSDataTable.Rows
            If Row("DayOn") = D Then Return Row
        Next
        ' Rows.Add with a single value fills the first column, DayOn, and leaves the class cells
        ' DBNull, which SaveMe reads as "" through the & "" concatenation.
        Return NOSDataTable.Rows.Add(D)
    End Function

    Private Sub NumberOfStudentsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim W As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim H As Integer = Screen.PrimaryScreen.Bounds.Height - 80
        Location = New Point(0, 0)
        ClientSize = New Size(W, H)

        With DataGridView1.Columns("DayOn")
            .HeaderText = "С даты"
            .ReadOnly = True
            .Frozen = True
            .Width = 100
            .DefaultCellStyle.Format = "dd.MM.yyyy"
        End With
        For Each C As DataGridViewColumn In DataGridView1.Columns
            C.SortMode = DataGridViewColumnSortMode.NotSortable
            If C.Name = "DayOn" Then Continue For
            ' Val of the name without "CG_" gives the class code back, and FindByCG finds the
            ' SchoolGroups row that InitMe built the column from.
            Dim SGR As CurDataSet.SchoolGroupsRow = CurDataSet.SchoolGroups.FindByCG(Val(Replace(C.Name, "CG_", "")))
            C.HeaderText = SGR.GN
            If SGR.TOG = 2 Then C.HeaderText &= vbLf & "надомник"
            If SGR.TOG = 3 Then C.HeaderText &= vbLf & "индивидуал"
            C.Width = 90
        Next

        ' Setting this fires SelectedValueChanged while NotSetYet is still True, so the handler
        ' neither rewrites the setting nor filters before the columns are ready.
        Me.ComboBox1.SelectedValue = My.MySettings.Default.FilterTOG
        FilterControl1.SetSizes()
        Me.Text = "Наполняемость классов в " & FirstDayOfTheYear.Year & "/" & FirstDayOfTheYear.Year + 1 & " учебном году"

        NotSetYet = False
        SetCurrentDGV()
    End Sub

    ''' <summary>
    ''' Shows only the classes that pass the filter panel and the group type.
    ''' </summary>
    Public Sub SetCurrentDGV()
        If NotSetYet Then Exit Sub
        ' Shown holds the codes of the classes that pass the filter, and a column is visible only
        ' when its code is in it.
        Dim Shown As Integer() = (From X As CurDataSet.SchoolGroupsRow In CurDataSet.SchoolGroups.Select(SchoolGroupFilter()) Select X.CG).ToArray
        For Each C As DataGridViewColumn In DataGridView1.Columns
            If C.Name = "DayOn" Then Continue For
            C.Visible = Array.IndexOf(Shown, CInt(Val(Replace(C.Name, "CG_", "")))) >= 0
        Next
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        If NotSetYet Then Exit Sub
        ' The choice is kept in the settings, so the next opening starts with the same group type.
        My.MySettings.Default.FilterTOG = CInt(ComboBox1.SelectedValue)
        SetCurrentDGV()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A date picked with no row yet gets a new Added row, and SaveMe compares each of its
        ' cells with "".
        Dim Row As DataRow = DateRow(DateTimePicker1.Value.Date)
        NOSBindingSource.Position = NOSBindingSource.Find("DayOn", Row("DayOn"))
    End Sub

    ''' <summary>
    ''' An entry is brought to the form "NC/NC1/NC2": "25" reads as 25/0/0 and an empty cell stays
    ''' empty.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If InStr(DataGridView1.Columns(e.ColumnIndex).Name, "CG_") <> 1 Then Exit Sub
        Dim Cell As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        ' Writing into the bound cell changes its DataRow, so the row becomes Modified and SaveMe
        ' sees it.
        Cell.Value = New NOSClass(CStr(Cell.Value & "")).NosString
    End Sub

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Selecting the button takes focus off the grid, so a cell still being edited is committed
        ' before EndEdit pushes it into the DataRow.
        Button1.Select()
        NOSBindingSource.EndEdit()
        If SaveMe() Then
            ' Raising the flag before closing makes the filter handlers do nothing while the form
            ' closes.
            NotSetYet = True
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        NotSetYet = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every changed cell replaces the class's record of that date in schoolgroupnos; a cleared
    ''' cell removes it.
    ''' </summary>
    Private Function SaveMe() As Boolean
        Dim Connection As New NpgsqlConnection(PostgreConnection)
        Try
            Connection.Open()
            For Each Row As DataRow In NOSDataTable.Rows
                ' An Added row has no Original version, so its OldValue stays "".
                If Row.RowState = DataRowState.Unchanged Then Continue For
                For Each Col As DataColumn In NOSDataTable.Columns
                    If Col.ColumnName = "DayOn" Then Continue For
                    Dim NewValue As String = Row(Col) & ""
                    Dim OldValue As String = ""
                    ' If a cell went from "25/0/0" to "26/0/0", the values differ, so the old
                    ' record is deleted and a new one is inserted.
                    If Row.RowState = DataRowState.Modified Then OldValue = Row(Col, DataRowVersion.Original) & ""
                    If NewValue = OldValue Then Continue For
                    Dim CG As Integer = Val(Replace(Col.ColumnName, "CG_", ""))
                    ' The delete comes first, so the insert never adds a second record for the
                    ' same class and date, and a cleared cell ends with only the delete.
                    Using Command As New NpgsqlCommand("DELETE FROM schoolgroupnos WHERE cg = @cg AND dayon = @dayon;", Connection)
                        Command.Parameters.AddWithValue("cg", CG)
                        Command.Parameters.AddWithValue("dayon", CDate(Row("DayOn")))
                        Command.ExecuteNonQuery()
                    End Using
                    If NewValue = "" Then Continue For
                    Dim N As New NOSClass(NewValue)
                    Using Command As New NpgsqlCommand("INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (@cg, @dayon, @nc, @nc1, @nc2);", Connection)
                        Command.Parameters.AddWithValue("cg", CG)
                        Command.Parameters.AddWithValue("dayon", CDate(Row("DayOn")))
                        Command.Parameters.AddWithValue("nc", N.NC)
                        Command.Parameters.AddWithValue("nc1", N.NC1)
                        Command.Parameters.AddWithValue("nc2", N.NC2)
                        Command.ExecuteNonQuery()
                    End Using
                Next
            Next
            Connection.Dispose()
            Connection.Close()
            ' Accepting only after all writes makes a second save write nothing again. If any
            ' statement fails, the changes stay pending, the form stays open, and statements
            ' already executed are not undone here.
            NOSDataTable.AcceptChanges()
            Return True
        Catch ex As Exception
            MsgBox("Не сохраняется (" & vbLf & ex.Message, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Connection.Dispose()
            Connection.Close()
            Return False
        End Try
    End Function
End Class
