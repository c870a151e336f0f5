''' <summary>
''' The periods of one metagroup (CT2) in the open FamilyMaster: teachers, pupil counts or weekly
''' hours. The form edits a copy; "Сохранить" writes it back to FamilyMaster's AllLists and closes,
''' closing it any other way changes nothing. The teachers' list is MetagroupTeachers, shown inside
''' this form.
''' </summary>
Public Class ListForm
    Dim FamilyLists As AllLists
    Dim MyTable As DataTable
    Dim MyBindingSource As BindingSource
    Dim Teachers As MetagroupTeachers

    Public Sub InitListOfTeachers(CT2 As Integer)
        Teachers = New MetagroupTeachers
        Teachers.InitMe(CT2)
        Teachers.TopLevel = False
        Teachers.FormBorderStyle = FormBorderStyle.None
        Teachers.Dock = DockStyle.Fill
        TableLayoutPanel1.Controls.Remove(DataGridView1)
        TableLayoutPanel1.Controls.Remove(Button1)
        TableLayoutPanel1.Controls.Add(Teachers, 0, 0)
        TableLayoutPanel1.SetRowSpan(Teachers, 2)
        Teachers.Show()
    End Sub

    Private Sub ListForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Under Mono, ShowDialog disables every other open form, MetagroupTeachers inside this
        ' one too.
        If Not IsNothing(Teachers) Then Teachers.Enabled = True
    End Sub

    Public Sub InitListOfNC(CT2 As Integer)
        InitList(CT2, AllLists.MetagroupNC, MetagroupNCBindingSource)
    End Sub

    Public Sub InitListOfHours(CT2 As Integer)
        InitList(CT2, AllLists.MetagroupHours, MetagroupHoursBindingSource)
    End Sub

    Private Sub InitList(CT2 As Integer, Table As DataTable, BS As BindingSource)
        For Each F As Form In Application.OpenForms
            If F.Name = "FamilyMaster" Then FamilyLists = CType(F, FamilyMaster).AllLists
        Next
        MyTable = Table
        MyBindingSource = BS
        CopyIn(CT2, FamilyLists, AllLists, Table.TableName)
        DataGridView1.DataSource = BS
        ' Only the columns of this table are shown.
        For Each C As DataGridViewColumn In DataGridView1.Columns
            C.Visible = Table.Columns.Contains(C.DataPropertyName)
        Next
    End Sub

    ''' <summary>
    ''' Copies the metagroup's row and its rows of the table from FamilyMaster's lists into Mine,
    ''' where they start unchanged, so that edited and added rows can be told apart. A new row
    ''' belongs to CT2 and runs from the working date to the end of the school year.
    ''' </summary>
    Friend Shared Sub CopyIn(CT2 As Integer, Theirs As AllLists, Mine As AllLists, TableName As String)
        Mine.MetagroupSubjects.ImportRow(Theirs.MetagroupSubjects.FindByCT2(CT2))
        For Each R As DataRow In Theirs.Tables(TableName).Select("CT2 =" & CT2)
            Mine.Tables(TableName).ImportRow(R)
        Next
        Mine.AcceptChanges()
        With Mine.Tables(TableName).Columns
            .Item("CT2").DefaultValue = CT2
            .Item("DayOn").DefaultValue = My.Settings.DayOn
            .Item("DayOff").DefaultValue = FirstDayOfTheYear().AddYears(1).AddDays(-1)
        End With
    End Sub

    ''' <summary>
    ''' An edited row goes over its original in FamilyMaster's table; an added one becomes a new row
    ''' there, with a key of that table. The key is the first column.
    ''' </summary>
    Friend Shared Sub WriteBack(Mine As DataTable, Theirs As DataTable)
        For Each R As DataRow In Mine.Rows
            If R.RowState = DataRowState.Modified Then
                Theirs.Rows.Find(R(0)).ItemArray = R.ItemArray
            ElseIf R.RowState = DataRowState.Added Then
                Dim N As DataRow = Theirs.NewRow
                For i As Integer = 1 To Mine.Columns.Count - 1
                    N(i) = R(i)
                Next
                Theirs.Rows.Add(N)
            End If
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DataGridView1.EndEdit()
        MyBindingSource.EndEdit()
        WriteBack(MyTable, FamilyLists.Tables(MyTable.TableName))
        Close()
    End Sub
End Class
