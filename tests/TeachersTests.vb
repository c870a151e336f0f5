Imports System.Reflection
Imports AssistantPro

''' <summary>
''' Teachers set from the curriculum form: for the selected hours (SetTeachers), for the selected
''' subjects (TeachersForm) and through the year (TeachersTimeSheet); CurriculaForm saves them.
''' </summary>
Public Class TeachersTests
    ' Classes 5А (cg 1) and 5Б (cg 2); teachers Иванова (ct1 1), Петров (2). Математика (cp 8), 5 hours
    ' in each class: 5А (ct2 1) taught by Иванова all year, 5Б (ct2 2) by nobody. Английский (cp 6)
    ' in 5А in two subgroups of 3 hours (ct2 3, 4), nobody teaches them.
    Private Shared Sub SeedSchool()
        TestSchool.Reset()
        Exec("INSERT INTO tarif1 (cs, fio, dayon, dayoff) VALUES (1, 'Иванова Анна Петровна', '2020-01-01', '2999-08-31'), (1, 'Петров Борис Ильич', '2020-01-01', '2999-08-31');",
             "INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5А', 1, 0), (1, 1, '5Б', 1, 0);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1), (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 1), (2, 2);",
             "INSERT INTO familytimesheet (cf, cp, w, x) VALUES (1, 8, 100, 0), (2, 8, 100, 0), (1, 6, 50, 0), (1, 6, 50, 50);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 5, '2024-09-01', '2025-08-31'), (2, 5, '2024-09-01', '2025-08-31'), (3, 3, '2024-09-01', '2025-08-31'), (4, 3, '2024-09-01', '2025-08-31');",
             "INSERT INTO family_ct1 (ct2, ct1, dayon, dayoff) VALUES (1, 1, '2024-09-01', '2025-08-31');")
    End Sub

    Private Shared Function OpenCurriculaForm() As CurriculaForm
        Dim F As New CurriculaForm
        F.InitMe()
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    Private Shared Function GridRow(G As DataGridView, Column As String, Value As Object) As DataGridViewRow
        Return G.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells(Column).Value = Value)
    End Function

    ''' <summary>
    ''' A mouse click on a cell, as the grid raises it.
    ''' </summary>
    Private Shared Sub ClickCell(C As DataGridViewCell)
        ' The mouse makes the cell current first; in the new row that adds a row and detaches C.
        Dim G As DataGridView = C.DataGridView, Col As Integer = C.ColumnIndex, Row As Integer = C.RowIndex
        G.CurrentCell = C
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(G,
            {New DataGridViewCellMouseEventArgs(Col, Row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
    End Sub

    ''' <summary>
    ''' Answers the program's dialogs: a ChooseATeacher picks FIO, a DayOnForm takes Day, any other
    ''' form goes to Other. Each runs after the dialog's loop has started, so it may open the next one.
    ''' </summary>
    Private Shared Function Answers(FIO As String, Day As Date, Other As Action(Of Form)) As DialogAnswerer
        Return New DialogAnswerer(
            Sub(F)
                F.BeginInvoke(Sub()
                                  If TypeOf F Is ChooseATeacher Then
                                      Dim C As ChooseATeacher = F
                                      ClickCell(GridRow(C.DataGridView1, "FIODataGridViewTextBoxColumn", FIO).Cells("FIODataGridViewTextBoxColumn"))
                                  ElseIf TypeOf F Is DayOnForm Then
                                      Dim D As DayOnForm = F
                                      D.DateTimePicker1.Value = Day
                                      D.Button2.PerformClick()
                                  Else
                                      Other(F)
                                  End If
                              End Sub)
            End Sub)
    End Function

    Private Shared Function Periods(CT2 As Integer) As String
        Return Scalar("SELECT string_agg(ct1 || ' ' || dayon || ' ' || dayoff, '; ' ORDER BY dayon) FROM family_ct1 WHERE ct2 = " & CT2 & ";") & ""
    End Function

    <Fact>
    Public Sub TeacherSetForTheSelectedHoursIsSavedWithItsPeriod()
        SeedSchool()
        Dim F = OpenCurriculaForm()
        Try
            F.CurriculaDataGridView.CurrentCell = GridRow(F.CurriculaDataGridView, "CP", 8).Cells("CG_2")
            Using D = Answers("Петров Борис Ильич", #10/1/2024#,
                Sub(Form)
                    Dim S As SetTeachers = Form
                    ' The load has no teacher yet: the new row takes one, then its start date.
                    ClickCell(S.DataGridView2.Rows(0).Cells("FIODataGridViewTextBoxColumn"))
                    ClickCell(S.DataGridView2.Rows(0).Cells("DayOnDataGridViewTextBoxColumn"))
                    S.Button2.PerformClick()
                End Sub)
                F.ForChoosenHoursToolStripMenuItem.PerformClick()
                Assert.Empty(D.Messages)
            End Using
            F.Button2.PerformClick()
        Finally
            F.Dispose()
        End Try
        Assert.Equal("2 2024-10-01 2025-08-31", Periods(2))
    End Sub
End Class
