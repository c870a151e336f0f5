' Runs one-off maintenance passes over the school database and moves data between a PostgreSQL
' source and an OLE DB file. Two passes loop over every school code above zero in ascending order.
' Each assigns My.Settings.CodeSchool and then fills a fresh CurDataSet. From that data they build
' SQL strings and hand them to ApplySQLArrayToDB. The copy routine first empties every listed
' table in the target file, then refills each table in list order from the PostgreSQL rows,
' sending the INSERTs in batches. A separate routine reads three dates from each license text file
' into a License table.
Imports System.Data.OleDb
Imports Npgsql
Module XYZ_Cleaner

    Public Sub ChangePositionsCodes()
        Dim WT As New AllLists.ExtraSubjectsDataTable
        WT.SetMeForCPChange()
        Dim SQ() As String = {}
        For Each T As AllLists.ExtraSubjectsRow In WT.Rows
            ' Each row maps its old code ESID to cp_in_5s in two tables; for example ESID 12 with
            ' cp_in_5s 105 yields "UPDATE familytimesheet SET cp = 105 WHERE cp = 12;" and the
            ' same for default_cur.
            SQ = SQ.Append("UPDATE familytimesheet SET cp = " & T.cp_in_5s & " WHERE cp = " & T.ESID & ";").ToArray
            SQ = SQ.Append("UPDATE default_cur SET cp = " & T.cp_in_5s & " WHERE cp = " & T.ESID & ";").ToArray
        Next
        If Not ApplySQLArrayToDB(SQ, False, False) Then Stop
    End Sub

    Public Sub CleanFromDoubles()
        Dim S As New CurDataSet.SchoolsActivitiesDataTable
        Dim WT As New CurDataSet.AllSchoolsDataTable : WT.SetMe()
        Stop
        ' Only schools with a positive CS are processed, sorted so they run from the lowest code
        ' up.
        Dim SL() As Integer = WT.Where(Function(X) X.CS > 0).Select(Function(X) X.CS).ToArray
        Array.Sort(SL)
        For Each SCH As Integer In SL
            My.Settings.CodeSchool = SCH
            Dim CU As New CurDataSet
            CU.Tarif1.SetMe()
            CU.schoolGroupnos.SetMe()
            CU.SchoolGroups.SetMe()
            CU.SchoolGroups.SetNC(CU.schoolGroupnos)
            CU.FamiliesKey.SetMe()
            CU.Families.SetMe()
            CU.FamilyTimesheet.SetMe()
            CU.Family_H.SetMe()
            CU.family_ct1.SetMe()
            CU.family_nc.SetMe()
            Dim FM() As Integer = {}
            Dim MS() As String = {}
            ' Rows are taken in CF order, so FM and every per-signature list built below stay in
            ' ascending CF order.
            For Each FK As CurDataSet.FamiliesKeyRow In CU.FamiliesKey.Select("", "CF")
                Dim M1() As Integer = CU.Families.Select("IsDeleted =0 AND CF =" & FK.CF, "CG").Select(Function(X) CType(X, CurDataSet.FamiliesRow)).Select(Function(Y) Y.CG).ToArray
                Dim M2() As Integer = CU.FamilyTimesheet.Select("IsDeleted =0 AND CF =" & FK.CF, "CP").Select(Function(X) CType(X, CurDataSet.FamilyTimesheetRow)).Select(Function(Y) Y.CP).ToArray
                FM = FM.Append(FK.CF).ToArray
                ' The signature joins the sorted group codes and the sorted position codes; groups
                ' 3 and 7 with position 15 give "3:7-15", and the same groups with no active
                ' positions give "3:7-".
                MS = MS.Append(String.Join(Of Integer)(":", M1) & "-" & String.Join(Of Integer)(":", M2)).ToArray
            Next
            Dim CCFF()() As Integer = {}
            Dim CCMS() As String = {}
            ' CCMS keeps each distinct signature once, in first-seen order, and CCFF(i) collects
            ' the CF values that share CCMS(i).
            For S1 As Integer = 0 To UBound(FM)
                Dim NNN As Integer = Array.IndexOf(CCMS, MS(S1))
                If NNN < 0 Then
                    CCFF = CCFF.Append(New Integer() {}).ToArray()
                    CCMS = CCMS.Append(MS(S1)).ToArray
                    NNN = UBound(CCMS)
                End If
                CCFF(NNN) = CCFF(NNN).Append(FM(S1)).ToArray
            Next
            Dim WSQ() As String = {}
            For S1 As Integer = 0 To UBound(CCFF)
                Dim TEI() As Integer = CCFF(S1)
                Dim TEIS As String = CCMS(S1)
                Dim N() As String = Split(TEIS, "-")
                ' An empty part after the dash means no active timesheet positions, so every
                ' family with that signature gets cy = 0.
                If N(1) = "" Then
                    For Each TEILI As Integer In TEI
                        Dim SQQ = "UPDATE familieskey SET cy =0 WHERE cf =" & TEILI & ";"
                        WSQ = WSQ.Append(SQQ).ToArray
                    Next
                Else
                    ' Otherwise all but the last (highest) CF get cy = 0; CFs 4, 9 and 21 sharing
                    ' "2-15" produce updates for 4 and 9, and a signature held by one family
                    ' produces none.
                    For S2 As Integer = 0 To UBound(TEI) - 1
                        Dim SQQ = "UPDATE familieskey SET cy =0 WHERE cf =" & TEI(S2) & ";"
                        WSQ = WSQ.Append(SQQ).ToArray
                    Next
                End If
            Next
            If WSQ.Length > 0 Then
                Stop
                If Not ApplySQLArrayToDB(WSQ, False, True) Then Stop
            End If

            ' Only schools with a code above 10 get a summary row of table counts.
            If SCH > 10 Then
                S.Rows.Add(SCH, CU.Tarif1.Count, CU.SchoolGroups.Count, CU.Families.Count, CU.FamilyTimesheet.Count)
            End If
        Next
    End Sub

    Public Sub ClearFamilyesWithNoHours()
        Dim S As New CurDataSet.SchoolsActivitiesDataTable
        Dim WT As New CurDataSet.AllSchoolsDataTable : WT.SetMe()
        Stop
        Dim SL() As Integer = WT.Where(Function(X) X.CS > 0).Select(Function(X) X.CS).ToArray
        Array.Sort(SL)
        For Each SCH As Integer In SL
            My.Settings.CodeSchool = SCH
            Dim CU As New CurDataSet
            CU.Tarif1.SetMe()
            CU.schoolGroupnos.SetMe()
            CU.SchoolGroups.SetMe()
            CU.SchoolGroups.SetNC(CU.schoolGroupnos)
            CU.FamiliesKey.SetMe()
            CU.Families.SetMe()
            CU.FamilyTimesheet.SetMe()
            CU.Family_H.SetMe()
            CU.family_ct1.SetMe()
            CU.family_nc.SetMe()
            Dim delCT2() As Integer = {}
            Dim delCF() As Integer = {}
            For Each FK As CurDataSet.FamiliesKeyRow In CU.FamiliesKey
                Dim RWS As CurDataSet.FamilyTimesheetRow() = CU.FamilyTimesheet.Select("CF =" & FK.CF)
                Dim S1 As Integer = 0

                ' S1 counts the timesheet rows to remove: those flagged IsDeleted = 1 and those
                ' with no Family_H row where DayOn <= DayOff and H > 0.
                For Each ROW As CurDataSet.FamilyTimesheetRow In RWS
                    If ROW.IsDeleted = 1 Then
                        delCT2 = delCT2.Append(ROW.CT2).ToArray
                        S1 += 1
                    Else
                        If CU.Family_H.Select("CT2 =" & ROW.CT2 & " AND DayOn <= DayOff AND H >0").Length = 0 Then
                            delCT2 = delCT2.Append(ROW.CT2).ToArray
                            S1 += 1
                        End If
                    End If
                Next
                ' A family is removed only when every one of its timesheet rows was counted; with
                ' 3 rows, 1 deleted and 2 lacking hours, S1 = 3 and the CF is added. A family with
                ' no timesheet rows has S1 = 0 and is kept.
                If S1 > 0 Then
                    If S1 = RWS.Length Then
                        delCF = delCF.Append(FK.CF).ToArray
                    End If
                End If
            Next
            If delCT2.Length > 0 Or delCF.Length > 0 Then
                Dim SQk() As String = {}
                ' Child rows in family_nc, family_h and family_ct1 are deleted before the
                ' familytimesheet row they hang on.
                For Each CT2 As Integer In delCT2
                    SQk = SQk.Append("DELETE FROM family_nc WHERE ct2 =" & CT2 & ";").ToArray
                    SQk = SQk.Append("DELETE FROM family_h WHERE ct2 =" & CT2 & ";").ToArray
                    SQk = SQk.Append("DELETE FROM family_ct1 WHERE ct2 =" & CT2 & ";").ToArray
                    SQk = SQk.Append("DELETE FROM familytimesheet WHERE ct2 =" & CT2 & ";").ToArray
                Next
                Dim SQk2() As String = {}
                For Each CF As Integer In delCF
                    SQk2 = SQk2.Append("DELETE FROM families WHERE cf =" & CF & ";").ToArray
                    SQk2 = SQk2.Append("DELETE FROM familieskey WHERE cf =" & CF & ";").ToArray
                Next
                Stop
                ' The CT2 deletions run as a batch before the family and key deletions.
                ApplySQLArrayToDB(SQk, False, True)
                ApplySQLArrayToDB(SQk2, False, True)
                Stop
            End If
        Next
    End Sub

    Public Sub GetCopyOfBabyWagon()
        Dim CURaddress As String = "D:\Cur2024_Project\BackUps\BU.mdb"
        Dim TNS() As String = {"family_ct1", "family_h", "family_nc", "familytimesheet", "families", "familieskey",
                               "klruk", "schoolgroupnos", "schoolgroups", "tarif1",
                               "extra_subjects", "default_cur", "shoolparts", "notificationbottom",
                               "usercomps", "users", "schools"}
        ' Every listed table is cleared first, so the copy replaces the target file's contents
        ' instead of adding to them.
        Dim SQ() As String = TNS.Select(Function(X) "DELETE FROM " & X & ";").ToArray
        ApplySqlArrayToOleDbTable(SQ, CURaddress)
        ' Tables are copied in list order, one connection and reader per table.
        For Each table As String In TNS
            If Not DealWithATable(table, CURaddress) Then Stop
        Next
    End Sub

    Private Function DealWithATable(TName As String, AddressOfDB As String) As Boolean
        Dim CNS As New NpgsqlConnection(PostgreConnection())
        Try
            Dim SQs()() As String = {}
            CNS.Open()
            Dim SQL As String = "SELECT * FROM " & TName & ";"
            Using CMN As New NpgsqlCommand(SQL, CNS)
                Dim rdr As NpgsqlDataReader = CMN.ExecuteReader(CommandBehavior.Default)
                Dim i As Integer
                i = rdr.FieldCount
                i -= 1
                If i > -1 Then
                    ' The column list comes from the reader's schema, so the INSERT names the
                    ' columns in the same order as the values built below.
                    Dim SQL2 As String = String.Join(", ", rdr.GetColumnSchema.Select(Function(X) X.ColumnName).ToArray)
                    While rdr.Read

                        Dim SQ3 As String = ""
                        ' REM ***** I=FieldCount - 1
                        For S As Integer = 0 To i
                            Dim SQ4 As String = ""
                            ' Each value becomes a literal by its runtime type. Integers are used
                            ' as text, strings are quoted with inner apostrophes doubled, and
                            ' dates become #month/day/year# without the time. Singles are rounded
                            ' to 3 decimals with any comma turned into a dot, so 2.34567 becomes
                            ' 2.346 whatever the culture's decimal sign. DBNull becomes NULL.
                            Select Case rdr(S).GetType.Name
                                Case "Int32"
                                    SQ4 = rdr(S).ToString
                                Case "String"
                                    SQ4 = "'" & Replace(CStr(rdr(S)), "'", "''") & "'"
                                Case "DateTime"
                                    Dim DDD As Date = CDate(rdr(S))
                                    SQ4 = "#" & DDD.Month & "/" & DDD.Day & "/" & DDD.Year & "#"
                                Case "Single"
                                    SQ4 = Math.Round(rdr(S), 3).ToString
                                    SQ4 = Replace(SQ4, ",", ".")
                                Case "Int64"
                                    SQ4 = rdr(S).ToString
                                Case "Int16"
                                    SQ4 = rdr(S).ToString
                                Case "DBNull"
                                    ' A NULL is stored as NULL.
                                    SQ4 = "NULL"
                                Case Else
                                    Stop
                            End Select
                            If SQ3 = "" Then
                                SQ3 = SQ4
                            Else
                                SQ3 = SQ3 & ", " & SQ4
                            End If
                        Next

                        Dim SQ5 As String = "INSERT INTO " & TName & " (" & SQL2 & ")" & " VALUES (" & SQ3 & ")"
                        ' INSERTs are grouped into batches of 1000; 2500 rows give batches of
                        ' 1000, 1000 and 500.
                        If SQs.Length = 0 Then
                            SQs = SQs.Append({SQ5}).ToArray
                        Else
                            If SQs.Last.Length < 1000 Then
                                SQs(UBound(SQs)) = (SQs.Last.Append(SQ5)).ToArray
                            Else
                                SQs = SQs.Append({SQ5}).ToArray
                            End If
                        End If
                    End While
                End If
                rdr.Close()
            End Using
            If SQs.Length > 0 Then
                For Each SQq() As String In SQs
                    ' Each batch opens its own OLE DB connection through
                    ' ApplySqlArrayToOleDbTable.
                    ApplySqlArrayToOleDbTable(SQq, AddressOfDB)
                Next
            End If
        Catch ex As Exception
            CNS.Dispose()
            CNS.Close()
            MsgBox(ex.Message)
            Return False
        End Try
        CNS.Dispose()
        CNS.Close()
        Return True
    End Function

    ''' <summary>
    ''' Gives outside callers access to the private OLE DB runner with statements Q and file path W.
    ''' </summary>
    Public Sub SendPositionsToDB(Q() As String, W As String)
        ApplySqlArrayToOleDbTable(Q, W)
    End Sub

    Private Sub ApplySqlArrayToOleDbTable(SQ() As String, addressDB As String)
        ' One connection is opened per call and shared by all statements, which run in array
        ' order.
        Using Cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & addressDB)
            Cnn.Open()
            For Each sq1 As String In SQ
                ExecuteNonQueryOleDb(sq1, Cnn)
            Next
            Cnn.Close()
            Cnn.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Each statement gets its own command; a failing statement is skipped silently and the later
    ''' ones still run.
    ''' </summary>
    Private Sub ExecuteNonQueryOleDb(sSql As String, CNC As OleDbConnection)
        Try
            Dim CMN As OleDbCommand = CNC.CreateCommand
            CMN.CommandText = sSql
            CMN.ExecuteNonQuery()
            CMN.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub GetLisenceInfo()
        Dim L As New AllLists.LicenseDataTable
        Dim Files() As String = IO.Directory.GetFiles("D:\Activity\Y2025\Лицензии")
        ' Each file in the folder becomes one License row.
        For Each F As String In Files
            Dim A() As String = Split(F, "\")
            Dim LR As AllLists.LicenseRow = L.NewLicenseRow
            ' CS comes from the file name with every "L" removed and read by Val, which stops at
            ' the first non-numeric character, so "L17.txt" gives 17.
            LR.CS = Val(Replace(A.Last, "L", ""))
            For Each LINE As String In IO.File.ReadLines(F)
                If InStr(LINE, "SeptemberDate") > 0 Then
                    ' Only the text after the first colon is used. Spaces, commas and double
                    ' quotes are removed, and the rest is split on dots as day.month.year, so a
                    ' value written dd.mm.yyyy becomes New Date(yyyy, mm, dd).
                    Dim ND As String = Split(LINE, ":")(1)
                    ND = Replace(ND, " ", "")
                    ND = Replace(ND, ",", "")
                    ND = Replace(ND, Chr(34), "")
                    Dim MS() As String = Split(ND, ".")
                    LR.S5 = New Date(Val(MS(2)), Val(MS(1)), Val(MS(0)))
                ElseIf InStr(LINE, "AgreementDate") > 0 Then
                    Dim ND As String = Split(LINE, ":")(1)
                    ND = Replace(ND, " ", "")
                    ND = Replace(ND, ",", "")
                    ND = Replace(ND, Chr(34), "")
                    Dim MS() As String = Split(ND, ".")
                    LR.Agr = New Date(Val(MS(2)), Val(MS(1)), Val(MS(0)))
                ElseIf InStr(LINE, "RobotDate") > 0 Then
                    Dim ND As String = Split(LINE, ":")(1)
                    ND = Replace(ND, " ", "")
                    ND = Replace(ND, ",", "")
                    ND = Replace(ND, Chr(34), "")
                    Dim MS() As String = Split(ND, ".")
                    LR.Rob = New Date(Val(MS(2)), Val(MS(1)), Val(MS(0)))
                End If
            Next
            L.Rows.Add(LR)
        Next
        Stop
    End Sub

End Module
