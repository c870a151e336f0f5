''' <summary>
''' Start screen that binds this computer to a school account before the main menu opens. On load it
''' sizes itself from the primary screen, then SetMyFields asks the school table for the record tied
''' to this computer. Depending on that lookup it shows locked fields, switches to the test account,
''' or reports an error and closes. Button1 saves the chosen day and school code to application
''' settings and to the users table, then opens MenueForm. Button2 checks the typed school, user and
''' password, links this computer's drive serial to the matched user, and refreshes the fields
''' through SetMyFields.
''' </summary>
Public Class StartForm

    Private Sub StartForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim ScreenWidth As Integer
        Dim ScreenHeight As Integer

        ' With a 1920×1080 screen, ScreenHeight is 1000, so the form sits at about (427, 125) and
        ' is about 1067×750. The left margin is 2/9 of the width and the form takes 5/9, so it is
        ' centred horizontally.
        ScreenWidth = Screen.PrimaryScreen.Bounds.Width
        ScreenHeight = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(ScreenWidth * (4 / 9) / 2, ScreenHeight / 8)
        Me.ClientSize = New Size(ScreenWidth * 10 / 18, 3 * ScreenHeight / 4)

        Me.Text = "Версия 37 от 18.06.2025"

        ' SetMyFields may close the form, and it sets the picker to either the stored day or the
        ' test day.
        SetMyFields()

        ' Runs after SetMyFields so the setting holds whichever day it chose.
        My.MySettings.Default.DayOn = DateTimePicker1.Value

    End Sub

    ''' <summary>
    ''' The number of rows returned for this computer picks the mode: one means registered, zero
    ''' means test access, and more than one is an error. Button2 calls this again after registering
    ''' so the form switches to the locked, registered state.
    ''' </summary>
    Private Sub SetMyFields()
        Dim S As String

        Dim TheSchool As New CurDataSet.TheShoolDataTable
        ' A False result is reported to the user as a failed server connection, after which the
        ' form closes.
        Dim b As Boolean = TheSchool.SetByCompID

        If b Then
            If TheSchool.Rows.Count = 1 Then
                TextBox1.Text = TheSchool(0).SchoolName
                TextBox2.Text = TheSchool(0).ThePass
                TextBox3.Text = TheSchool(0).UN

                ' Registered computers cannot edit their credentials, and Button2 (registration)
                ' is disabled.
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                TextBox3.Enabled = False
                Button1.Enabled = True
                Button2.Enabled = False

                DateTimePicker1.Value = TheSchool(0).DayOn
            ElseIf TheSchool.Rows.Count = 0 Then
                S = "Уважаемый пользователь!" & Chr(10) & Chr(10)
                S = S & "Вы не зарегистрированы в системе, поэтому в настоящий момент у Вас есть доступ к базе данных, предназначенной только для тестирования." & Chr(10) & Chr(10)
                S = S & "Если Вы решите зарегистрироваться, пожалуйста, свяжитесь с нами любым из перечисленных способов:" & Chr(10) & Chr(10)
                S = S & "Моб.:   +7(900)000-0000" & Chr(10)
                S = S & "Telegram и WhatsApp на том же номере" & Chr(10)
                S = S & "e-Mail:   support@mail.example" & Chr(10)

                MsgBox(S, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)

                Button1.Enabled = True
                Button2.Enabled = False

                ' Test mode fixes the day and school code 1 in settings and locks the picker, so
                ' Button1 later keeps these values.
                DateTimePicker1.Value = #9/1/2024#
                My.MySettings.Default.DayOn = DateTimePicker1.Value
                My.MySettings.Default.CodeSchool = 1

                TextBox1.Text = "Тестовая №1"
                TextBox2.Text = "Cosmos"
                TextBox3.Text = "Пользователь"
                TextBox1.Enabled = False
                TextBox2.Enabled = False
                TextBox3.Enabled = False

                DateTimePicker1.Enabled = False
            Else
                ' The error message includes the drive serial and the row count so the duplicate
                ' binding can be identified.
                Dim s2 As New UserClass
                S = "Ошибка авторизации." & Chr(10) & "(CID =" & s2.DriveSerialNumber & ")" & Chr(10) & "TheSchool.Rows.Count = " & TheSchool.Rows.Count & Chr(10) & "Пожалуйста, позвоните +7(900)000-0000"
                MsgBox(S, MsgBoxStyle.Critical, My.MySettings.Default.ProjectNick)
                Me.Close()
            End If
        Else
            S = "Уважаемый пользователь!"
            S = S & Chr(10) & Chr(10)
            S = S & "Программе не удалось установить соединение с сервером. Скорее всего, интернет либо очень медленный, либо совсем отсутствует. Попробуйте зайти в программу еще раз"

            MsgBox(S, MsgBoxStyle.Critical, My.MySettings.Default.ProjectNick)

            Me.Close()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The lookup is repeated here instead of reusing what SetMyFields loaded, so the school
        ' code comes from the current server data.
        Dim TheSchool As New CurDataSet.TheShoolDataTable

        If TheSchool.SetByCompID() = True Then
            If TheSchool.Rows.Count = 1 Then
                ' Only the date is kept: a picker value of 14:35 on some day is stored as 00:00 of
                ' that day.
                My.MySettings.Default.DayOn = New Date(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, DateTimePicker1.Value.Day)
                My.MySettings.Default.CodeSchool = TheSchool(0).CS

                Dim SQLAr(0) As String
                Dim S As String
                S = "UPDATE users SET dayon =" & DateToSQL(DateTimePicker1.Value) & " WHERE uid =" & TheSchool(0).UID & ";"
                SQLAr(0) = S
                ApplySQLArrayToDB(SQLAr, False, True)

                Dim F As New MenueForm
                ' Only an Abort result from the menu closes the start form; any other result
                ' returns the user here.
                If F.ShowDialog() = DialogResult.Abort Then Me.Close()
            Else
                Dim F As New MenueForm
                If F.ShowDialog() = DialogResult.Abort Then Me.Close()
            End If

        Else
            MsgBox("Ошибка авторизации", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' The registration form opens only after PassForm confirms the password, and InitMe must run
    ''' before it is shown.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
        Dim FForm As New PassForm
        FForm.ShowDialog()
        If FForm.PassIsNice = True Then
            Dim RForm2025 As New RegisterForm2025
            RForm2025.InitMe()
            RForm2025.ShowDialog()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        If IsDBNull(TextBox1.Text) Then
            TextBox1.Text = ""
        End If

        If IsDBNull(TextBox2.Text) Then
            TextBox1.Text = ""
        End If

        If IsDBNull(TextBox3.Text) Then
            TextBox1.Text = ""
        End If

        Dim Users As New CurDataSet.AllUsersDataTable
        Users.SetMe()

        Dim FindStr As String
        ' Single quotes are doubled for the DataTable.Select filter, so O'Neil becomes 'O''Neil'.
        FindStr = "SchoolName ='" & Replace(TextBox1.Text, "'", "''") & "'"

        Dim FindUsers() As CurDataSet.AllUsersRow = Users.Select(FindStr)

        If FindUsers.Length = 0 Then
            MsgBox("Школа с таким наименованием не зарегистрирована", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Exit Sub
        Else
            ' Each check narrows the previous filter, so the message tells which part failed: the
            ' school, then the user, then the password.
            FindStr = "SchoolName ='" & Replace(TextBox1.Text, "'", "''") & "' AND UN ='" & Replace(TextBox3.Text, "'", "''") & "'"
            FindUsers = Users.Select(FindStr)
            If FindUsers.Length = 0 Then
                Dim S As String
                S = "В школе '" & TextBox1.Text & "' такой пользователь не зарегистрирован"
                MsgBox(S, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
                Exit Sub
            End If

            FindStr = "SchoolName ='" & Replace(TextBox1.Text, "'", "''") & "' AND UN ='" & Replace(TextBox3.Text, "'", "''") & "' AND ThePass ='" & Replace(TextBox2.Text, "'", "''") & "'"
            FindUsers = Users.Select(FindStr)
            If FindUsers.Length = 0 Then
                MsgBox("Неправильно указан пароль", MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
                Exit Sub
            End If

            Dim CurUser As New UserClass

            Dim strSQL As String
            ' Binds the matched user's uid to this computer's drive serial, the same pair the
            ' SetByCompID lookup later finds.
            strSQL = "INSERT INTO usercomps (uid, compid) VALUES (" & FindUsers(0).UID & ", " & CurUser.DriveSerialNumber & ");"

            Dim arrstrsql(0) As String
            arrstrsql(0) = strSQL
            Dim b As Boolean = ApplySQLArrayToDB(arrstrsql, True, True)

            If b = True Then
                ' Re-reading now finds one row, so the fields lock and Button2 becomes disabled.
                SetMyFields()
                MsgBox("Компьютер зарегистрирован", MsgBoxStyle.Information, My.MySettings.Default.ProjectNick)
            End If

        End If

    End Sub

    Private Sub Label4_DoubleClick(sender As Object, e As EventArgs) Handles Label4.DoubleClick
        ' The input box is prefilled with the current Windows account name.
        Dim s5 As String = InputBox("", "", Environment.UserName)

        Dim FForm As New PassForm
        FForm.ShowDialog()

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click


    End Sub
End Class
