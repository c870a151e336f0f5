Imports Npgsql

''' <summary>
''' The test school (cs 1) as the tests use it: Reset empties every table but the schools and the
''' standard subjects and puts the settings back to the test school's start (01.09.2024, no filters);
''' Exec and Scalar run SQL against curricula_db.
''' </summary>
Public Module TestSchool
    Private Function ConnectionString() As String
        Return Global.AssistantPro.PostgreConnection()
    End Function

    ''' <summary>The program's settings.</summary>
    Friend ReadOnly Property Settings As Global.AssistantPro.My.MySettings
        Get
            Return Global.AssistantPro.My.MySettings.Default
        End Get
    End Property

    Public Sub Exec(ParamArray SQL() As String)
        Using Connection As New NpgsqlConnection(ConnectionString())
            Connection.Open()
            For Each Q In SQL
                Using Command As New NpgsqlCommand(Q, Connection)
                    Command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Public Function Scalar(SQL As String) As Object
        Using Connection As New NpgsqlConnection(ConnectionString())
            Connection.Open()
            Using Command As New NpgsqlCommand(SQL, Connection)
                Return Command.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Reset()
        Exec("TRUNCATE users, usercomps, shoolparts, tarif1, schoolgroups, schoolgroupnos, klruk, familieskey, families, familytimesheet, " &
             "family_h, family_ct1, family_nc, default_cur, extra_subjects, notificationbottom RESTART IDENTITY;",
             "DELETE FROM schools WHERE cs <> 1;", "UPDATE schools SET showcids = 0;")
        With Settings
            .CodeSchool = 1
            .DayOn = #9/1/2024#
            .FilterSP = 0
            .FilterCP = -4
            .FilterTOG = 0
            .Parallel1 = 1
            .Parallel2 = 11
            .TypeOfSubjectsSort = 1
        End With
    End Sub
End Module
