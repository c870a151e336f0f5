' Builds the accountant's report in two column sets: columns A–F hold teaching-load lines
' (unstaffed "vacancy" hours first, then each person's subjects and groups with hours and student
' counts), and columns I–J hold the distinct group names from column C with their recorded student
' counts. SetMe clears the table, appends the load rows with a running SRT order, then has
' AddClasses write the group list into rows from the top, adding rows when it runs past the load
' rows. A last pass sets Mistake and Negatives flags from empty or negative counts. Rows with
' matching index in the two column sets are unrelated.
Partial Class PrintingDataSet
    Partial Class AccountantDepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountantDepartmentRow)

        Public Sub SetMe(CDS As CurDataSet, AllSubjects As AllLists.SubjectsDataTable, SubjectExport As SubjectExportDataTable)
            Me.Clear()
            'Заполняется таблица по вакансиям
            Dim cd = CurrentDateFilter()
            ' SRT is one counter shared by both passes, so vacancy rows always sort before every
            ' person's rows.
            Dim SRT As Integer = 0
            'Список всх групп с суммарной нагрузкой
            Dim Classes() = (From X As CurDataSet.Family_HRow In CDS.Family_H.Select("H >0 AND " & CurrentDateFilter())
                             Where X.FamilyTimesheetRow.IsDeleted = 0 And X.FamilyTimesheetRow.FamiliesKeyRow.IsDeleted = 0 Select X.CT2).ToArray

            'Есть ли люди под этими коэф. (не удаленные)
            'получаю список не удаленных отказов
            Dim CT2PeopleString() = (From X As CurDataSet.family_ct1Row In CDS.family_ct1.Select(CurrentDateFilter)
                                     Where X.FamilyTimesheetRow.IsDeleted = 0 And
                                     X.FamilyTimesheetRow.FamiliesKeyRow.IsDeleted = 0 Select X.CT2).ToArray
            ' Except also drops duplicates, so each hours key that has load but no person assigned
            ' is handled once.
            Dim ClassesVacance() = Classes.Except(CT2PeopleString).ToArray
            'Классы у которых нет работающих
            For Each VClass In ClassesVacance
                Dim FT = CDS.FamilyTimesheet.FindByCT2(VClass)
                ' A vacancy is reported only if its family still exists undeleted and yields a
                ' non-empty group name.
                If CDS.Families.Select("IsDeleted =0 AND CF =" & FT.CF).Length > 0 Then
                    Dim GroupNameT As String = FamilyGroupName(CDS.SchoolGroups, CDS.Families, FT.CF)
                    If GroupNameT <> "" Then

                        Dim FH() As CurDataSet.Family_HRow = CDS.Family_H.Select("CT2 =" & VClass & " AND H >0 AND " _
                                                                       & CurrentDateFilter)
                        ' Zero or several positive hours rows for the key are skipped without any
                        ' report row.
                        If FH.Length = 1 Then
                            SRT = SRT + 1
                            Dim NewRow1 As AccountantDepartmentRow
                            NewRow1 = NewAccountantDepartmentRow()
                            NewRow1.A = "_Вакансия"
                            NewRow1.B = AllSubjects.FindByCP(FT.CP).SubjectName
                            NewRow1.C = GroupNameT
                            NewRow1.D = CStr(Math.Round(FH(0).H, 2))
                            ' The student counts are joined with "*", e.g. {25, 12, 13} gives
                            ' "25*12*13"; the final pass reads this string.
                            NewRow1.E = String.Join("*", RealNumberOfStudentsInTheGroup(VClass, CDS))
                            NewRow1.SRT = SRT
                            NewRow1.CodePosition = FT.CP
                            NewRow1.CodeFamily = FH(0).FamilyTimesheetRow.CF
                            ' K falls back to 1 when the subject has no export setting.
                            If IsNothing(SubjectExport.FindByCP(FT.CP)) Then
                                NewRow1.K = 1
                            Else
                                NewRow1.K = SubjectExport.FindByCP(FT.CP).H_S_Flag
                            End If
                            Me.Rows.Add(NewRow1)
                        End If
                    End If
                End If
            Next
            'Сделаем выборку по FFF, CT1, CF, CP, H---------------------------
            For Each TR In (From X As CurDataSet.Tarif1Row In CDS.Tarif1.Select(CurrentDateFilter, "FIO")
                                               Select X.CT1, X.FIO)
                ' TmpDT collects one person's lines so they can be sorted and totalled before
                ' being appended.
                Dim TmpDT As New AccPreDataTable
                For Each FF In From X As CurDataSet.family_ct1Row In CDS.family_ct1.Select(cd & " AND CT1 =" & TR.CT1)
                                          Where X.FamilyTimesheetRow.IsDeleted = 0 And
                                          X.FamilyTimesheetRow.FamiliesKeyRow.IsDeleted = 0
                                          Select X.CT2, X.FamilyTimesheetRow.CP, X.FamilyTimesheetRow.CF
                    ' Unlike the vacancy pass, this filter has no H > 0 term; zero hours are
                    ' dropped at the check below.
                    Dim FH() As CurDataSet.Family_HRow = CDS.Family_H.Select("CT2 =" & FF.CT2 & " AND " _
                                                                           & cd)
                    If FH.Length > 0 Then
                        If FH.Length = 1 Then
                            If FH(0).H > 0 Then
                                Dim NC() As Integer = RealNumberOfStudentsInTheGroup(FF.CT2, CDS)
                                Dim GroupName As String = FamilyGroupName(CDS.SchoolGroups, CDS.Families, FF.CF)
                                If GroupName <> "" Then
                                    ' The fifth value is Val(GroupName), the group's leading
                                    ' number, so "10A" sorts as 10 and after "9B" in the sort
                                    ' below; a name with no leading digits gives 0.
                                    TmpDT.Rows.Add(AllSubjects.FindByCP(FF.CP).SubjectName, GroupName, String.Join("*", NC), Math.Round(FH(0).H, 2), Val(GroupName), 0, FF.CP, FF.CF)
                                End If
                            End If
                        Else
                            ' Keys with more than one hours row are skipped, the same rule as for
                            ' vacancies.
                            Continue For
                        End If
                    End If
                Next
                'Сортирую и добавляю в таблицу
                Dim TR1() As AccPreRow = TmpDT.Select("", "Subject, P, GN")
                For K = 0 To UBound(TR1)
                    SRT = SRT + 1
                    Dim NewRow1 As AccountantDepartmentRow
                    NewRow1 = NewAccountantDepartmentRow()
                    NewRow1.A = TR.FIO
                    NewRow1.B = TR1(K).Subject
                    NewRow1.C = TR1(K).GN
                    NewRow1.D = CStr(Math.Round(TR1(K).H, 2))
                    NewRow1.E = TR1(K).NC
                    ' Only the person's first line carries F, the sum of all their hours, e.g. 4.5
                    ' + 2 gives "6.5"; a person with no qualifying lines adds no rows at all.
                    If K = 0 Then
                        NewRow1.F = Math.Round(TmpDT.Rows.Cast(Of AccPreRow).Select(Function(Y) Y.H).ToArray.Sum, 2).ToString
                    End If
                    NewRow1.SRT = SRT
                    NewRow1.CodePosition = TR1(K).CP
                    NewRow1.CodeFamily = TR1(K).CF
                    If IsNothing(SubjectExport.FindByCP(TR1(K).CP)) Then
                        NewRow1.K = 1
                    Else
                        NewRow1.K = SubjectExport.FindByCP(TR1(K).CP).H_S_Flag
                    End If

                    Me.Rows.Add(NewRow1)

                Next
            Next
            ' Column C is the group name for both vacancy and person rows.
            Dim TT() As String = (From X As AccountantDepartmentRow In Me.Rows
                                  Select X.C).ToArray
            ' Union with an empty array only removes duplicate group names.
            TT = TT.Union(New String() {}).ToArray
            'Сортировка по числовой части
            Array.Sort(TT)
            Dim TTint() As Integer = (From X As String In TT Select CInt(Val(X))).ToArray
            ' The second sort reorders the names by their leading number, e.g. "9B" before "10A".
            Array.Sort(TTint, TT)
            Dim KK() As String
            Dim A() As String = {}
            Dim N() As String = {}
            Dim A1() As String = {}
            Dim N1() As String = {}

            'группы над
            Dim A2() As String = {}
            Dim N2() As String = {}

            ' DataTable filter date literal in #month/day/year# form; only count records dated on
            ' or before the DayOn setting are used.
            Dim DAYON = "DayOn <= #" & My.Settings.DayOn.Month & "/" & My.Settings.DayOn.Day & "/" & My.Settings.DayOn.Year & "#"
            'Добавляем ячейки для SchoolGroups
            For I = 0 To UBound(TT)
                ' Names containing "H" are looked up among TOG = 2 groups; only names with exactly
                ' one "H" are listed, those with more are dropped.
                If InStr(TT(I), "H") > 0 Then
                    KK = Split(TT(I), "H")
                    If KK.Length = 2 Then
                        ' No number after "H" means the first group, so "5H" is treated as "5H1".
                        If KK(1) = "" Then KK(1) = "1"
                        Dim FF() As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.Select("TOG =2 AND GN ='" & KK(0) & "'", "CG")
                        'Если мы за этот курс дойдем, то добавляем
                        If CInt(Val(KK(1))) > 0 AndAlso FF.Length >= CInt(Val(KK(1))) Then
                            Dim RR1() As CurDataSet.schoolGroupnosRow = CDS.schoolGroupnos.Select("CG =" & FF(CInt(Val(KK(1))) - 1).CG & " AND " & DAYON, "DayOn")
                            Dim NC1 As String = "0*0*0"
                            If RR1.Length > 0 Then
                                ' The last row by DayOn is the latest count record not after the
                                ' setting date.
                                NC1 = RR1.Last.NC & "*" & RR1.Last.NC1 & "*" & RR1.Last.NC2
                            End If

                            A1 = A1.Append(TT(I)).ToArray
                            N1 = N1.Append(NC1).ToArray
                        Else
                            A1 = A1.Append(TT(I)).ToArray
                            N1 = N1.Append("0*0*0").ToArray
                        End If
                    End If
                Else
                    Dim FF() As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.Select("TOG =1 AND GN ='" & TT(I) & "'")
                    ' A plain name must match exactly one TOG = 1 group; otherwise it goes to the
                    ' third list with zero counts.
                    If FF.Length = 1 Then
                        'добавление при плане
                        Dim RR1() As CurDataSet.schoolGroupnosRow = CDS.schoolGroupnos.Select("CG =" & FF(0).CG & " AND " & DAYON, "DayOn")
                        Dim NC As String = "0*0*0"
                        If RR1.Length > 0 Then
                            NC = RR1.Last.NC & "*" & RR1.Last.NC1 & "*" & RR1.Last.NC2
                        End If
                        A = A.Append(TT(I)).ToArray
                        N = N.Append(NC).ToArray
                    Else
                        A2 = A2.Append(TT(I)).ToArray
                        N2 = N2.Append("0*0*0").ToArray
                    End If
                End If
            Next
            ' The blocks are stacked from the top: TOG = 1 groups marked 1, unmatched names marked
            ' 2, then TOG = 2 "H" groups marked 3.
            AddClasses(0, A, N, 1)
            AddClasses(A.Length, A2, N2, 2)
            AddClasses(A.Length + A2.Length, A1, N1, 3)
            For Each NR1 As AccountantDepartmentRow In Me.Rows
                With NR1
                    ' Mistake gains 1 for missing or all-zero load counts; rows added only for the
                    ' group list have no E and take this branch.
                    If IsDBNull(.E) Then
                        .Mistake += 1
                    ElseIf .E = "0*0*0" Then
                        .Mistake += 1
                    Else
                        If InStr(.E, "-") > 0 Then
                            .Negatives = 1
                        End If
                    End If
                    ' Unmatched names (mark 2) always carry "0*0*0", so only marks 1 and 3 add 2
                    ' for missing counts, letting both causes combine to 3.
                    If .MarkScjoolGroups = 1 Or .MarkScjoolGroups = 3 Then
                        If IsDBNull(.J) Then
                            .Mistake += 2
                        ElseIf .J = "0*0*0" Then
                            .Mistake += 2
                        End If

                    End If
                End With
            Next
        End Sub

        Private Sub AddClasses(ByVal StartLine As Integer, ByVal A As String(), ByVal N As String(), ByVal ColorFlag As Integer)
            For I = 0 To UBound(A)
                If I + StartLine <= Me.Rows.Count - 1 Then
                    Me.Rows(I + StartLine)("I") = A(I)
                    Me.Rows(I + StartLine)("J") = N(I)
                    Me.Rows(I + StartLine)("MarkScjoolGroups") = ColorFlag
                Else
                    Dim NewRow As AccountantDepartmentRow
                    NewRow = NewAccountantDepartmentRow()
                    NewRow.I = A(I)
                    NewRow.J = N(I)
                    NewRow.MarkScjoolGroups = ColorFlag
                    Me.Rows.Add(NewRow)
                End If
            Next
        End Sub
    End Class
End Class
