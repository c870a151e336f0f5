''' <summary>
''' Describes one family identified by CF, built either from a CF directly or by finding the single
''' non-deleted family that a given CG (via Families) and CP (via FamilyTimesheet) both point to.
''' Construction runs SetAll, which fills the CG, CT2 and CP lists and the key dates. The other
''' methods read those lists together with the dataset passed to each call. Hours are spread over
''' 100 column slots using each timesheet row's X and W. The results come back as a slash-separated
''' summary, per-part hour arrays, or teacher text for each CT2.
''' </summary>
Public Class FamilyClass
    ''' <summary>
    ''' Stays 0 when the CG/CP constructor finds no matching family or more than one, and the lists
    ''' then stay empty.
    ''' </summary>
    Public CF As Integer = 0
    Public CGS() As Integer = {}
    Public CT2S() As Integer = {}
    Public CPS() As Integer = {}
    Private KeyD() As Date = {}

    Private UVU()() As String = {}

    Sub New(inCF As Integer, CDS As CurDataSet)
        CF = inCF
        SetAll(CDS)
    End Sub

    Sub New(inCG As Integer, inCP As Integer, CDS As CurDataSet)
        ' Intersect already yields distinct values, so i2 holds each family that matches both CG
        ' and CP only once.
        Dim rCF = From X As CurDataSet.FamiliesRow In CDS.Families.Select("IsDeleted =0 AND CG =" & inCG)
                  Select X.CF
        Dim rCF2 = From X As CurDataSet.FamilyTimesheetRow In CDS.FamilyTimesheet.Select("IsDeleted =0 AND CP =" & inCP)
                   Select X.CF
        Dim i0() As Integer = rCF.ToArray
        Dim i1() As Integer = rCF2.ToArray
        Dim i2() As Integer = i0.Intersect(i1).ToArray
        i2 = i2.Union({}).ToArray
        ' Exactly one match initializes the object. Several matches show a message listing every
        ' CF and leave CF at 0. No match leaves it at 0 silently.
        If i2.Length = 1 Then
            CF = i2(0)
            SetAll(CDS)
        ElseIf i2.Length > 1 Then
            Dim S As String = "Караул!" & vbLf & "Ошибка инициализации семейства нагрузок" & vbLf & "CF =" & i2(0)
            For i = 1 To UBound(i2)
                S = S & "; " & i2(i)
            Next
            MsgBox(S, vbOKOnly + vbExclamation, My.MySettings.Default.ProjectNick)
        End If
    End Sub

    Private Sub SetAll(CDS As CurDataSet)
        CGS = (From X As CurDataSet.FamiliesRow In CDS.Families.Select("CF =" & CF & " AND IsDeleted =0")
               Select X.CG).ToArray
        Dim RR() As CurDataSet.FamilyTimesheetRow =
            CDS.FamilyTimesheet.Select("CF =" & CF & " AND IsDeleted =0")
        CT2S = (From X As CurDataSet.FamilyTimesheetRow In RR
                Select X.CT2).ToArray
        ' CPS is deduplicated by the union, while CT2S keeps one entry per timesheet row, in row
        ' order.
        CPS = (From X As CurDataSet.FamilyTimesheetRow In RR
               Select X.CP).ToArray.Union({}).ToArray
        KeyD = FamilyKeyDates((From X As CurDataSet.FamilyTimesheetRow In RR
                               Select X.CT2).ToArray, CDS)
    End Sub

    Function CurString(CDS As CurDataSet, CP As Integer) As String
        ' A CP that is not among this family's CPs gives an empty string.
        If Array.IndexOf(CPS, CP) < 0 Then Return ""
        ' Covers 100 column slots, 0 to 99; columns past 99 are dropped by the bound check below.
        Dim R1(99) As Single
        For Each iR In CDS.FamilyTimesheet.Select("IsDeleted =0 AND CF =" & CF & " AND CP=" & CP)
            Dim R As CurDataSet.FamilyTimesheetRow = iR
            ' Every current Family_H row of the CT2 adds its rounded H to each column from X to
            ' X+W-1.
            For Each iRow In CDS.Family_H.Select("DayOn <= DayOff AND " & CurrentDateFilter() & " AND CT2 =" & R.CT2)
                Dim RF As CurDataSet.Family_HRow = iRow
                For x As Integer = R.X To R.X + R.W - 1
                    If x <= UBound(R1) Then R1(x) += Math.Round(RF.H, 2)
                Next
            Next
        Next
        ' Only runs of equal neighbouring values collapse, so slots 2,2,3,3,2 give "2/3/2".
        Dim R0() As Single = {Math.Round(R1(0), 2)}
        For x As Integer = 1 To UBound(R1)
            If Math.Round(R0.Last, 2) <> Math.Round(R1(x), 2) Then
                R0 = R0.Append(Math.Round(R1(x), 2)).ToArray
            End If
        Next
        CurString = R0(0)
        For x As Integer = 1 To UBound(R0)
            CurString = CurString & "/" & R0(x)
        Next
    End Function

    Public Function FamilyHours(CDS As CurDataSet) As Single()()
        ' Row 0 totals all parts, and rows 1 to 5 hold the part given by DefaultCur.PartOfCur. A
        ' CP without a DefaultCur row counts as part 1, and PartOfCur must lie in 0..5 to index R.
        Dim R(5)() As Single
        R(0) = New Single(99) {}
        R(1) = New Single(99) {}
        R(2) = New Single(99) {}
        R(3) = New Single(99) {}
        R(4) = New Single(99) {}
        R(5) = New Single(99) {}
        Dim s4Where As String = CurrentDateFilter()
        For Each CT2 In CT2S
            Dim RR = CDS.FamilyTimesheet.FindByCT2(CT2)
            If IsNothing(RR) Then Continue For
            Dim RF() As CurDataSet.Family_HRow =
                    CDS.Family_H.Select("CT2 =" & CT2 & " AND " & s4Where)
            If RF.Length > 0 Then
                Dim j As Integer = 1
                Dim R1 As CurDataSet.DefaultCurRow = CDS.DefaultCur.FindByCP(RR.CP)
                If Not IsNothing(R1) Then j = R1.PartOfCur
                For x As Integer = RR.X To RR.X + RR.W - 1
                    If x < 100 Then
                        ' Only the first matching Family_H row is added here, whereas CurString
                        ' sums every matching row.
                        R(0)(x) += RF(0).H
                        R(j)(x) += RF(0).H
                    End If
                Next
            End If
        Next
        ' Rounding to two places happens once, after all sums are complete.
        For x As Integer = 0 To UBound(R)
            For y As Integer = 0 To UBound(R(x))
                R(x)(y) = Math.Round(R(x)(y), 2)
            Next
        Next
        Return R
    End Function

    Private Function FamilyKeyDates(CT2S() As Integer, CDS As CurDataSet) As Date()
        ' Starts at the year start, with D2 as the last day of that year.
        Dim R0() As Date = {FirstDayOfTheYear()}
        Dim D2 As Date = R0(0).AddYears(1).AddDays(-1)
        Dim RR() As Date = {}
        For Each CT2 As Integer In CT2S
            R0 = R0.Union((From X As CurDataSet.Family_HRow In CDS.Family_H.Select("CT2 =" & CT2 & " AND DayOn <=DayOff")
                           Select X.DayOn).ToArray).ToArray
            RR = RR.Union((From X As CurDataSet.Family_HRow In CDS.Family_H.Select("CT2 =" & CT2 & " AND DayOn <=DayOff")
                           Select X.DayOff).ToArray).ToArray
        Next
        For Each D0 As Date In RR
            ' The day after each DayOff starts a new period, but only if that DayOff falls before
            ' D2. For example, a DayOff on 31 Mar adds 1 Apr, and a DayOff on D2 adds nothing.
            If D0 < D2 Then R0 = R0.Append(D0.AddDays(1)).ToArray
        Next
        ' Duplicates are removed before the ascending sort, so each boundary date appears once.
        R0 = R0.Union({}).ToArray
        Array.Sort(R0)
        Return R0
    End Function

    Function CanBeChangedFromCurriculaForm(CP As Integer, CDS As CurDataSet) As Integer
        If CF = 0 Then Return 0
        Return 0
    End Function

    ''' <summary>
    ''' Appends one entry per CT2 to both the result and xCF1, so entries line up by index with
    ''' CT2S. xCF1 must not be Nothing, because Append is called on it. A CT2 without family_ct1
    ''' rows gets "0".
    ''' </summary>
    Public Function TeachersInTime(CDS As CurDataSet, ByRef xCF1() As String) As String()
        Const S1 As String = "0"
        TeachersInTime = {}
        Dim RR() As CurDataSet.FamilyTimesheetRow =
            CDS.FamilyTimesheet.Select("CF =" & CF & " AND IsDeleted =0")
        For Each CT2 As Integer In CT2S
            Dim RR0() As CurDataSet.family_ct1Row =
            CDS.family_ct1.Select("CT2 =" & CT2 & " AND DayOn <= DayOff",
                                  "DayOn")
            If RR0.Length = 0 Then
                TeachersInTime = TeachersInTime.Append(S1).ToArray
                xCF1 = xCF1.Append(S1).ToArray
            Else
                Dim S As String = ""
                Dim S0 As String = ""
                For Each R0 As CurDataSet.family_ct1Row In RR0
                    ' Each part reads "CT1=DayOn=DayOff", and the dates are converted with the
                    ' current culture. Parts are joined by "+" in DayOn order, and S0 collects the
                    ' matching CF1 values in the same order.
                    Dim RR1 As String = R0.CT1.ToString & "=" & R0.DayOn & "=" & R0.DayOff
                    If S = "" Then
                        S = RR1
                    Else
                        S = S & "+" & RR1
                    End If
                    If S0 = "" Then
                        S0 = R0.CF1
                    Else
                        S0 = S0 & "+" & R0.CF1
                    End If
                Next
                TeachersInTime = TeachersInTime.Append(S).ToArray
                xCF1 = xCF1.Append(S0).ToArray
            End If
        Next
        Return TeachersInTime
    End Function
    ''' <summary>
    ''' Builds one group of lines per active timesheet row of this CF and CP, ordered by CT2. Each
    ''' line gives a teacher name, or a no-teacher note, with the period in dd.MM.yyyy format.
    ''' </summary>
    Public Function ToolTipTextInDGV(CDS As CurDataSet, CP As Integer) As String
        Dim UVU(-1)() As Object
        For Each R As CurDataSet.FamilyTimesheetRow In CDS.FamilyTimesheet.Select("IsDeleted =0 AND CF =" & CF & " AND CP =" & CP, "CT2")
            Dim U(-1) As String
            For Each iRow In CDS.family_ct1.Select("CT2 =" & R.CT2 & " AND DayOn <= DayOff", "DayOn")
                Dim RT As CurDataSet.family_ct1Row = iRow
                Dim TR As CurDataSet.Tarif1Row = CDS.Tarif1.FindByCT1(RT.CT1)
                If IsNothing(TR) Then
                    U = U.Append("Нет учителя с " & Format(RT.DayOn, "dd.MM.yyyy") & " по " & Format(RT.DayOff, "dd.MM.yyyy")).ToArray
                Else
                    U = U.Append(Trim(TR.FIO) & " с " & Format(RT.DayOn, "dd.MM.yyyy") & " по " & Format(RT.DayOff, "dd.MM.yyyy")).ToArray
                End If
            Next
            If U.Length = 0 Then U = {"Нет учителя"}
            UVU = UVU.Append(U).ToArray
        Next
        ' A single group is shown without a heading. Several groups get indented headings numbered
        ' from 1.
        If UVU.Length = 0 Then
            ToolTipTextInDGV = "Нет учителя"
        ElseIf UVU.Length = 1 Then
            ToolTipTextInDGV = Join(UVU(0), vbLf)
        Else
            Dim VR(-1) As String
            For i = 0 To UBound(UVU)
                VR = VR.Append("      Группа " & i + 1 & vbLf & Join(UVU(i), vbLf)).ToArray
            Next
            ToolTipTextInDGV = Join(VR, vbLf)
        End If
    End Function
End Class
