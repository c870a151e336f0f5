' Shows and edits a school curriculum as a grid: one row per subject, one column per class chosen
' by the filter, each cell holding the hours text of the family (the set of classes taught a
' subject together) that covers that class. InitMe fills CurDataSet and builds the grid, and the
' form's Load and ComboBox1 rebuild it through SetCurrentDGV. Editing a cell changes only
' in-memory rows: it creates families, loads and hours, or changes existing hours, and then
' redraws the family's cells. Button2 sends the changes to the database through SaveToDB, which
' inserts parent rows first so that their database keys reach the child rows. IsNotLoadedYet keeps
' control events from rebuilding the grid while Load is still assigning values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CurriculaForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TeachersMIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StudentsMIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ForChoosenSubjectsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ForChoosenHoursToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThroughTheYearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MetaGroupsMenuItem As ToolStripMenuItem
    Friend WithEvents SetDefaultCurricula As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TimeSheetInputToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MethaComplexToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CurriculaInputToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SplittingSchoolGroupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeThroughTheYearToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HoursPerWeekToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TeachersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumberOfStudentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeCurThroughTheYearToolStripMenuItem As ToolStripMenuItem

    Dim IsNotLoadedYet As Boolean = True
    ''' <summary>
    ''' Built by SetCurrentDGV, which InitMe calls before anything reads it.
    ''' </summary>
    Dim CURDataTable As DataTable
    ''' <summary>
    ''' One binding source serves every rebuild; SetCurrentDGV only points it at the new table.
    ''' </summary>
    Dim CURBindingSource As New BindingSource
    Public AllSubjects As New AllLists.SubjectsDataTable
    ''' <summary>
    ''' PaintInCurrentMode checks this flag before ShowNoStudentTimeSheet, so when both are True the
    ''' teacher view is painted.
    ''' </summary>
    Dim ShowNoTeacherTimesheet As Boolean = False
    Dim ShowNoStudentTimeSheet As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Subjects added with "Добавить предмет" that have no hours yet; they keep their rows when the
    ''' grid is rebuilt.
    ''' </summary>
    Dim AddedCPs As Integer() = {}

    ''' <summary>
    ''' Loads what the form reads (parents before children, because the DataSet's relations check
    ''' them) and builds the grid.
    ''' </summary>
    Public Sub InitMe()
        FilterControl1.InitMe()
        CurDataSet.InterfaceFlag.SetToSortSubjects()
        CurDataSet.InterfaceFlag1.SetToFilterTOG()
        CurDataSet.SchoolParts.SetMe()
        CurDataSet.Tarif1.SetMe()
        ' ListOfTeachers is built from Tarif1, so Tarif1 must be loaded first, as it is on the
        ' line above.
        CurDataSet.ListOfTeachers.SetMe(CurDataSet.Tarif1)
        CurDataSet.schoolGroupnos.SetMe()
        CurDataSet.KlRuk.SetMe()
        CurDataSet.SchoolGroups.SetMe()
        CurDataSet.SchoolGroups.SetNC(CurDataSet.schoolGroupnos)
        CurDataSet.FamiliesKey.SetMe()
        CurDataSet.Families.SetMe()
        CurDataSet.FamilyTimesheet.SetMe()
        CurDataSet.Family_H.SetMe()
        CurDataSet.family_ct1.SetMe()
        CurDataSet.family_nc.SetMe()
        CurDataSet.DefaultCur.SetMe()
        ' AllSubjects and DefaultCur must be filled before SetCurrentDGV, because AddSubjectRow
        ' looks up names and sort places in them.
        AllSubjects.SetMe()
        SetCurrentDGV()
    End Sub

    ''' <summary>
    ''' Rebuilds CURDataTable: CP, Subject, PriSort and one CG_ column per class the filter chooses;
    ''' the cells come from the families. Then binds, sorts and paints it.
    ''' </summary>
    Public Sub SetCurrentDGV()
        ' A fresh table on every call drops the columns of classes the filter no longer chooses
        ' and the rows of subjects no family still shows.
        CURDataTable = New DataTable
        CURDataTable.Columns.Add("CP", GetType(Integer))
        CURDataTable.Columns.Add("Subject", GetType(String))
        CURDataTable.Columns.Add("PriSort", GetType(Integer))
        ' The sort "P, GN, TOG" fixes the left-to-right order of the class columns.
        For Each SGR As CurDataSet.SchoolGroupsRow In CurDataSet.SchoolGroups.Select(SchoolGroupFilter(), "P, GN, TOG")
            CURDataTable.Columns.Add("CG_" & SGR.CG, GetType(String))
        Next
        ' Added subjects get their rows before the families are written, so PulishAFamily finds
        ' them with Select and fills them instead of adding a second row.
        For Each CP In AddedCPs
            AddSubjectRow(CP)
        Next
        For Each FKR As CurDataSet.FamiliesKeyRow In CurDataSet.FamiliesKey.Select("IsDeleted =0")
            PulishAFamily(New FamilyClass(FKR.CF, CurDataSet))
        Next

        ' The grid is detached while the binding source switches tables and is then reattached, so
        ' its columns are generated from the new table's shape.
        CurriculaDataGridView.DataSource = Nothing
        CURBindingSource.DataSource = CURDataTable
        CurriculaDataGridView.DataSource = CURBindingSource
        For Each Col As DataGridViewColumn In CurriculaDataGridView.Columns
            ' Header clicks cannot reorder rows, so the row order set by SetSortOfSubjects stays
            ' in place.
            Col.SortMode = DataGridViewColumnSortMode.NotSortable
            If InStr(Col.Name, "CG_") = 1 Then
                ' A home-schooled group is named as FamilyGroupName names it: its class and "H".
                Dim SGR As CurDataSet.SchoolGroupsRow = CurDataSet.SchoolGroups.FindByCG(Val(Replace(Col.Name, "CG_", "")))
                Col.HeaderText = SGR.GN
                If SGR.TOG = 2 Then
                    ' These are all the TOG 2 groups of the same class, in CG order. For example,
                    ' with two such groups CG 40 and CG 41 in class "5А", column CG_41 is headed
                    ' "5АH2"; a lone group is headed just "5АH".
                    Dim Halves As Integer() = (From X As CurDataSet.SchoolGroupsRow In CurDataSet.SchoolGroups.Select("TOG =2 AND GN ='" & SGR.GN & "'", "CG") Select X.CG).ToArray
                    Col.HeaderText &= "H" & If(Halves.Length > 1, (Array.IndexOf(Halves, SGR.CG) + 1).ToString, "")
                End If
                Col.Width = 60
                Col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ElseIf Col.Name = "Subject" Then
                Col.HeaderText = "Предмет"
                Col.Width = 300
                Col.ReadOnly = True
                Col.Frozen = True
            Else
                ' CP and PriSort stay hidden but remain in the row: CellEndEdit reads CP from its
                ' cell.
                Col.Visible = False
            End If
        Next
        SetSortOfSubjects()
        PaintInCurrentMode()
    End Sub

    ''' <summary>
    ''' Writes the family's hours into its cells (the inverse of ClearAllInFamily). A subject with no
    ''' row yet gets one, if the family has a class on show.
    ''' </summary>
    Private Sub PulishAFamily(FC As FamilyClass)
        ' Only the family's classes that have a column are written; a family with none of them on
        ' show adds no subject row either.
        Dim ShownCGS As Integer() = FC.CGS.Where(Function(X) CURDataTable.Columns.Contains("CG_" & X)).ToArray
        If ShownCGS.Length = 0 Then Exit Sub
        For Each CPSU In FC.CPS
            Dim Rows As DataRow() = CURDataTable.Select("CP =" & CPSU)
            If Rows.Length = 0 Then Rows = {AddSubjectRow(CPSU)}
            ' A subject is written only when exactly one row matches; duplicate rows are left
            ' untouched.
            If Rows.Length = 1 Then
                ' The text is built once per subject and copied into every shown class of the
                ' family, so classes that share a family show the same hours.
                Dim S As String = FC.CurString(CurDataSet, CPSU)
                For Each CGS In ShownCGS
                    Rows(0)("CG_" & CGS) = S
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' PriSort is the subject's place in the default plan; subjects not in it go after, by code.
    ''' </summary>
    Private Function AddSubjectRow(CP As Integer) As DataRow
        Dim R As DataRow = CURDataTable.NewRow
        R("CP") = CP
        Dim SR As AllLists.SubjectsRow = AllSubjects.FindByCP(CP)
        ' An unknown CP leaves Subject empty (DBNull) rather than failing.
        If Not IsNothing(SR) Then R("Subject") = SR.SubjectName
        Dim DR As CurDataSet.DefaultCurRow = CurDataSet.DefaultCur.FindByCP(CP)
        ' For example, CP 37 with no default-plan entry gets PriSort 10037, after every default
        ' entry whose Pri is below 10000, and ordered by code among the other such subjects.
        If IsNothing(DR) Then R("PriSort") = 10000 + CP Else R("PriSort") = DR.Pri
        ' The table is already bound when Button1 calls this, so the new row appears in the grid
        ' at once.
        CURDataTable.Rows.Add(R)
        Return R
    End Function

    Private Sub PaintInCurrentMode()
        If ShowNoTeacherTimesheet Then
            ShowTeachers()
        ElseIf ShowNoStudentTimeSheet Then
            ShowStudents()
        Else
            InitialCPSPaint()
        End If
    End Sub

    Private Sub CurriculaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Location = New Point(0, 0)
        ' The window fills the primary screen except for a margin of 20 pixels across and 80 down.
        ClientSize = New Size(Screen.PrimaryScreen.Bounds.Width - 20, Screen.PrimaryScreen.Bounds.Height - 80)
        Text = "Учебный план на " & Format(My.MySettings.Default.DayOn, "dd MMMM yyyy")
        ' IsNotLoadedYet is still True here, so these assignments do not trigger rebuilds; the
        ' single SetCurrentDGV below covers them all.
        ComboBox1.SelectedValue = My.MySettings.Default.FilterTOG
        ComboBox2.SelectedValue = My.MySettings.Default.TypeOfSubjectsSort
        FilterControl1.SetSizes()
        IsNotLoadedYet = False
        SetCurrentDGV()
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        ' Or evaluates both tests; a cleared selection (Nothing) is ignored as well as events
        ' raised before Load ends.
        If IsNotLoadedYet Or IsNothing(ComboBox1.SelectedValue) Then Exit Sub
        ' The choice is kept in the settings, and the grid is rebuilt after it has been stored.
        My.MySettings.Default.FilterTOG = CInt(ComboBox1.SelectedValue)
        SetCurrentDGV()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim SearchWindow As New SearchSubject
        SearchWindow.InitMe()
        SearchWindow.ShowDialog()
        ' SelectedCP of 0 or less means the search window was closed without a choice.
        If SearchWindow.SelectedCP > 0 Then
            ' A subject just created in the search window is not yet in AllSubjects, so the list
            ' is reloaded for AddSubjectRow to find its name.
            If SearchWindow.IsNewSubject Then AllSubjects.SetMe()
            If CURDataTable.Select("CP =" & SearchWindow.SelectedCP).Length > 0 Then
                MsgBox("Этот предмет уже есть в учебном плане", vbExclamation + vbOKOnly, My.MySettings.Default.ProjectNick)
            Else
                ' Remembering the code lets the empty row survive later rebuilds, which otherwise
                ' keep only subjects some family teaches.
                AddedCPs = AddedCPs.Append(SearchWindow.SelectedCP).ToArray
                AddSubjectRow(SearchWindow.SelectedCP)
                ' The new row is repainted in the current mode, like the rest of the grid.
                PaintInCurrentMode()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hours typed into a class cell: a class with no family for the subject gets one, as the default
    ''' plan builds it; otherwise the hours valid on the working date change (the user picks the
    ''' subgroup when there are several). The cell is then redrawn from the data.
    ''' </summary>
    Private Sub CurriculaDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles CurriculaDataGridView.CellEndEdit
        Dim ColName As String = CurriculaDataGridView.Columns(e.ColumnIndex).Name
        ' Only class columns are editable hours; Subject is read-only and the others are hidden.
        If InStr(ColName, "CG_") <> 1 Then Exit Sub
        Dim CG As Integer = Val(Replace(ColName, "CG_", ""))
        ' The subject code comes from the hidden CP cell of the edited row.
        Dim CP As Integer = CurriculaDataGridView.Rows(e.RowIndex).Cells("CP").Value
        Dim FC As New FamilyClass(CG, CP, CurDataSet)
        ' Appending "" turns a DBNull or empty cell into an empty string before Trim.
        Dim Typed As String = Trim(CurriculaDataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex).Value & "")
        ' Leaving a cell without changing its text, e.g. when tabbing through it, changes no data.
        If Typed = FC.CurString(CurDataSet, CP) Then Exit Sub
        Dim H As Single = CorrectHoursValue(Typed)
        If FC.CF = 0 Then
            ' Blank or zero hours in a class without a family only clear the cell; no family is
            ' created.
            If H = 0 Then
                CURDataTable.Select("CP =" & CP)(0)(ColName) = ""
                Exit Sub
            End If
            ' The new key row's CF is used right away for the child rows; SaveToDB later swaps it
            ' for the database's key.
            Dim NFam As CurDataSet.FamiliesKeyRow = CurDataSet.FamiliesKey.NewFamiliesKeyRow
            NFam.CS = My.MySettings.Default.CodeSchool
            NFam.CY = CodeOfTheYear()
            CurDataSet.FamiliesKey.Rows.Add(NFam)
            Dim NFams As CurDataSet.FamiliesRow = CurDataSet.Families.NewFamiliesRow
            NFams.CG = CG
            NFams.CF = NFam.CF
            CurDataSet.Families.Rows.Add(NFams)
            Dim FTS As CurDataSet.FamilyTimesheetRow = CurDataSet.FamilyTimesheet.NewFamilyTimesheetRow
            FTS.CF = NFam.CF
            FTS.CP = CP
            FTS.W = 100
            CurDataSet.FamilyTimesheet.Rows.Add(FTS)
            ' The timesheet row is added before the hours so that its CT2 exists to link them.
            AddHours(FTS.CT2, H)
            ' The FamilyClass is rebuilt so that PulishAFamily sees the family just created.
            FC = New FamilyClass(CG, CP, CurDataSet)
        Else
            ' All live loads of this family for the subject, ordered by X; each may carry its own
            ' hours.
            Dim CT2S As Integer() = (From X As CurDataSet.FamilyTimesheetRow In CurDataSet.FamilyTimesheet.Select("IsDeleted =0 AND CF =" & FC.CF & " AND CP =" & CP, "X")
                                     Select X.CT2).ToArray
            Dim HRows As CurDataSet.Family_HRow() = {}
            For Each CT2 In CT2S
                ' The hours rows of every load that are in force on the working date and have
                ' DayOn on or before DayOff are collected together.
                HRows = HRows.Concat(CurDataSet.Family_H.Select("DayOn <= DayOff AND " & CurrentDateFilter() & " AND CT2 =" & CT2).Cast(Of CurDataSet.Family_HRow)).ToArray
            Next
            ' With no hours in force, each load gets a new hours row, so every subgroup receives
            ' the same value H.
            If HRows.Length = 0 Then
                For Each CT2 In CT2S
                    AddHours(CT2, H)
                Next
            ElseIf HRows.Length = 1 Then
                HRows(0).H = H
            Else
                ' Each choice is labelled with its 1-based subgroup number, the teachers in force
                ' on the working date (or "нет учителя" when there are none) and its current
                ' hours.
                Dim Texts As String() = {}
                For i As Integer = 0 To UBound(HRows)
                    Dim FIOs As String() = (From X As CurDataSet.family_ct1Row In CurDataSet.family_ct1.Select("CT2 =" & HRows(i).CT2 & " AND " & CurrentDateFilter())
                                            Select CurDataSet.Tarif1.FIOShort(X.CT1)).ToArray
                    If FIOs.Length = 0 Then FIOs = {"нет учителя"}
                    Texts = Texts.Append("Подгруппа " & i + 1 & " (" & String.Join(", ", FIOs) & "): " & HRows(i).H & " " & HoursText(HRows(i).H)).ToArray
                Next
                Dim W As New WhichGroupToPut
                W.InitMeByT1(HRows, Texts, False)
                W.ShowDialog()
                Dim Chosen As CurDataSet.Family_HRow = CurDataSet.Family_H.FindByCFH(W.MyCFH)
                ' If the dialog returns no matching row, nothing changes, and the redraw below
                ' restores the previous text.
                If Not IsNothing(Chosen) Then Chosen.H = H
            End If
        End If
        ' The cells are rewritten from the data, so the text the user typed is replaced by the
        ' family's own string for the subject.
        PulishAFamily(FC)
    End Sub

    ''' <summary>
    ''' New hours for load CT2, from the working date to the end of the school year.
    ''' </summary>
    Private Sub AddHours(CT2 As Integer, H As Single)
        Dim NFH As CurDataSet.Family_HRow = CurDataSet.Family_H.NewFamily_HRow
        NFH.CT2 = CT2
        NFH.H = H
        ' The hours run from the working date to the day before FirstDayOfTheYear one year on.
        NFH.DayOn = My.MySettings.Default.DayOn
        NFH.DayOff = FirstDayOfTheYear.AddYears(1).AddDays(-1)
        NFH.DayOnOld = New Date(1963, 1, 28)
        NFH.DayOffOld = New Date(1963, 1, 28)
        CurDataSet.Family_H.Rows.Add(NFH)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Committing a pending edit first raises CellEndEdit, so typed hours reach the data before
        ' the save.
        CurriculaDataGridView.EndEdit()
        ' A failed save keeps the form open with its changes.
        If SaveToDB() Then Me.Close()
    End Sub

    ''' <summary>
    ''' Sends every new or changed row of the family tables to the database. New familieskey and
    ''' familytimesheet rows go first and their keys are read back; the relations carry them to the
    ''' children (family_nc has no relation, so its CT2 is carried here) before those are written.
    ''' </summary>
    Private Function SaveToDB() As Boolean
        ' Keys are assigned in the order of the queries, so NewFK and Q must keep the same order.
        Dim NewFK As CurDataSet.FamiliesKeyRow() = CurDataSet.FamiliesKey.Select("", "CF DESC", DataViewRowState.Added)
        Dim Q As String() = (From R In NewFK Select "INSERT INTO familieskey (cs, cy, isdeleted) VALUES (" & R.CS & ", " & R.CY & ", " & R.IsDeleted & ") RETURNING cf;").ToArray
        If Q.Length > 0 Then
            Dim Keys As Integer() = GetTheKeyForTheTable(Q)
            ' A key count that does not match the rows makes the save stop before any child row is
            ' sent.
            If Keys.Length <> Q.Length Then Return SaveFailed()
            For i As Integer = 0 To UBound(Keys)
                NewFK(i).CF = Keys(i)
                NewFK(i).AcceptChanges()
            Next
        End If

        Dim NewFT As CurDataSet.FamilyTimesheetRow() = CurDataSet.FamilyTimesheet.Select("", "CT2 DESC", DataViewRowState.Added)
        Q = (From R In NewFT Select "INSERT INTO familytimesheet (cf, cp, w, x, y, isdeleted) VALUES (" & R.CF & ", " & R.CP & ", " & R.W & ", " & R.X & ", " & R.Y & ", " & R.IsDeleted & ") RETURNING ct2;").ToArray
        If Q.Length > 0 Then
            Dim Keys As Integer() = GetTheKeyForTheTable(Q)
            If Keys.Length <> Q.Length Then Return SaveFailed()
            For i As Integer = 0 To UBound(Keys)
                For Each NCR As CurDataSet.family_ncRow In CurDataSet.family_nc.Select("CT2 =" & NewFT(i).CT2)
                    NCR.CT2 = Keys(i)
                Next
                NewFT(i).CT2 = Keys(i)
                NewFT(i).AcceptChanges()
            Next
        End If

        ' The remaining statements are collected and sent as one array, after the keys above are
        ' settled.
        Q = {}
        For Each R As CurDataSet.FamiliesKeyRow In CurDataSet.FamiliesKey.Select("", "", DataViewRowState.ModifiedCurrent)
            Q = Q.Append("UPDATE familieskey SET isdeleted =" & R.IsDeleted & " WHERE cf =" & R.CF & ";").ToArray
        Next
        For Each R As CurDataSet.FamiliesRow In CurDataSet.Families.Select("", "", DataViewRowState.Added)
            Q = Q.Append("INSERT INTO families (cf, cg, isdeleted) VALUES (" & R.CF & ", " & R.CG & ", " & R.IsDeleted & ");").ToArray
        Next
        For Each R As CurDataSet.FamiliesRow In CurDataSet.Families.Select("", "", DataViewRowState.ModifiedCurrent)
            ' The WHERE clause uses the original CF and CG, because either of them may differ from
            ' what the database row still holds.
            Q = Q.Append("UPDATE families SET cf =" & R.CF & ", cg =" & R.CG & ", isdeleted =" & R.IsDeleted &
                         " WHERE cf =" & R("CF", DataRowVersion.Original) & " AND cg =" & R("CG", DataRowVersion.Original) & ";").ToArray
        Next
        For Each R As CurDataSet.FamilyTimesheetRow In CurDataSet.FamilyTimesheet.Select("", "", DataViewRowState.ModifiedCurrent)
            Q = Q.Append("UPDATE familytimesheet SET cf =" & R.CF & ", cp =" & R.CP & ", w =" & R.W & ", x =" & R.X & ", y =" & R.Y &
                         ", isdeleted =" & R.IsDeleted & " WHERE ct2 =" & R.CT2 & ";").ToArray
        Next
        For Each R As CurDataSet.Family_HRow In CurDataSet.Family_H.Select("", "", DataViewRowState.Added)
            Q = Q.Append(InsertString(R)).ToArray
        Next
        For Each R As CurDataSet.Family_HRow In CurDataSet.Family_H.Select("", "", DataViewRowState.ModifiedCurrent)
            Q = Q.Append(UpdateString(R)).ToArray
        Next
        For Each R As CurDataSet.family_ct1Row In CurDataSet.family_ct1.Select("", "", DataViewRowState.Added)
            Q = Q.Append(InsertString(R)).ToArray
        Next
        For Each R As CurDataSet.family_ct1Row In CurDataSet.family_ct1.Select("", "", DataViewRowState.ModifiedCurrent)
            Q = Q.Append(UpdateString(R)).ToArray
        Next
        For Each R As CurDataSet.family_ncRow In CurDataSet.family_nc.Select("", "", DataViewRowState.Added)
            Q = Q.Append(InsertString(R)).ToArray
        Next
        For Each R As CurDataSet.family_ncRow In CurDataSet.family_nc.Select("", "", DataViewRowState.ModifiedCurrent)
            Q = Q.Append(UpdateString(R)).ToArray
        Next
        ' On failure the changes are not accepted, so they stay pending in the DataSet.
        If Not ApplySQLArrayToDB(Q, False, True) Then Return False
        ' Marking everything unchanged keeps a later save from sending the same rows again.
        CurDataSet.AcceptChanges()
        Return True
    End Function

    Private Function SaveFailed() As Boolean
        ' Returning False lets callers write "Return SaveFailed()" to show the message and stop in
        ' one step.
        MsgBox("Не удалось сохранить учебный план в базе данных", vbExclamation, My.MySettings.Default.ProjectNick)
        Return False
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form is disposed in Finally, so it still releases its resources if
            ' disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
