' Checks that the test database answers on the program's connection string and that school 1
' carries its seeded name.
Imports Npgsql

Public Class DatabaseTests
    <Fact>
    Public Sub TestSchoolIsSeeded()
        Using conn As New NpgsqlConnection(AssistantPro.PostgreConnection())
            conn.Open()
            Using cmd As New NpgsqlCommand("SELECT schoolname FROM schools WHERE cs = 1", conn)
                Assert.Equal("Тестовая №1", CStr(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub
End Class
