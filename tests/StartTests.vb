' Drives StartForm, RegisterForm2025 and MenueForm against the test database after
' TestSchool.Reset, with DialogAnswerer catching the message boxes and the forms shown as dialogs.
' Recording turns each dialog into its type name in a list and closes it, so StartAndLogIn can
' report what the start opened without stopping the test. CompID is shared by every test that
' binds this computer to a user through usercomps. The test that changes the schema and the
' DBServer setting restores both in Finally blocks.
Imports System.Reflection
Imports AssistantPro

''' <summary>
''' The start (StartForm's branches by the computer's bindings), the administrator's
''' RegisterForm2025 (created directly: PassForm lets no one through here) and the menu.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' This computer's drive serial number, read once; the tests store it in usercomps.compid to
    ''' bind the computer to a user.
    ''' </summary>
    Private Shared ReadOnly CompID As Long = New UserClass().DriveSerialNumber

    ''' <summary>
    ''' Records the name of each form the program opens as a dialog, and closes it (the menu by its
    ''' button "Выход из приложения" when ByExit is set).
    ''' </summary>
    Private Shared Function Recording(Opened As List(Of String), Optional ByExit As Boolean = False) As Action(Of Form)
        ' DialogAnswerer calls this with each form opened as a dialog; closing it ends the dialog
        ' so the calling code goes on. With ByExit the form is cast to MenueForm, so ByExit suits
        ' only a run whose one dialog is the menu.
        Return Sub(M)
                   Opened.Add(M.GetType.Name)
                   If ByExit Then CType(M, MenueForm).Button1.PerformClick() Else M.Close()
               End Sub
    End Function

    ''' <summary>Shows StartForm; returns the names of the forms it opened and the messages shown.</summary>
    Private Shared Function StartAndLogIn(Optional SetDate As Date? = Nothing, Optional ByExit As Boolean = False) As (Opened As List(Of String), Messages As List(Of String), F As StartForm)
        Dim Opened As New List(Of String)
        Dim F As New StartForm
        Using D As New DialogAnswerer(Recording(Opened, ByExit))
            F.Show()
            ' Lets StartForm's pending messages run first; in the two-bindings and no-server cases
            ' the start has already shown its error and disposed itself by now.
            Application.DoEvents()
            ' Button1 is clicked only on a start that survived; otherwise the caller just checks
            ' that F is disposed.
            If Not F.IsDisposed AndAlso F.Visible Then
                If SetDate.HasValue Then F.DateTimePicker1.Value = SetDate.Value
                F.Button1.PerformClick()
            End If
            ' F is returned as well, so tests can read its text boxes and check IsDisposed after
            ' the dialogs are done.
            Return (Opened, D.Messages, F)
        End Using
    End Function

    <Fact>
    Public Sub UnregisteredComputerWorksInTheTestSchool()
        TestSchool.Reset()
        ' Both settings are set to other values first, so the asserts below show the unregistered
        ' branch overwrites them with school 1 and 01.09.2024.
        Global.AssistantPro.My.MySettings.Default.CodeSchool = 5
        Global.AssistantPro.My.MySettings.Default.DayOn = #3/3/2025#
        Dim R = StartAndLogIn()
        Assert.Contains("не зарегистрированы", Assert.Single(R.Messages))
        Assert.Equal("Тестовая №1", R.F.TextBox1.Text)
        Assert.False(R.F.DateTimePicker1.Enabled)
        Assert.Equal({"MenueForm"}, R.Opened)
        Assert.Equal(1, Global.AssistantPro.My.MySettings.Default.CodeSchool)
        Assert.Equal(#9/1/2024#, Global.AssistantPro.My.MySettings.Default.DayOn)
        ' The menu was closed with Close and not its exit button, so the start stays open; compare
        ' the bound-computer test, where it ends disposed.
        Assert.True(R.F.Visible)
        R.F.Dispose()
    End Sub

    ''' <summary>The menu's "Выход из приложения" then closes the start too, and so the program.</summary>
    <Fact>
    Public Sub BoundComputerLogsInOnTheChosenDate()
        TestSchool.Reset()
        TestSchool.Exec("INSERT INTO schools (cs, schoolname) VALUES (20, 'Школа №20');",
                        "INSERT INTO users (uid, cs, un, thepass, dayon) VALUES (7, 20, 'Иванова', 'pw', '2025-03-10');",
                        "INSERT INTO usercomps (uid, compid) VALUES (7, " & CompID & ");")
        ' ByExit closes the menu with "Выход из приложения"; 12.03.2025 is chosen over the user's
        ' stored 10.03.2025.
        Dim R = StartAndLogIn(#3/12/2025#, ByExit:=True)
        Assert.Empty(R.Messages)
        Assert.Equal({"Школа №20", "Иванова"}, {R.F.TextBox1.Text, R.F.TextBox3.Text})
        Assert.Equal({"MenueForm"}, R.Opened)
        ' The login writes the chosen date back to users.dayon.
        Assert.Equal(#3/12/2025#, CDate(TestSchool.Scalar("SELECT dayon FROM users WHERE uid = 7")))
        Assert.Equal(20, Global.AssistantPro.My.MySettings.Default.CodeSchool)
        Assert.Equal(#3/12/2025#, Global.AssistantPro.My.MySettings.Default.DayOn)
        Assert.True(R.F.IsDisposed)
    End Sub

    ''' <summary>
    ''' Two bindings of one computer: usercomps.compid is unique in the schema, so the constraint is
    ''' dropped for this case only. No server: DBServer points at a local address nothing listens on.
    ''' </summary>
    <Fact>
    Public Sub TwoBindingsOrNoServerCloseTheStart()
        TestSchool.Reset()
        Try
            ' The rows are removed in Finally before the constraint is added back, because two
            ' rows with one compid would make ADD CONSTRAINT fail.
            TestSchool.Exec("ALTER TABLE usercomps DROP CONSTRAINT usercomps_compid_key;",
                            "INSERT INTO users (uid, cs, un) VALUES (7, 1, 'А'), (8, 1, 'Б');",
                            "INSERT INTO usercomps (uid, compid) VALUES (7, " & CompID & "), (8, " & CompID & ");")
            Dim R = StartAndLogIn()
            Assert.StartsWith("Ошибка авторизации.", Assert.Single(R.Messages))
            Assert.Empty(R.Opened)
            Assert.True(R.F.IsDisposed)
        Finally
            TestSchool.Exec("TRUNCATE usercomps;", "ALTER TABLE usercomps ADD CONSTRAINT usercomps_compid_key UNIQUE (compid);")
        End Try

        ' Saved through the settings indexer so Finally can put back the real server after
        ' pointing it at an address with no listener.
        Dim Server = Global.AssistantPro.My.MySettings.Default("DBServer")
        Try
            Global.AssistantPro.My.MySettings.Default("DBServer") = "127.0.0.2"
            Dim R = StartAndLogIn()
            Assert.Contains("не удалось установить соединение с сервером", Assert.Single(R.Messages))
            Assert.Empty(R.Opened)
            Assert.True(R.F.IsDisposed)
        Finally
            Global.AssistantPro.My.MySettings.Default("DBServer") = Server
        End Try
    End Sub

    ''' <summary>On the shipped database, with no users yet: the first user gets id 1.</summary>
    <Fact>
    Public Sub RegisterFormSavesSchoolUserAndComputer()
        TestSchool.Reset()
        Dim F As New RegisterForm2025
        F.InitMe()
        F.Show()
        Using D As New DialogAnswerer
            F.SC_TB.Text = "21" : F.SchoolName_TB.Text = "Гимназия №21"
            F.Button1.PerformClick()
            ' After the school is saved, the form offers the next free user id, here 1 on an empty
            ' users table.
            Assert.Equal("1", F.UID_TB1.Text)
            F.CS_TB1.Text = "21" : F.UN_TB1.Text = "Петров"
            F.Button2.PerformClick()
            F.UID_TB2.Text = "1"
            F.Button3.PerformClick()
            ' One success message for each save in order: school, user, computer.
            Assert.Equal({"Удалось :)", "Удалось :)", "Удалось :)"}, D.Messages)
        End Using
        Assert.Equal("Гимназия №21", TestSchool.Scalar("SELECT schoolname FROM schools WHERE cs = 21"))
        Assert.Equal("21 Петров 2025-09-01", TestSchool.Scalar("SELECT cs || ' ' || un || ' ' || dayon FROM users WHERE uid = 1"))
        Assert.Equal(1, TestSchool.Scalar("SELECT uid FROM usercomps WHERE compid = " & CompID))

        ' Reloaded, the grids follow each other: school 21 shows its user, and that user this computer.
        F.InitMe()
        ' Find gives the binding-source index of school 21; moving Position makes the user and
        ' computer grids follow, and DoEvents lets them refresh before they are read.
        F.AllSchoolsBindingSource.Position = F.AllSchoolsBindingSource.Find("CS", 21)
        Application.DoEvents()
        Assert.Equal("Петров", Assert.Single(F.DataGridView2.Rows.Cast(Of DataGridViewRow)).Cells("UNDataGridViewTextBoxColumn").Value)
        Assert.Equal(CompID, Assert.Single(F.DataGridView3.Rows.Cast(Of DataGridViewRow)).Cells("CompIDDataGridViewTextBoxColumn").Value)
        F.Dispose()
    End Sub

    <Fact>
    Public Sub RegisterFormRefusesWhatItsChecksCatch()
        TestSchool.Reset()
        TestSchool.Exec("INSERT INTO schools (cs, schoolname) VALUES (20, 'Школа №20');",
                        "INSERT INTO users (uid, cs, un) VALUES (7, 20, 'Иванова');",
                        "INSERT INTO usercomps (uid, compid) VALUES (7, " & CompID & ");")
        Dim F As New RegisterForm2025
        F.InitMe()
        F.Show()
        Using D As New DialogAnswerer
            F.SchoolName_TB.Text = "Школа"
            ' Each click below produces one message, in order: code 3 is refused as implausible,
            ' code 20 as taken, school 22 as missing, user 7 as existing, user 9 as unknown, and
            ' user 7 with this computer as already bound.
            F.SC_TB.Text = "3" : F.Button1.PerformClick()
            F.SC_TB.Text = "20" : F.Button1.PerformClick()
            F.UN_TB1.Text = "Петров"
            F.CS_TB1.Text = "22" : F.Button2.PerformClick()
            F.CS_TB1.Text = "20" : F.UID_TB1.Text = "7" : F.Button2.PerformClick()
            F.UID_TB2.Text = "9" : F.Button3.PerformClick()
            F.UID_TB2.Text = "7" : F.Button3.PerformClick()
            Assert.Equal({"Указан неправдоподобный код школы", "Такой код школы уже используется", "Школы с таким кодом не существует",
                          "Пользователь с таким ID уже зарегистрирован", "Пользователь с таким ID не зарегистрирован",
                          "Компьютер с таким серийным номером уже зарегистрирован"}, D.Messages)
        End Using
        ' Nothing was added: the reset's school plus 20, the one seeded user and the one binding.
        Assert.Equal("2 1 1", TestSchool.Scalar("SELECT (SELECT count(*) FROM schools) || ' ' || (SELECT count(*) FROM users) || ' ' || (SELECT count(*) FROM usercomps)"))
        F.Dispose()
    End Sub

    <Fact>
    Public Sub EachMenuNodeOpensItsForm()
        TestSchool.Reset()
        Dim F As New MenueForm
        F.Show()
        Dim Expected As New Dictionary(Of String, String) From {
            {"SchoolParts", "SchoolPartsForm"}, {"Teachers", "Tarif1Form"}, {"SchoolGroups", "SchoolGroupsForm"},
            {"DefaultCurricula", "SetDefaultCur"}, {"Curricula", "CurriculaForm"}, {"SchoolGroupsNOS", "NumberOfStudentsForm"},
            {"PintNotification", "NotificationForm"}, {"AllTeachers", "AccountantDepartmentForm"}, {"KlRuks", "PrintKlRukForm"},
            {"PintForAcc", "AccountantDepartmentForm"}}
        ' OnNodeMouseClick is protected, so it is called by reflection to raise NodeMouseClick as
        ' a real click would.
        Dim OnNodeMouseClick = GetType(TreeView).GetMethod("OnNodeMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each Node In Expected
            Dim Opened As New List(Of String)
            Using D As New DialogAnswerer(Recording(Opened))
                ' Find searches all levels by node name; Single fails unless exactly one node has
                ' the key.
                OnNodeMouseClick.Invoke(F.TreeView1, {New TreeNodeMouseClickEventArgs(F.TreeView1.Nodes.Find(Node.Key, True).Single, MouseButtons.Left, 1, 0, 0)})
                ' Each node must open exactly one dialog and show no message; AllTeachers and
                ' PintForAcc both lead to AccountantDepartmentForm.
                Assert.Equal({Node.Value}, Opened)
                Assert.Empty(D.Messages)
            End Using
        Next
        F.Dispose()
    End Sub
End Class
