Imports Npgsql

Public Class SearchSubject
    ''' <summary>
    ''' The chosen subject's code; 0 when the dialog was closed without a choice.
    ''' </summary>
    Public SelectedCP As Integer = 0
    ''' <summary>
    ''' True when the chosen subject was created here (a new extra_subjects row).
    ''' </summary>
    Public IsNewSubject As Boolean = False

    Public Sub InitMe()
        AllLists.Subjects.SetMe()
    End Sub

    Private Sub SearchSubject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SubjectsBindingSource.Sort = "SubjectName"
        TextBox1.Select()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Brackets, * and % are wildcards in a row filter, so they are bracketed to match as typed.
        Dim S As String = String.Concat(Trim(TextBox1.Text).Select(Function(C) If("[]*%".Contains(C), "[" & C & "]", C.ToString)))
        If S = "" Then
            SubjectsBindingSource.Filter = ""
        Else
            SubjectsBindingSource.Filter = "SubjectName LIKE '%" & Replace(S, "'", "''") & "%'"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If IsNothing(SubjectsBindingSource.Current) Then
            MsgBox("Такого предмета нет в списке" & vbLf & "(его можно добавить как новый предмет)", MsgBoxStyle.Information, My.MySettings.Default.ProjectNick)
            Exit Sub
        End If
        SelectedCP = CType(SubjectsBindingSource.Current, DataRowView).Item("CP")
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' The typed name becomes a subject of this school (extra_subjects; its esid is the subject
    ''' code). A name already in the list is chosen instead.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim SubjectName As String = Trim(TextBox1.Text)
        If SubjectName = "" Then
            MsgBox("Введите название нового предмета", MsgBoxStyle.Information, My.MySettings.Default.ProjectNick)
            Exit Sub
        End If
        Dim Same As AllLists.SubjectsRow = AllLists.Subjects.FirstOrDefault(Function(X) LCase(Trim(X.SubjectName)) = LCase(SubjectName))
        If Not IsNothing(Same) Then
            SelectedCP = Same.CP
            Me.Close()
            Exit Sub
        End If

        Dim Connection As New NpgsqlConnection(PostgreConnection())
        Try
            Connection.Open()
            Using Command As New NpgsqlCommand("INSERT INTO extra_subjects (cs, subject) VALUES (@cs, @subject) RETURNING esid;", Connection)
                Command.Parameters.AddWithValue("cs", My.MySettings.Default.CodeSchool)
                Command.Parameters.AddWithValue("subject", SubjectName)
                SelectedCP = CInt(Command.ExecuteScalar)
            End Using
            Connection.Close()
        Catch ex As Exception
            Connection.Close()
            MsgBox("Не удалось добавить предмет" & vbLf & ex.Message, MsgBoxStyle.Exclamation, My.MySettings.Default.ProjectNick)
            Exit Sub
        End Try
        IsNewSubject = True
        AllLists.Subjects.SetMe()
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SelectedCP = 0
        Me.Close()
    End Sub
End Class
