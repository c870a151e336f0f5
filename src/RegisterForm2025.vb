''' <summary>
''' Manages schools, their users and the users' computers. Three grids list schools with codes above
''' 10, the users of the selected school and the computers of the selected user. Three buttons each
''' add one school, user or computer: the handler checks its text boxes, builds a fresh table with
''' SetMe to reject a missing parent or a duplicate key, then sends one INSERT through
''' ApplySQLArrayToDB. InitMe clears the three UserReg tables, calls SetMe on each and proposes the
''' next UID. Load sizes the form and the grid columns.
''' </summary>
Public Class RegisterForm2025
    ' найдем наибольший из UID-ов и сделаем его, увеличенным на один, значением по умолчанию для регистрации, чтобы ничего не перепутать
    Public Sub InitMe()
        ' Each table is cleared before SetMe is called on it, so SetMe always starts from an empty
        ' table.
        UserReg.UserComps.Clear()
        UserReg.AllUsers.Clear()
        UserReg.AllSchools.Clear()
        UserReg.AllSchools.SetMe()
        UserReg.AllUsers.SetMe()
        UserReg.UserComps.SetMe()
        ' With UIDs 5 and 12 the box shows 13; with no users yet, 1.
        UID_TB1.Text = UserReg.AllUsers.Select(Function(X) X.UID).DefaultIfEmpty(0).Max() + 1
    End Sub

    Private Sub RegisterForm2025_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' получаем размеры экрана
        Dim screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width - 20
        Dim screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height - 80

        ' устанавливаем размер формы на весь экран
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(screenWidth, screenHeight)

        ' The two fractions sum to 25/25, so a 500-pixel grid gives 140 and 360.
        DataGridView1.Columns("CSDataGridViewTextBoxColumn").Width = DataGridView1.Width * 7 / 25
        DataGridView1.Columns("SchoolNameDataGridViewTextBoxColumn").Width = DataGridView1.Width * 18 / 25

        With DataGridView2
            ' Four columns at 7/50 plus one at 22/50 make the whole width; a 1000-pixel grid gives
            ' 140 each and 440.
            .Columns("UIDDataGridViewTextBoxColumn").Width = DataGridView2.Width * 7 / 50
            .Columns("CSDataGridViewTextBoxColumn1").Width = DataGridView2.Width * 7 / 50
            .Columns("ThePassDataGridViewTextBoxColumn").Width = DataGridView2.Width * 7 / 50
            .Columns("DayOnDataGridViewTextBoxColumn").Width = DataGridView2.Width * 7 / 50
            .Columns("UNDataGridViewTextBoxColumn").Width = DataGridView2.Width * 22 / 50
        End With

        DataGridView3.Columns("UIDDataGridViewTextBoxColumn1").Width = DataGridView3.Width * 7 / 25
        DataGridView3.Columns("CompIDDataGridViewTextBoxColumn").Width = DataGridView3.Width * 18 / 25
        Dim UC As New UserClass
        ' Button3_Click later reads this box with Val as an Int64 computer ID.
        CompID_TB2.Text = UC.DriveSerialNumber

        ' Codes from 4 to 10 pass Button1_Click's check but are not listed here.
        AllSchoolsBindingSource.Filter = "CS >10"
        AllSchoolsBindingSource.Sort = "CS"

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Checks run in this order, so only the first empty box is reported.
        If CS_TB1.Text = "" Then
            MsgBox("Не указан код школы")
            Exit Sub
        End If
        If UID_TB1.Text = "" Then
            MsgBox("Не указан код пользователя")
            Exit Sub
        End If
        If UN_TB1.Text = "" Then
            MsgBox("Не указано имя пользователя")
            Exit Sub
        End If

        ' Val reads leading digits, so "12ab" gives 12 and "abc" gives 0.
        Dim MyCS As Integer = Val(CS_TB1.Text)

        Dim ItsASchool As New UserReg.AllSchoolsDataTable
        ItsASchool.SetMe()

        If IsNothing(ItsASchool.FindByCS(MyCS)) Then
            MsgBox("Школы с таким кодом не существует")
            Exit Sub
        End If

        Dim UIDMe As Integer = Val(UID_TB1.Text)
        Dim NewUser As New UserReg.AllUsersDataTable
        NewUser.SetMe

        ' UIDs must be unique; an existing one stops the insert.
        If Not IsNothing(NewUser.FindByUID(UIDMe)) Then
            MsgBox("Пользователь с таким ID уже зарегистрирован")
            Exit Sub
        End If
        Dim DoneAt As New Date(2025, 9, 1)
        ' Single quotes in the name are doubled, so O'Neil is written as 'O''Neil'. The number
        ' fields need no quoting. The password is the literal 000000 and the day is the fixed date
        ' above.
        Dim SQLNewUser As String = "INSERT INTO users (uid, cs, un, thepass, dayon) VALUES (" + _
                UIDMe.ToString + ", " + MyCS.ToString + ", '" + UN_TB1.Text.Replace("'", "''") + "', 000000, " + _
                DateToSQL(DoneAt) + ");"
        ' The success message appears only when ApplySQLArrayToDB returns True. The form's bound
        ' tables are not reloaded here.
        If ApplySQLArrayToDB({SQLNewUser}, False, True) Then
            MsgBox("Удалось :)")
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If UID_TB2.Text = "" Then
            MsgBox("Не указан код пользователя")
            Exit Sub
        End If

        Dim UIDMe As Integer = Val(UID_TB2.Text)
        Dim NewBoy As New UserReg.AllUsersDataTable
        NewBoy.SetMe

        If IsNothing(NewBoy.FindByUID(UIDMe)) Then
            MsgBox("Пользователь с таким ID не зарегистрирован")
            Exit Sub
        End If

        Dim NewComp As Int64 = Val(CompID_TB2.Text)
        Dim ItsOurOldComp As New UserReg.UserCompsDataTable
        ItsOurOldComp.SetMe()

        ' A computer ID may be stored once in all, whichever user it belongs to. One user can
        ' still own several computers.
        If IsNothing(ItsOurOldComp.FindByCompID(NewComp)) Then
            Dim SQLNewComp As String = "INSERT INTO usercomps (uid, compid) VALUES (" + _
            UIDMe.ToString + ", " + NewComp.ToString + ");"
            If ApplySQLArrayToDB({SQLNewComp}, False, True) Then
                MsgBox("Удалось :)")
            End If
        Else
            MsgBox("Компьютер с таким серийным номером уже зарегистрирован")
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If SC_TB.Text = "" Then
            MsgBox("Не указан код школы")
            Exit Sub
        End If

        Dim MyCS As Integer = Val(SC_TB.Text)
        ' Both non-numeric text, which Val turns into 0, and codes of 3 or below are refused.
        If MyCS <= 3 Then
            MsgBox("Указан неправдоподобный код школы")
            Exit Sub
        End If

        If SchoolName_TB.Text = "" Then
            MsgBox("Не указано наименование школы")
            Exit Sub
        End If

        Dim NewSchoole As New UserReg.AllSchoolsDataTable
        NewSchoole.SetMe()

        If IsNothing(NewSchoole.FindByCS(MyCS)) Then
            Dim SQLNewSchool As String = "INSERT INTO schools (cs, schoolname) VALUES (" + _
            MyCS.ToString + ", '" + SchoolName_TB.Text.Replace("'", "''") + "');"
            If ApplySQLArrayToDB({SQLNewSchool}, False, True) Then
                MsgBox("Удалось :)")
            End If
        Else
            MsgBox("Такой код школы уже используется")
        End If

    End Sub

    ' The users grid follows the selected school, and the computers grid the selected user, through
    ' filters: under Mono a BindingSource can't take a relation of another BindingSource as its
    ' DataMember (the designer's FK_AllSchools_AllUsers / FK_AllUsers_UserComps links were dropped).
    Private Sub AllSchoolsBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles AllSchoolsBindingSource.CurrentChanged
        Dim R As DataRowView = AllSchoolsBindingSource.Current
        ' Selecting school 42 gives "CS =42". With no current school the filter is "CS =-1", which
        ' matches no code that Button1_Click accepts.
        FKAllSchoolsAllUsersBindingSource.Filter = "CS =" & If(R Is Nothing, -1, R("CS"))
    End Sub

    Private Sub FKAllSchoolsAllUsersBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles FKAllSchoolsAllUsersBindingSource.CurrentChanged
        Dim R As DataRowView = FKAllSchoolsAllUsersBindingSource.Current
        ' With no current user, the "UID =-1" filter leaves the computers grid empty. A school
        ' change reaches this grid whenever it moves the current user.
        FKAllUsersUserCompsBindingSource.Filter = "UID =" & If(R Is Nothing, -1, R("UID"))
    End Sub

End Class
