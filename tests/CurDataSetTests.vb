' Most tests add rows to a CurDataSet table, write them with ApplySQLArrayToDB or SaveMe, reload
' with SetMe and compare what comes back. Others insert rows straight into the database with Exec
' and check which ones the loaders keep. The last two build a CurDataSet in memory through
' ClassesInOneFamily and test FamilyGroupName and RealNumberOfStudentsInTheGroup without touching
' the database. Some tests change Settings.DayOn or the class filters, and the values they assert
' depend on those settings.
Imports AssistantPro

''' <summary>
''' The data layer on the real database: what a saver writes comes back through the loaders, for
''' the test school; and the rules the jobs read from it.
''' </summary>
Public Class CurDataSetTests
    ''' <summary>
    ''' xUnit builds a new instance for every fact, so each test starts from a freshly reset test
    ''' school.
    ''' </summary>
    Public Sub New()
        TestSchool.Reset()
    End Sub

    <Fact>
    Public Sub StaffSavedComeBackWithKeysAndChanges()
        Dim CDS As New CurDataSet
        CDS.Tarif1.SetMe()
        ' Negative keys mark rows that are not saved yet; after the reload the real key is
        ' asserted to be above 0.
        CDS.Tarif1.Rows.Add(-1, "Иванов Иван Петрович", #9/1/2024#, #8/31/2999#, 1)
        ' The apostrophe in this name checks that the generated SQL quotes text; the final
        ' Contains finds the name unchanged.
        CDS.Tarif1.Rows.Add(-2, "О'Нил Ann", #9/1/2024#, #8/31/2999#, 1)
        Assert.True(ApplySQLArrayToDB(CDS.Tarif1.ChangesToSQLArray, False, False))

        CDS.Tarif1.SetMe()
        Dim Ivanov = CDS.Tarif1.First(Function(X) X.FIO = "Иванов Иван Петрович")
        Assert.True(Ivanov.CT1 > 0)
        Assert.Equal("Иванов И.П.", CDS.Tarif1.FIOShort(Ivanov.CT1))
        ' Key 0 gives the word for a vacancy instead of a name.
        Assert.Equal("вакансия", CDS.Tarif1.FIOShort(0))
        ' Right after SetMe no row counts as changed, so there is nothing to write.
        Assert.Empty(CDS.Tarif1.ChangesToSQLArray)

        Dim Key = Ivanov.CT1
        Ivanov.DayOff = #12/31/2024#
        ' Changing one field of one loaded row gives exactly one statement.
        Assert.Single(CDS.Tarif1.ChangesToSQLArray)
        ApplySQLArrayToDB(CDS.Tarif1.ChangesToSQLArray, False, False)
        CDS.Tarif1.SetMe()
        Assert.Equal(#12/31/2024#, CDS.Tarif1.FindByCT1(Key).DayOff)
        Assert.Contains(CDS.Tarif1, Function(X) X.FIO = "О'Нил Ann")
    End Sub

    <Fact>
    Public Sub DivisionsSavedComeBackWithTheirColours()
        Dim CDS As New CurDataSet
        CDS.SchoolParts.SetMe()
        Dim R = CDS.SchoolParts.NewSchoolPartsRow
        R.FullName = "Начальная школа" : R.ShortName = "НШ" : R.R = 10 : R.G = 20 : R.B = 30
        CDS.SchoolParts.Rows.Add(R)
        ' A new row gets a negative CSP until it is saved.
        Assert.True(R.CSP < 0)
        ApplySQLArrayToDB(CDS.SchoolParts.ChangesToSQLArray, False, False)

        CDS.SchoolParts.SetMe()
        Dim Saved = CDS.SchoolParts.First(Function(X) X.ShortName = "НШ")
        ' A row with CSP 0 is present after the load, although the test never added one.
        Assert.NotNull(CDS.SchoolParts.FindByCSP(0))
        Assert.Equal(Color.FromArgb(10, 20, 30), CDS.SchoolParts.Get_CSP_Color({Saved.CSP}))
        ' Key 0 and the unknown key 999 both give white.
        Assert.Equal(Color.White, CDS.SchoolParts.Get_CSP_Color({0}))
        Assert.Equal(Color.White, CDS.SchoolParts.Get_CSP_Color({999}))

        Dim Key = Saved.CSP
        Saved.FullName = "Младшая школа"
        ApplySQLArrayToDB(CDS.SchoolParts.ChangesToSQLArray, False, False)
        CDS.SchoolParts.SetMe()
        Assert.Equal("Младшая школа", CDS.SchoolParts.FindByCSP(Key).FullName)
    End Sub

    <Fact>
    Public Sub ClassesSavedComeBackWithCountsAndClassTeacherOfTheDate()
        ' Teacher 1 gets a staff row, so the class teacher set below can be found in
        ' ListOfTeachers.
        Exec("INSERT INTO tarif1 (ct1, cs, fio, dayon, dayoff) VALUES (1, 1, 'Петрова Анна Ивановна', '2024-09-01', '2999-08-31');")
        Dim CDS As New CurDataSet
        CDS.Tarif1.SetMe()
        CDS.ListOfTeachers.SetMe(CDS.Tarif1)
        CDS.schoolGroupnos.SetMe()
        CDS.KlRuk.SetMe()
        CDS.SchoolGroups.SetMe()
        ' New rows are stamped with the current year's code.
        CDS.SchoolGroups.CYColumn.DefaultValue = CodeOfTheYear()
        Dim R = CDS.SchoolGroups.NewSchoolGroupsRow
        R.GN = "5а" : R.P = 5 : R.NC = 25 : R.NC1 = 2 : R.NC2 = 1 : R.CT1 = 1
        CDS.SchoolGroups.Rows.Add(R)

        Dim Deb As Integer() = {}
        ' InsertToSQLArray reports the provisional keys it inserted through Deb, and
        ' GetTheKeyForTheTable returns the keys the database gave.
        Dim Keys = GetTheKeyForTheTable(CDS.SchoolGroups.InsertToSQLArray(Deb))
        Assert.Equal({R.CG}, Deb)
        R.CG = Keys(0)
        Assert.True(ApplySQLArrayToDB(CDS.SchoolGroups.ChangesToSQLArray(CDS.schoolGroupnos), False, False))
        ' A later count and a later class teacher do not count on 01.09.2024.
        Exec("INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (" & Keys(0) & ", '2024-10-01', 30, 0, 0);",
             "INSERT INTO klruk (ct1, cg, dayon) VALUES (2, " & Keys(0) & ", '2024-10-01');")

        Dim Fresh As New CurDataSet
        Fresh.Tarif1.SetMe()
        Fresh.ListOfTeachers.SetMe(Fresh.Tarif1)
        Fresh.schoolGroupnos.SetMe()
        Fresh.KlRuk.SetMe()
        Fresh.SchoolGroups.SetMe()
        Fresh.SchoolGroups.SetNC(Fresh.schoolGroupnos)
        Fresh.SchoolGroups.SetKlRuk(Fresh.KlRuk, Fresh.ListOfTeachers)
        Dim G = Fresh.SchoolGroups.FindByCG(Keys(0))
        ' These are the count and class teacher saved with the class, because the rows dated
        ' 01.10.2024 do not apply yet.
        Assert.Equal({"5а", "25", "2", "1", "1", "5"}, {G.GN, G.NC.ToString, G.NC1.ToString, G.NC2.ToString, G.CT1.ToString, G.P.ToString})

        ' On 01.10.2024 the new count holds, and the new class teacher is not on the staff list: none.
        Settings.DayOn = #10/1/2024#
        ' SetNC and SetKlRuk write into the rows when called, so they run again after DayOn moves,
        ' and G, fetched earlier, shows the new values.
        Fresh.SchoolGroups.SetNC(Fresh.schoolGroupnos)
        Fresh.SchoolGroups.SetKlRuk(Fresh.KlRuk, Fresh.ListOfTeachers)
        Assert.Equal(30, G.NC)
        Assert.Equal(0, G.CT1)
    End Sub

    <Fact>
    Public Sub DefaultCurriculumInsertsUpdatesAndDeletes()
        Dim DC As New CurDataSet.DefaultCurDataTable
        DC.SetMe()
        For CP As Integer = 1 To 2
            Dim R = DC.NewDefaultCurRow
            ' KL5 keeps fractional hours, 2.5 here.
            R.CP = CP : R.Pri = CP : R.KL5 = 2.5
            DC.Rows.Add(R)
        Next
        Assert.True(DC.SaveMe())

        DC.SetMe()
        Assert.Equal(2.5!, DC.FindByCP(1).KL5)
        ' A loaded row has IsNewSubject 0.
        Assert.Equal(0, DC.FindByCP(1).IsNewSubject)
        DC.FindByCP(1).KL5 = 3
        DC.FindByCP(1).PR5 = 4
        ' Setting IsNewSubject to 2 makes SaveMe delete the row, so after the reload FindByCP(2)
        ' gives Nothing.
        DC.FindByCP(2).IsNewSubject = 2
        Assert.True(DC.SaveMe())

        DC.SetMe()
        Assert.Null(DC.FindByCP(2))
        ' CSng is applied to PR5 so that both values compare as Single.
        Assert.Equal({3.0!, 4.0!}, {DC.FindByCP(1).KL5, CSng(DC.FindByCP(1).PR5)})
    End Sub

    <Fact>
    Public Sub NoticeFooterHasEightLinesAndKeepsWhatIsSaved()
        Dim CDS As New CurDataSet
        CDS.NotificationBot.SetMe()
        Assert.Equal(Enumerable.Range(1, 8), CDS.NotificationBot.Select(Function(X) X.B).OrderBy(Function(B) B))
        CDS.NotificationBot.FindByB(7).BotText = "Директор О'Брайен"
        CDS.NotificationBot.FindByB(3).V = 0
        Assert.True(CDS.NotificationBot.SaveMe())

        CDS.NotificationBot.SetMe()
        Assert.Equal("Директор О'Брайен", CDS.NotificationBot.FindByB(7).BotText)
        Assert.Equal(0, CDS.NotificationBot.FindByB(3).V)
        ' Saving and loading again still gives eight lines, with no duplicates.
        Assert.Equal(8, CDS.NotificationBot.Count)
    End Sub

    <Fact>
    Public Sub FamiliesLoadOnlyTheCurrentYearWithTheirChildren()
        ' Family 2 belongs to year code 2 and family 3 to school 2, so only family 1 and the rows
        ' under its CT2 1 should load.
        Exec("INSERT INTO familieskey (cf, cs, cy) VALUES (1, 1, 1), (2, 1, 2), (3, 2, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 10), (2, 10), (3, 10);",
             "INSERT INTO familytimesheet (ct2, cf, cp) VALUES (1, 1, 8), (2, 2, 8), (3, 3, 8);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 4.5, '2024-09-01', '2025-08-31'), (2, 1, '2025-09-01', '2026-08-31');",
             "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES (1, 7, '2024-09-01', '2025-08-31'), (3, 7, '2024-09-01', '2025-08-31');",
             "INSERT INTO family_nc (ct2, nc, nc1, nc2, dayon, dayoff) VALUES (1, 12, 1, 0, '2024-09-01', '2025-08-31');")
        Dim CDS As New CurDataSet
        CDS.FamiliesKey.SetMe()
        CDS.Families.SetMe()
        CDS.FamilyTimesheet.SetMe()
        CDS.Family_H.SetMe()
        CDS.family_ct1.SetMe()
        CDS.family_nc.SetMe()
        Assert.Equal({1, 1, 1, 1, 1, 1}, {CDS.FamiliesKey.Count, CDS.Families.Count, CDS.FamilyTimesheet.Count, CDS.Family_H.Count, CDS.family_ct1.Count, CDS.family_nc.Count})
        Assert.Equal(4.5!, CDS.Family_H(0).H)
        ' Each child row reaches its family through the relations, from Family_H to
        ' FamilyTimesheet to FamiliesKey.
        Assert.Equal(1, CDS.Family_H(0).FamilyTimesheetRow.FamiliesKeyRow.CF)
        ' NCOld holds the loaded count of 12.
        Assert.Equal(12, CDS.family_nc(0).NCOld)
    End Sub

    <Fact>
    Public Sub SubjectsAreTheStandardOnesAndThisSchoolsOwn()
        ' School 20 is another school, so its subject must not show up for school 1.
        Exec("INSERT INTO schools (cs, schoolname) VALUES (20, 'Другая');",
             "INSERT INTO extra_subjects (cs, subject) VALUES (1, 'Шахматы'), (20, 'Робототехника');")
        Dim Subjects As New AllLists.SubjectsDataTable
        Subjects.SetMe()
        Assert.Equal("Математика", Subjects.FindByCP(8).SubjectName)
        ' School 1's own subject is found at CP 1001, after the standard subjects.
        Assert.Equal("Шахматы", Subjects.FindByCP(1001).SubjectName)
        Assert.DoesNotContain(Subjects, Function(X) X.SubjectName = "Робототехника")

        Dim Users As New CurDataSet.AllUsersDataTable
        Exec("INSERT INTO users (uid, cs, un, thepass) VALUES (5, 20, 'Завуч', '0');")
        Users.SetMe()
        ' A user of another school is loaded too, with that school's name joined in.
        Assert.Equal("Другая", Users(0).SchoolName)
    End Sub

    <Fact>
    Public Sub SchoolYearStartsOnTheFirstOfSeptember()
        ' 31.08.2025 still belongs to the year that began on 01.09.2024, and 01.09.2025 opens year
        ' code 2.
        Settings.DayOn = #8/31/2025#
        Assert.Equal(1, CodeOfTheYear())
        Assert.Equal(#9/1/2024#, FirstDayOfTheYear())
        Settings.DayOn = #9/1/2025#
        Assert.Equal(2, CodeOfTheYear())
        Assert.Equal(#9/1/2025#, FirstDayOfTheYear())
    End Sub

    <Fact>
    Public Sub ClassFilterCombinesDivisionParallelAndType()
        Assert.Equal("CY >0", SchoolGroupFilter())
        Settings.FilterSP = 3
        ' FilterCP -3 gives the range P >0 AND P <5, while 7 gives P =7.
        Settings.FilterCP = -3
        Settings.FilterTOG = 2
        Assert.Equal("CSP =3 AND (P >0 AND P <5) AND TOG =2 AND CY >0", SchoolGroupFilter())
        Settings.FilterCP = 7
        Assert.Equal("CSP =3 AND P =7 AND TOG =2 AND CY >0", SchoolGroupFilter())
    End Sub

    ''' <summary>
    ''' Classes 5а, 5б, 6в and a home-schooled half of 5а (CG 4) share family 1.
    ''' </summary>
    Private Shared Function ClassesInOneFamily() As CurDataSet
        ' The dataset is built in memory only and never saved.
        Dim CDS As New CurDataSet
        ' Each item is CG, GN and TOG, where TOG 2 marks a half.
        For Each G In {({1, "5а", 1}), ({2, "5б", 1}), ({3, "6в", 1}), ({4, "5а", 2})}
            Dim R = CDS.SchoolGroups.NewSchoolGroupsRow
            R.CG = G(0) : R.GN = G(1) : R.TOG = G(2) : R.CY = 1
            CDS.SchoolGroups.Rows.Add(R)
        Next
        CDS.FamiliesKey.Rows.Add(1, 1, 1, 0)
        For CG As Integer = 1 To 4
            CDS.Families.Rows.Add(1, CG, 0)
        Next
        ' Both loads, CT2 10 and 11, belong to family 1 with subject 8.
        CDS.FamilyTimesheet.Rows.Add(10, 1, 8, 100, 0, 0, 0)
        CDS.FamilyTimesheet.Rows.Add(11, 1, 8, 50, 0, 0, 0)
        ' Counts exist only for CG 1 and 4, so 5б and 6в have none.
        CDS.schoolGroupnos.Rows.Add(1, #9/1/2024#, 25, 2, 1)
        CDS.schoolGroupnos.Rows.Add(4, #9/1/2024#, 3, 1, 0)
        Return CDS
    End Function

    <Fact>
    Public Sub FamilyNameMergesClassesOfOneGradeAndNumbersTheHalves()
        Dim CDS = ClassesInOneFamily()
        ' The grade is written once: "5а" plus "аH" for the single, unnumbered half, plus "б",
        ' then ",6в" for the other grade.
        Assert.Equal("5ааHб,6в", FamilyGroupName(CDS.SchoolGroups, CDS.Families, 1))
        CDS.Families.Select("CG =4")(0)("IsDeleted") = 1
        ' Marking the half's family link deleted drops it from the name.
        Assert.Equal("5аб,6в", FamilyGroupName(CDS.SchoolGroups, CDS.Families, 1))

        ' Only the leading grade is taken off a merged name, so the half's number stays.
        For Each G In {({21, "2б", 1}), ({22, "2б", 2}), ({23, "2б", 2})}
            CDS.SchoolGroups.Rows.Add(G(0), G(1), Nothing, Nothing, Nothing, G(2), 0, 1)
            CDS.Families.Rows.Add(1, G(0), 0)
        Next
        ' Only the three 2б classes remain, and the two halves are numbered by their position.
        CDS.Families.Select("CG <10").ToList.ForEach(Sub(R) R("IsDeleted") = 1)
        ' The result is "2б" plus "бH1" plus "бH2", each half keeping its number.
        Assert.Equal("2ббH1бH2", FamilyGroupName(CDS.SchoolGroups, CDS.Families, 1))
    End Sub

    <Fact>
    Public Sub PupilsOfALoadAreTheClassesLessTheirHalvesUnlessTheUserSetThem()
        Dim CDS = ClassesInOneFamily()
        ' Class 5а (25/2/1) less its home-schooled half (3/1/0) counts once through CG 1 and once through CG 4's own count.
        Assert.Equal({22 + 3, 1 + 1, 1}, RealNumberOfStudentsInTheGroup(10, CDS))
        Assert.Equal({0, 0, 0}, RealNumberOfStudentsInTheGroup(11, CDS))

        ' This is a count the user set for load 10 over the 2024-25 year.
        CDS.family_nc.Rows.Add(Nothing, 10, 7, 0, 0, #9/1/2024#, #8/31/2025#)
        Dim Addr As String = "", How As String = ""
        Assert.Equal({7, 0, 0}, RealNumberOfStudentsInTheGroup(10, CDS, #9/1/2024#, Addr, How))
        ' Addr reports where the count came from: a family_nc row here, and "def" when the count
        ' is computed from the classes.
        Assert.StartsWith("family_nc=", Addr)
        ' On 01.09.2025 the user's count has ended, so the computed count returns.
        Assert.Equal({22 + 3, 2, 1}, RealNumberOfStudentsInTheGroup(10, CDS, #9/1/2025#, Addr, How))
        Assert.Equal("def", Addr)
    End Sub
End Class
