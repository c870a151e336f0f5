' Shared helpers for the curricula application, covering PostgreSQL access through Npgsql, filter
' strings for ADO.NET DataTable.Select over the in-memory CurDataSet, and school-year arithmetic.
' Almost everything reads My.MySettings.Default. DayOn is the working date that drives the
' school-year functions and the date filters, and FilterSP, FilterCP and FilterTOG shape the group
' filters. The database helpers open their own connection on each call from PostgreConnection and
' turn failures into False or an empty result. The head-count functions combine the family,
' family_nc, SchoolGroups and schoolGroupnos tables to work out how many students a timesheet row
' covers.
Imports Npgsql

Module UsefulModule

    Public Function PostgreConnection() As String
        ' Port, database name and user are fixed. Only the server and password come from settings,
        ' so each DB helper connects wherever those settings point.
        Dim ConStr As String = "Server=" & My.MySettings.Default.DBServer & ";Port=5432;"
        ConStr &= "Database=curricula_db;"
        ConStr &= "User ID=curricula_user;"
        ConStr &= "Password=" & My.MySettings.Default.DBPassword & ";"
        Return ConStr
    End Function

    Public Function IsNiceToConnectDB(ByVal AnnounceIfFail As Boolean) As Boolean
        ' Any positive CodeSchool counts as a usable user code. Zero or a negative value blocks DB
        ' work and can show a message.
        If My.MySettings.Default.CodeSchool > 0 Then Return True
        If AnnounceIfFail Then
            MsgBox("Отсутствует код пользователя", vbCritical, My.MySettings.Default.ProjectNick)
        End If
        Return False
    End Function
    Public Function DateToSQL(ByVal D As Date) As String
        ' Puts the month first and wraps the hash-delimited date in single quotes. For 5 March
        ' 2025 it gives '#3/5/2025#'.
        Return "'#" & D.Month & "/" & D.Day & "/" & D.Year & "#'"
    End Function


    Public Function FirstDayOfTheYear() As Date
        ' The school year starts on 1 September. A DayOn in March 2025 (month below 9) gives 1 Sep
        ' 2024, and a DayOn in October 2025 gives 1 Sep 2025.
        If My.MySettings.Default.DayOn.Month < 9 Then
            Return New Date(My.MySettings.Default.DayOn.Year - 1, 9, 1)
        Else
            Return New Date(My.MySettings.Default.DayOn.Year, 9, 1)
        End If
    End Function

    Public Function ApplySQLArrayToDB(SQLT() As String, ByVal AnnounceIfEmpty As Boolean, ByVal AnnounceIfFail As Boolean) As Boolean
        ' An empty array never touches the database and counts as success (True), optionally
        ' telling the user there was nothing to send.
        If SQLT.Length > 0 Then
            Dim Connection As New NpgsqlConnection(PostgreConnection)
            Try
                Connection.Open()
                ' Statements run one by one on one connection with no transaction created here.
                ' When one throws, the rest are skipped, and statements that already ran are not
                ' undone.
                For Each SQL As String In SQLT
                    Using Command As New NpgsqlCommand(SQL, Connection)
                        Command.ExecuteNonQuery()
                    End Using
                Next
                Connection.Dispose()
                Connection.Close()
                Return True
            Catch ex As Exception
                If AnnounceIfFail Then MsgBox(ex.Message)
                Connection.Dispose()
                Connection.Close()
                Return False
            End Try
        Else
            If AnnounceIfEmpty Then
                MsgBox("Нечего отправлять в базу данных", vbInformation, My.MySettings.Default.ProjectNick)
            End If
            Return True
        End If
    End Function
    ''' <summary>
    ''' Runs each query for a single scalar and returns the values as integers in query order, so
    ''' Res(i) belongs to Q(i).
    ''' </summary>
    Public Function GetTheKeyForTheTable(Q() As String) As Integer()
        Dim Connection As New NpgsqlConnection(PostgreConnection)
        Try
            Connection.Open()
            Dim Res() As Integer = {}
            For Each SQL As String In Q
                Using Command As New NpgsqlCommand(SQL, Connection)
                    Dim V As Object = Command.ExecuteScalar
                    ' A query that returns no row, or a value CInt cannot convert, lands in the
                    ' Catch. The whole call then yields an empty array, not a partial one, so
                    ' callers can test Length against Q.Length.
                    If IsNothing(V) Then Throw New InvalidOperationException("No rows")
                    Res = Res.Append(CInt(V)).ToArray
                End Using
            Next
            Connection.Dispose()
            Connection.Close()
            Return Res
        Catch ex As Exception
            Connection.Dispose()
            Connection.Close()
            Return New Integer() {}
        End Try
    End Function

    ''' <summary>
    ''' Returns the raw scalar of one query, which is Nothing when it returns no rows. On any
    ''' exception it returns an empty Integer array instead, so callers must check the type as well
    ''' as Nothing.
    ''' </summary>
    Public Function GetTheKeyForTheTable(Q As String) As Object
        Dim Connection As New NpgsqlConnection(PostgreConnection)
        Try
            Connection.Open()
            Dim retval As Object
            Using Command As New NpgsqlCommand(Q, Connection)
                retval = Command.ExecuteScalar
            End Using
            Connection.Dispose()
            Connection.Close()
            Return retval
        Catch ex As Exception
            Connection.Dispose()
            Connection.Close()
            Return New Integer() {}
        End Try
    End Function

    Public Function CodeOfTheYear() As Integer
        ' The year code counts school years from 2024, and September onward belongs to the next
        ' code. DayOn 10 Mar 2025 gives 1, and DayOn 1 Oct 2025 gives 2.
        Dim y As Integer = My.MySettings.Default.DayOn.Year - 2024
        If My.MySettings.Default.DayOn.Month > 8 Then y += 1
        Return y
    End Function

    ''' <summary>
    ''' Builds a DataTable.Select filter from settings by joining the optional CSP, parallel and TOG
    ''' terms with AND, then always appending CY &gt;0. With FilterSP=3, FilterCP=-2 and FilterTOG=0
    ''' the result is "CSP =3 AND (P &gt;4 AND P &lt;10) AND CY &gt;0".
    ''' </summary>
    Public Function SchoolGroupFilter() As String
        Dim S As String = ""
        If My.MySettings.Default.FilterSP > 0 Then S = "CSP =" & My.MySettings.Default.FilterSP
        Dim sParallel As String = ""
        Select Case My.MySettings.Default.FilterCP
            ' -4 adds no parallel term. -3, -2 and -1 pick the grade bands 1-4, 5-9 and 10-11.
            Case -4
            Case -3 'младшая
                sParallel = "(P >0 AND P <5)"
            Case -2 'средняя
                sParallel = "(P >4 AND P <10)"
            Case -1 'старшая
                sParallel = "(P >9 AND P <12)"
            ' Any other value below 12, including 0 and values below -4, becomes an exact parallel
            ' match. Values above 12 add no parallel term.
            Case Is < 12
                sParallel = "P =" & My.MySettings.Default.FilterCP
            Case 12
                sParallel = "P >11"
        End Select
        Dim STOG As String = ""
        If My.MySettings.Default.FilterTOG > 0 Then STOG = "TOG =" & My.MySettings.Default.FilterTOG
        Dim Res As String = ""
        If S <> "" Then Res = S
        If sParallel <> "" Then
            If Res = "" Then Res = sParallel Else Res &= " AND " & sParallel
        End If
        If STOG <> "" Then
            If Res = "" Then Res = STOG Else Res &= " AND " & STOG
        End If
        If Res = "" Then Res = "CY >0" Else Res &= " AND CY >0"
        Return Res
    End Function
    Public Function CurrentDateFilter() As String
        With My.MySettings.Default.DayOn
            ' Uses the #M/D/Y# date literal syntax of DataTable.Select. A row matches when its
            ' DayOn..DayOff range includes the working date, ends inclusive.
            Dim D = "#" & .Month & "/" & .Day & "/" & .Year & "#"
            Return "(DayOn <=" & D & " AND DayOff >=" & D & ")"
        End With
    End Function
    Public Function CurrentDateFilter(TheDate As Date) As String
        With TheDate
            Dim D = "#" & .Month & "/" & .Day & "/" & .Year & "#"
            Return "(DayOn <=" & D & " AND DayOff >=" & D & ")"
        End With
    End Function

    ''' <summary>
    ''' Lists the names of the non-deleted groups of family CF as one compact string. Families whose
    ''' group row is missing are skipped, and an empty list returns "".
    ''' </summary>
    Public Function FamilyGroupName(ByVal SchoolGroups As CurDataSet.SchoolGroupsDataTable, ByVal Families As CurDataSet.FamiliesDataTable, ByVal CF As Integer) As String
        Dim aGroupName(-1) As String
        For Each FamiliesRow As CurDataSet.FamiliesRow In Families.Select("CF =" & CF & " AND IsDeleted =0")
            Dim SchoolGroupsRow As CurDataSet.SchoolGroupsRow = SchoolGroups.FindByCG(FamiliesRow.CG)
            If Not IsNothing(SchoolGroupsRow) Then
                If SchoolGroupsRow.TOG = 2 Then 'делим на два класса
                    ' A split group (TOG 2) gets "H" after its name. When several split groups
                    ' share GN, it also gets its 1-based position among them ordered by CG, e.g.
                    ' "5АH1" and "5АH2".
                    Dim GroupName As String = SchoolGroupsRow.GN & "H"
                    Dim Rows() As DataRow = SchoolGroups.Select("TOG =2 AND GN ='" & SchoolGroupsRow.GN & "'", "CG")
                    Dim Splits = Rows.Select(Function(X) CType(X, CurDataSet.SchoolGroupsRow)).Select(Function(X) X.CG).ToArray
                    If Splits.Length > 1 Then GroupName &= (Array.IndexOf(Splits, SchoolGroupsRow.CG) + 1).ToString
                    aGroupName = aGroupName.Append(GroupName).ToArray
                Else
                    aGroupName = aGroupName.Append(SchoolGroupsRow.GN).ToArray
                End If
            End If
        Next
        Array.Sort(aGroupName)
        If aGroupName.Length = 0 Then
            Return ""
        ElseIf aGroupName.Length = 1 Then
            Return aGroupName(0)
        Else
            ' Val reads the leading number of each name, such as 5 from "5А". Sorted neighbours
            ' with the same number are merged by dropping the repeated number, so "5А","5Б","7В"
            ' becomes "5АБ,7В".
            Dim aValNum() As Integer = aGroupName.Select(Function(X) CInt(Val(X))).ToArray
            Dim retval = aGroupName(0)
            For n = 1 To UBound(aGroupName)
                If aValNum(n) = aValNum(n - 1) Then
                    retval &= Trim(Replace(aGroupName(n), aValNum(n).ToString, "", 1, 1))
                Else
                    retval &= "," & aGroupName(n)
                End If
            Next
            Return retval
        End If
    End Function

    ''' <summary>
    ''' Converts typed hours to a Single, accepting a comma as the decimal separator. Text Val
    ''' cannot read yields 0.
    ''' </summary>
    Public Function CorrectHoursValue(ByVal HV As String) As Single
        Dim HVMax As Single = 36
        Dim HVS As Single = Math.Round(Val(Replace(HV, ",", ".")), 2)
        ' Negative input is reset to 0 with a warning. It is not rounded to quarters.
        If HVS < 0 Then
            MsgBox("Количество часов не может быть отрицательным", vbExclamation, My.MySettings.Default.ProjectNick)
            HVS = 0
        Else
            ' Truncates down to a quarter hour. "2,6" gives Int(10.4)/4 = 2.5, and 2.99 gives
            ' 2.75.
            HVS = Math.Round(Int(HVS * 4) / 4, 2)
            ' The limit is checked after truncation, so 36.2 first becomes 36 and passes without a
            ' warning.
            If HVS > HVMax Then
                MsgBox("Слишком много часов для одного предмета" & vbLf & "(допускается не более " & HVMax & ")", vbExclamation, My.MySettings.Default.ProjectNick)
                HVS = HVMax
            End If
        End If
        Return HVS
    End Function


    Public Function ParentCurDataSet() As CurDataSet
        ' Returns the dataset of the open CurriculaForm, matched by form name. Without that form,
        ' the caller gets a fresh empty CurDataSet that is not shared with anything.
        For Each F As Form In Application.OpenForms
            If F.Name = "CurriculaForm" Then
                Dim CF As CurriculaForm = F
                Return CF.CurDataSet
            End If
        Next
        Return New CurDataSet
    End Function


    ''' <summary>
    ''' Chooses the Russian word form for "hours" after a number. A fractional part always takes the
    ''' genitive singular form.
    ''' </summary>
    Function HoursText(ByVal H As Double) As String
        ' v holds the whole part times 100 and n holds the value times 100, both truncated. n > v
        ' therefore means H has a fractional part, e.g. 2.5 gives v=200 and n=250.
        Dim v As Integer = Fix(H) * 100
        Dim n As Integer = Fix(H * 100)
        If n > v Then
            Return "часа"
        Else
            ' Restores the whole part, so the Select Case below tests integer hours only. Numbers
            ' missing from both lists, including 11-14, take the plural form.
            v /= 100
            Select Case v
                Case 1, 21, 31, 41, 51
                    Return "час"
                Case 2, 3, 4, 22, 23, 24, 32, 33, 34, 42, 43, 44, 52, 53, 54
                    Return "часа"
                Case Else
                    Return "часов"
            End Select
        End If
    End Function

    ''' <summary>
    ''' Returns the counts {NC, NC1, NC2} for timesheet row CT2 on the settings date DayOn. An
    ''' unknown CT2 or a W other than 100 gives zeros.
    ''' </summary>
    Function RealNumberOfStudentsInTheGroup(ByVal CT2 As Integer, CDS As CurDataSet) As Integer()
        Dim FTR As CurDataSet.FamilyTimesheetRow = CDS.FamilyTimesheet.FindByCT2(CT2)
        If IsNothing(FTR) Then Return New Integer() {0, 0, 0}
        ' A family_nc row active on DayOn overrides all computation, and only the first matching
        ' row is used.
        Dim fncR() As CurDataSet.family_ncRow = CDS.family_nc.Select("CT2 =" & CT2 & " AND " & CurrentDateFilter)
        If fncR.Length > 0 Then
            Return New Integer() {fncR(0).NC, fncR(0).NC1, fncR(0).NC2}
        End If
        If FTR.W = 100 Then 'Вариант для полных учеников
            Dim CGs() As Integer = CDS.Families.Select("CF =" & FTR.CF & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamiliesRow)).Select(Function(X) X.CG).ToArray
            ' Union with an empty array removes duplicate group codes, so a family listed twice in
            ' the same group counts once.
            CGs = CGs.Union(New Integer() {}).ToArray
            If CGs.Length = 0 Then Return {0, 0, 0}
            Dim retvals(2) As Integer
            For Each CG In CGs
                Dim SGR As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.FindByCG(CG)
                If Not IsNothing(SGR) Then
                    Dim D As String = "#" & My.MySettings.Default.DayOn.Month & "/" & My.MySettings.Default.DayOn.Day & "/" & My.MySettings.Default.DayOn.Year & "#"
                    If SGR.TOG = 1 Then
                        'Расчетная наполняемость класса
                        For Each OldRow As CurDataSet.SchoolGroupsRow In CDS.SchoolGroups.Select("GN ='" & CDS.SchoolGroups.FindByCG(CG).GN & "' AND CY =" & CodeOfTheYear())
                            ' Rows are sorted by DayOn, so Last is the most recent head-count
                            ' record on or before the date. Groups with no such record contribute
                            ' nothing.
                            Dim sgnr() As CurDataSet.schoolGroupnosRow = CDS.schoolGroupnos.Select("CG =" & OldRow.CG & " AND DayOn <=" & D, "DayOn")
                            If sgnr.Length > 0 Then
                                If OldRow.TOG = 1 Then
                                    retvals(0) += sgnr.Last.NC
                                    retvals(1) += sgnr.Last.NC1
                                    retvals(2) += sgnr.Last.NC2
                                ElseIf OldRow.TOG = 2 Then
                                    retvals(0) -= sgnr.Last.NC
                                    retvals(1) -= sgnr.Last.NC1
                                    retvals(2) -= sgnr.Last.NC2
                                End If
                            End If
                        Next
                    ElseIf SGR.TOG = 2 Then
                        'Расчетная наполняемость "половинки"
                        Dim sgnr() As CurDataSet.schoolGroupnosRow = CDS.schoolGroupnos.Select("CG =" & CG & " AND DayOn <=" & D, "DayOn")
                        If sgnr.Length > 0 Then
                            retvals(0) += sgnr.Last.NC
                            retvals(1) += sgnr.Last.NC1
                            retvals(2) += sgnr.Last.NC2
                        End If
                    End If
                End If
            Next
            Return retvals
        Else
            Return New Integer() {0, 0, 0}
        End If
    End Function
    ''' <summary>
    ''' Works like the DayOn overload but at TheDate, and also reports the source through ByRef
    ''' strings. Addr is "family_nc=&lt;CFN&gt;" for a user override or "def" when computed.
    ''' HowItWas holds a readable breakdown. The year code still comes from the settings DayOn.
    ''' </summary>
    Public Function RealNumberOfStudentsInTheGroup(ByVal CT2 As Integer, CDS As CurDataSet, ByVal TheDate As Date, ByRef Addr As String, ByRef HowItWas As String) As Integer()
        Addr = ""
        HowItWas = ""
        Dim FTR As CurDataSet.FamilyTimesheetRow = CDS.FamilyTimesheet.FindByCT2(CT2)
        If IsNothing(FTR) Then Return New Integer() {0, 0, 0}
        Dim fncR() As CurDataSet.family_ncRow = CDS.family_nc.Select("CT2 =" & CT2 & " AND " & CurrentDateFilter(TheDate))
        If fncR.Length > 0 Then
            Addr = "family_nc=" & fncR(0).CFN
            HowItWas = "Назначено пользователем"
            Return New Integer() {fncR(0).NC, fncR(0).NC1, fncR(0).NC2}
        End If
        If FTR.W = 100 Then 'Вариант для полных учеников
            Dim CGs() As Integer = CDS.Families.Select("CF =" & FTR.CF & " AND IsDeleted =0").Select(Function(X) CType(X, CurDataSet.FamiliesRow)).Select(Function(X) X.CG).ToArray
            CGs = CGs.Union(New Integer() {}).ToArray
            If CGs.Length = 0 Then Return {0, 0, 0}
            Dim retvals(2) As Integer
            ' WasC collects "NC/NC1/NC2" of the added records and WasH those of the subtracted
            ' split groups, in the order they are visited.
            Dim WasC() As String = {}
            Dim WasH() As String = {}
            Dim TypeOfWas As Integer = 0
            For Each CG In CGs
                Dim SGR As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.FindByCG(CG)
                If Not IsNothing(SGR) Then
                    Dim D As String = "#" & TheDate.Month & "/" & TheDate.Day & "/" & TheDate.Year & "#"
                    If SGR.TOG = 1 Then
                        'Расчетная наполняемость класса
                        For Each OldRow As CurDataSet.SchoolGroupsRow In CDS.SchoolGroups.Select("GN ='" & CDS.SchoolGroups.FindByCG(CG).GN & "' AND CY =" & CodeOfTheYear())
                            Dim sgnr() As CurDataSet.schoolGroupnosRow = CDS.schoolGroupnos.Select("CG =" & OldRow.CG & " AND DayOn <= " & D, "DayOn")
                            If sgnr.Length > 0 Then
                                If OldRow.TOG = 1 Then
                                    retvals(0) += sgnr.Last.NC
                                    retvals(1) += sgnr.Last.NC1
                                    retvals(2) += sgnr.Last.NC2
                                    WasC = WasC.Append(sgnr.Last.NC & "/" & sgnr.Last.NC1 & "/" & sgnr.Last.NC2).ToArray
                                ElseIf OldRow.TOG = 2 Then
                                    retvals(0) -= sgnr.Last.NC
                                    retvals(1) -= sgnr.Last.NC1
                                    retvals(2) -= sgnr.Last.NC2
                                    WasH = WasH.Append(sgnr.Last.NC & "/" & sgnr.Last.NC1 & "/" & sgnr.Last.NC2).ToArray
                                End If
                            End If
                        Next
                    ElseIf SGR.TOG = 2 Then
                        'Расчетная наполняемость "половинки"
                        Dim sgnr() As CurDataSet.schoolGroupnosRow = CDS.schoolGroupnos.Select("CG =" & CG & " AND DayOn <=" & D, "DayOn")
                        If sgnr.Length > 0 Then
                            ' A contributing split group sets type 3, which keeps the label below
                            ' from being replaced by the class-count labels.
                            TypeOfWas = 3
                            retvals(0) += sgnr.Last.NC
                            retvals(1) += sgnr.Last.NC1
                            retvals(2) += sgnr.Last.NC2
                            WasC = WasC.Append(sgnr.Last.NC & "/" & sgnr.Last.NC1 & "/" & sgnr.Last.NC2).ToArray
                        End If
                    End If
                End If
            Next
            If TypeOfWas = 0 Then
                ' Choose is 1-based. One added class record gives 1 (singular label), any other
                ' count gives 2 (plural label), and 3 means a split group. For example, one class
                ' record 25/12/13 gives the singular label followed by "25/12/13".
                If WasC.Length = 1 Then TypeOfWas = 1 Else TypeOfWas = 2
            End If
            HowItWas = Choose(TypeOfWas, "Наполняемость класса: ", "Наполняемость классов: ", "Надомник: ") & String.Join("+", WasC)
            If WasH.Length > 0 Then
                HowItWas &= vbLf & "минус надомник"
                ' With several subtracted records the appended letter makes the label plural.
                If WasH.Length > 1 Then HowItWas &= "и"
                HowItWas &= ": " & String.Join("+", WasH)
            End If
            Addr = "def"
            Return retvals
        Else
            Return New Integer() {0, 0, 0}
        End If
    End Function

    ''' <summary>
    ''' Opens the link in the default browser; where none can be started (no browser, or no
    ''' xdg-open under Mono) Process.Start throws, so the link is shown instead.
    ''' </summary>
    Public Sub OpenLink(URL As String)
        Try
            Process.Start(URL)
        Catch ex As Exception
            MsgBox("Не удалось открыть ссылку " & URL & vbLf & ex.Message, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
        End Try
    End Sub

    Public Function FilterForSchoolGroups() As String
        ' Unlike SchoolGroupFilter, the parallel is a settings range Parallel1..Parallel2 with
        ' both ends inclusive, and no CY >0 term is added. CSP and TOG terms are added only when
        ' their filter setting is positive.
        Dim FilterFor3 As String = "(P >=" & My.MySettings.Default.Parallel1 & " AND P <=" & My.MySettings.Default.Parallel2 & ")"
        If My.MySettings.Default.FilterSP > 0 Then FilterFor3 &= " AND CSP =" & My.MySettings.Default.FilterSP
        If My.MySettings.Default.FilterTOG > 0 Then FilterFor3 &= " AND TOG =" & My.MySettings.Default.FilterTOG
        Return FilterFor3
    End Function
End Module
