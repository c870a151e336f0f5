Imports System.Reflection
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

    ''' <summary>
    ''' The curriculum form as the menu opens it, shown.
    ''' </summary>
    Public Function OpenCurriculaForm() As Global.AssistantPro.CurriculaForm
        Dim F As New Global.AssistantPro.CurriculaForm
        F.InitMe()
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    ''' <summary>
    ''' Types Text into a cell as a user does (a combo cell picks the item with that text); the new
    ''' row's cell makes a new row. Returns the row's index.
    ''' </summary>
    Public Function TypeIn(G As DataGridView, Row As Integer, Column As String, Text As String) As Integer
        G.CurrentCell = G.Rows(Row).Cells(Column)
        G.BeginEdit(True)
        If TypeOf G.EditingControl Is ComboBox Then
            Dim CB = CType(G.EditingControl, ComboBox)
            CB.SelectedIndex = CB.FindStringExact(Text)
        Else
            G.EditingControl.Text = Text
        End If
        G.NotifyCurrentCellDirty(True)
        G.EndEdit()
        Return G.CurrentCell.RowIndex
    End Function

    ''' <summary>
    ''' A left click in a cell (Column Nothing: in the row header), as the grid gets it from the mouse.
    ''' </summary>
    Public Sub Click(G As DataGridView, Row As Integer, Optional Column As String = Nothing)
        Dim R As Rectangle = G.GetRowDisplayRectangle(Row, False)
        Dim X As Integer = G.RowHeadersWidth \ 2
        If Column IsNot Nothing Then
            Dim C As Rectangle = G.GetCellDisplayRectangle(G.Columns(Column).Index, Row, False)
            X = C.X + C.Width \ 2
        End If
        Dim E As New MouseEventArgs(MouseButtons.Left, 1, X, R.Y + R.Height \ 2, 0)
        For Each Name In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(MouseEventArgs)}, Nothing).Invoke(G, {E})
        Next
    End Sub

    Public Function GridRow(G As DataGridView, Column As String, Value As Object) As DataGridViewRow
        Return G.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells(Column).Value = Value)
    End Function
End Module
