Imports Npgsql

Public Class DatabaseTests
    ' Until UsefulModule compiles, the string is built here the way PostgreConnection() builds it.
    Private Shared Function ConnectionString() As String
        Dim s = Global.AssistantPro.My.MySettings.Default
        Return "Server=" & s.DBServer & ";Port=5432;Database=curricula_db;User ID=curricula_user;Password=" & s.DBPassword
    End Function

    <Fact>
    Public Sub TestSchoolIsSeeded()
        Using conn As New NpgsqlConnection(ConnectionString())
            conn.Open()
            Using cmd As New NpgsqlCommand("SELECT schoolname FROM schools WHERE cs = 1", conn)
                Assert.Equal("Тестовая №1", CStr(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub
End Class
