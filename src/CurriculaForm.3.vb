' Colours the curriculum grid's group columns (those whose names start with "CG_") and opens a
' numbers sheet for the selected loads. InitialCPSPaint fills each such cell with its column
' colour from GetCPSColors. ShowStudents and ShowTeachers repaint the same cells, checking
' FamilyTimesheet rows against family_nc or family_ct1, and mark the failing cells in salmon when
' their flag is on. CallNumberOfStudents collects CT2 values and name lists from the selected
' cells and hands them to NosSheet, saving its table only if the sheet reports UseMe.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Partial Public Class CurriculaForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaints every filled group cell by whether its one matching family has exactly one
    ''' family_nc row, under CurrentDateFilter, for each of that family's CT2 values on this row's
    ''' CP.
    ''' </summary>
    Private Sub ShowStudents()
        Dim SchoolGroupsColumns = (From X As DataGridViewColumn In CurriculaDataGridView.Columns Where _
                                  InStr(X.Name, "CG_") = 1).Select(Function(X) X.Name).ToArray
        Dim SchoolGroupsColumnsColors As Color() = GetCPSColors(SchoolGroupsColumns)

        ' Each pair is (BackColor, SelectionBackColor): X1 for marked cells, X2 for the rest.
        ' X2(0) is overwritten per column with that column's colour.
        Dim X1 As Color() = {Color.Salmon, Color.DarkRed}
        Dim X2 As Color() = {Color.White, SystemColors.Highlight}

        Dim FamiliesColumns As Integer()() = {}
        For Each TT In SchoolGroupsColumns
            ' For "CG_4", Val("4") gives the filter "CG =4 AND IsDeleted =0". Union({}) drops
            ' repeated CF values.
            Dim SchoolGroupFamilies As Integer() =
            CurDataSet.Families.Select("CG =" & Val(Replace(TT, "CG_", "")) & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamiliesRow)).
            Where(Function(X) X.FamiliesKeyRow.IsDeleted = 0).Select(Function(X) X.CF).ToArray.Union({}).ToArray
            ' Entry i holds the families of SchoolGroupsColumns(i), so the later lookups by
            ' Array.IndexOf stay aligned.
            FamiliesColumns = FamiliesColumns.Append(SchoolGroupFamilies).ToArray
        Next
        For Each RRowV As DataGridViewRow In CurriculaDataGridView.Rows
            If RRowV.IsNewRow Then Continue For
            Dim curCP As Integer = RRowV.Cells("CP").Value
            ' CF values linked to this row's CP through non-deleted timesheet rows. They may
            ' repeat; the Intersect below removes the repeats.
            Dim CurTeacherCFList As Integer() = CurDataSet.FamilyTimesheet.Select("CP =" & curCP & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamilyTimesheetRow)).
                    Where(Function(X) X.FamiliesKeyRow.IsDeleted = 0).Select(Function(X) X.CF).ToArray
            For Each CG_Name In SchoolGroupsColumns
                X2(0) = SchoolGroupsColumnsColors(Array.IndexOf(SchoolGroupsColumns, CG_Name))
                Dim CurCell As DataGridViewCell = RRowV.Cells(CG_Name)
                ' An empty cell gets its column colour and is never checked.
                If CurCell.Value & "" = "" Then
                    CurCell.Style.BackColor = X2(0)
                    CurCell.Style.SelectionBackColor = X2(1)
                Else
                    ' Intersect yields distinct values. For example, {5,7,5} with {5,9} gives {5},
                    ' which is length 1 and is checked further, while {5,7} with {5,7} gives
                    ' length 2 and fails at once.
                    Dim PossibleStudentsCF As Integer() = CurTeacherCFList.Intersect(FamiliesColumns(Array.IndexOf(SchoolGroupsColumns, CG_Name))).ToArray
                    ' No family for the load in this column, or several, counts as missing too.
                    Dim AllInTime As Boolean = PossibleStudentsCF.Length = 1
                    If AllInTime Then
                        ' Timesheet rows with W equal to 100 are left out of the student check.
                        Dim CT2List = CurDataSet.FamilyTimesheet.Select("CF =" & PossibleStudentsCF(0) &
                                                                   " AND CP =" & curCP & " AND IsDeleted =0" &
                                                                   " AND W <>100").Select(Function(X) CType(X, CurDataSet.FamilyTimesheetRow)).Select(Function(X) X.CT2).ToArray
                        For Each CT2 In CT2List
                            ' Zero or two matching rows both fail. If CT2List is empty, the loop
                            ' never runs and AllInTime stays True.
                            If CurDataSet.family_nc.Select("CT2 =" & CT2 & " AND " & CurrentDateFilter).Length <> 1 Then
                                AllInTime = False
                                Exit For
                            End If
                        Next
                    End If
                    If AllInTime Then
                        CurCell.Style.BackColor = X2(0)
                        CurCell.Style.SelectionBackColor = X2(1)
                    Else
                        ' With the flag off, a failing cell looks the same as one that passes.
                        If ShowNoStudentTimeSheet Then
                            CurCell.Style.BackColor = X1(0)
                            CurCell.Style.SelectionBackColor = X1(1)
                        Else
                            CurCell.Style.BackColor = X2(0)
                            CurCell.Style.SelectionBackColor = X2(1)
                        End If
                    End If
                End If
                CurCell = Nothing
            Next
        Next
        ' Mono does not redraw a cell when only its style changes.
        CurriculaDataGridView.Invalidate()
    End Sub
    ''' <summary>
    ''' Returns one colour per column name, in the same order. Each name is read as a CG number
    ''' (e.g. "CG_12" gives 12), and its SchoolGroups row's CSP is passed as a one-element array to
    ''' Get_CSP_Color.
    ''' </summary>
    Private Function GetCPSColors(SchoolGroupsColumns As String()) As Color()
        ' For an empty name list, UBound is -1, so this gives an empty array and the loop below
        ' does not run.
        Dim SchoolGroupsColumnsColors(UBound(SchoolGroupsColumns)) As Color
        For I = 0 To UBound(SchoolGroupsColumns)
            Dim CurCG As Integer = Val(Replace(SchoolGroupsColumns(I), "CG_", ""))
            ' Expects FindByCG to find a row for every column. SchoolParts is read from
            ' FilterControl1's data set, while SchoolGroups comes from the form's CurDataSet.
            SchoolGroupsColumnsColors(I) = FilterControl1.CurDataSet.SchoolParts.Get_CSP_Color(
                                                {CurDataSet.SchoolGroups.FindByCG(CurCG).CSP})
        Next
        Return SchoolGroupsColumnsColors
    End Function
    ''' <summary>
    ''' Sets only BackColor to the column colour. SelectionBackColor is left unchanged.
    ''' </summary>
    Private Sub InitialCPSPaint()
        Dim SchoolGroupsColumns = (From X As DataGridViewColumn In CurriculaDataGridView.Columns Where _
                                  InStr(X.Name, "CG_") = 1).Select(Function(X) X.Name).ToArray

        Dim SchoolGroupsColumnsColors As Color() = GetCPSColors(SchoolGroupsColumns)
        For Each RRow As DataGridViewRow In CurriculaDataGridView.Rows
            If RRow.IsNewRow Then Continue For
            For I = 0 To UBound(SchoolGroupsColumns)
                RRow.Cells(SchoolGroupsColumns(I)).Style.BackColor = SchoolGroupsColumnsColors(I)
            Next
        Next
        ' Mono does not redraw a cell when only its style changes.
        CurriculaDataGridView.Invalidate()
    End Sub
    ''' <summary>
    ''' Follows the same steps as ShowStudents, but checks family_ct1 rows, keeps timesheet rows of
    ''' any W and uses the ShowNoTeacherTimesheet flag.
    ''' </summary>
    Private Sub ShowTeachers()
        Dim SchoolGroupsColumns = (From X As DataGridViewColumn In CurriculaDataGridView.Columns Where _
                                  InStr(X.Name, "CG_") = 1).Select(Function(X) X.Name).ToArray
        Dim SchoolGroupsColumnsColors As Color() = GetCPSColors(SchoolGroupsColumns)

        Dim X1 As Color() = {Color.Salmon, Color.DarkRed}
        Dim X2 As Color() = {Color.White, SystemColors.Highlight}

        Dim FamiliesColumns As Integer()() = {}
        For Each TT In SchoolGroupsColumns
            Dim SchoolGroupFamilies As Integer() =
            CurDataSet.Families.Select("CG =" & Val(Replace(TT, "CG_", "")) & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamiliesRow)).
            Where(Function(X) X.FamiliesKeyRow.IsDeleted = 0).Select(Function(X) X.CF).ToArray.Union({}).ToArray
            FamiliesColumns = FamiliesColumns.Append(SchoolGroupFamilies).ToArray
        Next
        For Each RRowV As DataGridViewRow In CurriculaDataGridView.Rows
            If RRowV.IsNewRow Then Continue For
            Dim curCP As Integer = RRowV.Cells("CP").Value
            Dim CurTeacherCFList As Integer() = CurDataSet.FamilyTimesheet.Select("CP =" & curCP & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamilyTimesheetRow)).
                    Where(Function(X) X.FamiliesKeyRow.IsDeleted = 0).Select(Function(X) X.CF).ToArray
            For Each CG_Name In SchoolGroupsColumns
                X2(0) = SchoolGroupsColumnsColors(Array.IndexOf(SchoolGroupsColumns, CG_Name))
                Dim CurCell As DataGridViewCell = RRowV.Cells(CG_Name)
                If CurCell.Value & "" = "" Then
                    CurCell.Style.BackColor = X2(0)
                    CurCell.Style.SelectionBackColor = X2(1)
                Else
                    Dim PossibleStudentsCF As Integer() = CurTeacherCFList.Intersect(FamiliesColumns(Array.IndexOf(SchoolGroupsColumns, CG_Name))).ToArray
                    ' No family for the load in this column, or several, counts as missing too.
                    Dim AllInTime As Boolean = PossibleStudentsCF.Length = 1
                    If AllInTime Then
                        ' Unlike the student check, no W filter is applied here.
                        Dim CT2List = CurDataSet.FamilyTimesheet.Select("CF =" & PossibleStudentsCF(0) &
                                                                   " AND CP =" & curCP & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamilyTimesheetRow)).Select(Function(X) X.CT2).ToArray
                        For Each CT2 In CT2List
                            If CurDataSet.family_ct1.Select("CT2 =" & CT2 & " AND " & CurrentDateFilter).Length <> 1 Then
                                AllInTime = False
                                Exit For
                            End If
                        Next
                    End If
                    If AllInTime Then
                        CurCell.Style.BackColor = X2(0)
                        CurCell.Style.SelectionBackColor = X2(1)
                    Else
                        If ShowNoTeacherTimesheet Then
                            CurCell.Style.BackColor = X1(0)
                            CurCell.Style.SelectionBackColor = X1(1)
                        Else
                            CurCell.Style.BackColor = X2(0)
                            CurCell.Style.SelectionBackColor = X2(1)
                        End If
                    End If
                End If
                CurCell = Nothing
            Next
        Next
        ' Mono does not redraw a cell when only its style changes.
        CurriculaDataGridView.Invalidate()
    End Sub
#Region "Show Numbers"
    ''' <summary>
    ''' Gathers CT2 values from the selected filled group cells, skipping duplicates, and shows
    ''' NosSheet for them. It shows an information prompt instead when nothing was gathered.
    ''' </summary>
    Private Sub CallNumberOfStudents()
        Dim Total As Integer() = {}
        Dim Reasons As String() = {}

        For Each CC As DataGridViewCell In CurriculaDataGridView.SelectedCells
            If InStr(CurriculaDataGridView.Columns(CC.ColumnIndex).Name, "CG_") <> 1 Then Continue For
            If CC.Value & "" = "" Then Continue For
            Dim CurCG As Integer = Val(Replace(CurriculaDataGridView.Columns(CC.ColumnIndex).Name, "CG_", ""))
            Dim CurCP As Integer = CurriculaDataGridView.Rows(CC.RowIndex).Cells("CP").Value
            Dim AA As New FamilyClass(CurCG, CurCP, CurDataSet)
            Dim tReasons As String() = {}
            ' TT(J) is paired with AA.CT2S(J) by index. tReasons is filled by the call but not
            ' read here.
            Dim TT = AA.TeachersInTime(CurDataSet, tReasons)
            Dim CurCGName As String = FamilyGroupName(CurDataSet.SchoolGroups, CurDataSet.Families, AA.CF)
            For J = 0 To UBound(TT)
                ' A CT2 already taken from an earlier selected cell is skipped. This keeps Total
                ' and Reasons parallel, one reason per CT2.
                If Array.IndexOf(Total, AA.CT2S(J)) >= 0 Then Continue For
                Total = Total.Append(AA.CT2S(J)).ToArray

                ' For example, "3+8" gives {3, 8}, which becomes two short names, each on its own
                ' line under the group name.
                Dim Items = Split(TT(J), "+").Select(Function(X) CInt(Val(X))).ToArray
                Dim FIOs = Items.Select(Function(M) CurDataSet.Tarif1.FIOShort(M)).ToArray
                Reasons = Reasons.Append(CurCGName & vbLf & String.Join(vbLf, FIOs)).ToArray
            Next
        Next

        If Total.Length > 0 Then
            Dim F As New NosSheet
            F.InitMe(Total, Reasons, CurDataSet)
            F.ShowDialog()
            ' The collected data is saved only when the dialog sets UseMe. Total is passed in the
            ' same order that was given to InitMe.
            If F.UseMe Then SaveNOSData(Total, F.NOSDataTable)
            F.Dispose()
        Else
            ' The message asks the user to select a load with the mouse.
            Dim S As String
            S = "Дорогой пользователь!"
            S = S & vbLf & vbLf & "Выделите мышкой какую-нибудь нагрузку, пожалуйста."
            MsgBox(S, MsgBoxStyle.Information, My.MySettings.Default.ProjectNick)
        End If
    End Sub
#End Region

End Class
