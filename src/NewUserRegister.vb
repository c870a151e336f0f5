''' <summary>
''' A registration dialog that takes a school code, school name, user name and a repeated password
''' in the first row of DataGridView1, and reports the outcome through UseMe and ActualUID before
''' closing. On load it caches all users and schools, builds a single NewSchool row and prefills it
''' from a school lookup by computer ID. Editing the school-code cell fills or clears the other
''' cells from the cached tables. Button2 checks the fields, then looks up the school and the user
''' to choose the result code.
''' </summary>
Public Class NewUserRegister
    ''' <summary>
    ''' Each Close in this form is preceded by an assignment of UseMe, so after closing it tells
    ''' which branch ended the dialog.
    ''' </summary>
    Public UseMe As Integer = 0 '0=выход; 1 = новый пользователь; 2 = новая школа; 3 = уид
    Dim AllUsers As New CurDataSet.AllUsersDataTable
    Dim AllSchools As New CurDataSet.AllSchoolsDataTable
    Public ActualUID As Integer = 0

    Private Sub NewUserRegister_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Columns share the grid width equally, less 2 pixels each; for example, 500 pixels over 4
        ' columns gives 123 per column.
        Dim ColWD As Integer = CInt((DataGridView1.Width / DataGridView1.Columns.Count) - 2)
        For Each DGC As DataGridViewColumn In DataGridView1.Columns
            DGC.Width = ColWD
        Next
        ' Both tables are filled once here, and later edits and Button2 search these cached
        ' copies.
        AllUsers.SetMe
        AllSchools.SetMe
        Dim UC As New UserClass
        ' Cleared first so that, after the Add at the end of this handler, NewSchool holds exactly
        ' one row.
        PrintingDataSet.NewSchool.Clear
        Dim NewData = PrintingDataSet.NewSchool.NewNewSchoolRow
        NewData.CompSN = UC.DriveSerialNumber
        Dim WTS As New CurDataSet.TheShoolDataTable
        WTS.SetByCompID
        ' When a school matches this computer, its data is prefilled, Label1 is shown and Button2
        ' is disabled, which leaves only Button1's exit.
        If WTS.Rows.Count > 0 Then
            NewData.CS = WTS(0).CS
            NewData.SchoolName = WTS(0).SchoolName
            NewData.UN = WTS(0).UN
            Label1.Visible = True
            Button1.Enabled = True
            Button2.Enabled = False
        Else
            Label1.Visible = False
            Button1.Enabled = True
            Button2.Enabled = True
        End If
        PrintingDataSet.NewSchool.Rows.Add(NewData)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        UseMe = 0
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Header cells report negative indices, and those events are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If DataGridView1.Columns.Item(e.ColumnIndex).Name = "CSDataGridViewTextBoxColumn" Then
            ' An empty code becomes 0, so the integer read and the filter string ("CS =0") still
            ' work.
            If IsDBNull(DataGridView1.Rows(0).Cells("CSDataGridViewTextBoxColumn").Value) Then DataGridView1.Rows(0).Cells("CSDataGridViewTextBoxColumn").Value = 0
            Dim MyCS As Integer = DataGridView1.Rows(0).Cells("CSDataGridViewTextBoxColumn").Value
            Dim FoundUSer() As CurDataSet.AllUsersRow = AllUsers.Select("CS =" & MyCS)
            If FoundUSer.Length > 0 Then
                DataGridView1.Rows(0).Cells("SchoolNameDataGridViewTextBoxColumn").Value = FoundUSer(0).SchoolName
                ' Any code that matches users resets the user name and both passwords, so stale
                ' entries are not kept.
                DataGridView1.Rows(0).Cells("UNDataGridViewTextBoxColumn").Value = ""
                DataGridView1.Rows(0).Cells("Pass1DataGridViewTextBoxColumn").Value = ""
                DataGridView1.Rows(0).Cells("Pass2DataGridViewTextBoxColumn").Value = ""
                Dim UniUIDs1 As Integer() = {}
                Dim UniUIDs = FoundUSer.Select(Function(X) X.UID).ToArray
                ' A union with an empty array drops duplicates; for example, UIDs {7,7} become {7}
                ' and prefill the user name, while {7,9} leave it blank.
                Dim UniqueteValues = UniUIDs.Union(UniUIDs1).ToArray
                If UniqueteValues.Length = 1 Then
                    DataGridView1.Rows(0).Cells("UNDataGridViewTextBoxColumn").Value = FoundUSer(0).UN
                End If
            Else
                DataGridView1.Rows(0).Cells("SchoolNameDataGridViewTextBoxColumn").Value = ""
                DataGridView1.Rows(0).Cells("UNDataGridViewTextBoxColumn").Value = ""
                DataGridView1.Rows(0).Cells("Pass1DataGridViewTextBoxColumn").Value = ""
                DataGridView1.Rows(0).Cells("Pass2DataGridViewTextBoxColumn").Value = ""
                ' With no users for the code, the school list still supplies the name; if the code
                ' is unknown the name stays empty, and Button2 later rejects it.
                Dim IsSchool As CurDataSet.AllSchoolsRow = AllSchools.FindByCS(MyCS)
                If IsNothing(IsSchool) = False Then DataGridView1.Rows(0).Cells("SchoolNameDataGridViewTextBoxColumn").Value = IsSchool.SchoolName
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Each nested check must pass; any empty or null field falls through to the message at the
        ' end of this handler.
        If Not IsDBNull(DataGridView1.Rows(0).Cells("CSDataGridViewTextBoxColumn").Value) Then
            If Not IsDBNull(DataGridView1.Rows(0).Cells("SchoolNameDataGridViewTextBoxColumn").Value) Then
                If Not DataGridView1.Rows(0).Cells("SchoolNameDataGridViewTextBoxColumn").Value = "" Then
                    If Not IsDBNull(DataGridView1.Rows(0).Cells("UNDataGridViewTextBoxColumn").Value) Then
                        If Not DataGridView1.Rows(0).Cells("UNDataGridViewTextBoxColumn").Value = "" Then
                            If Not IsDBNull(DataGridView1.Rows(0).Cells("Pass1DataGridViewTextBoxColumn").Value) Then
                                If Not IsDBNull(DataGridView1.Rows(0).Cells("Pass2DataGridViewTextBoxColumn").Value) Then
                                    ' Only Pass1 is tested for emptiness, since the equality test
                                    ' that follows then also rules out an empty Pass2.
                                    If Not DataGridView1.Rows(0).Cells("Pass1DataGridViewTextBoxColumn").Value = "" Then
                                        If DataGridView1.Rows(0).Cells("Pass1DataGridViewTextBoxColumn").Value = DataGridView1.Rows(0).Cells("Pass2DataGridViewTextBoxColumn").Value Then
                                            Dim TheCS As Integer = DataGridView1.Rows(0).Cells("CSDataGridViewTextBoxColumn").Value
                                            Dim FoundAUID As CurDataSet.AllSchoolsRow = AllSchools.FindByCS(TheCS)
                                            ' An unknown school code closes with result 2.
                                            If IsNothing(FoundAUID) = True Then
                                                UseMe = 2
                                                Close()
                                                Exit Sub
                                            End If
                                            ' Single quotes in the user name are doubled to escape
                                            ' the filter literal; for example, O'Neil becomes
                                            ' 'O''Neil'.
                                            Dim FoundUSer() As CurDataSet.AllUsersRow = AllUsers.Select("CS =" & TheCS & " AND UN ='" & CStr(DataGridView1.Rows(0).Cells("UNDataGridViewTextBoxColumn").Value).Replace("'", "''") & "'")
                                            ' The school exists but has no such user, so the
                                            ' result is 1.
                                            If FoundUSer.Length = 0 Then
                                                UseMe = 1
                                                Close()
                                                Exit Sub
                                            End If
                                            ' An existing user's UID is kept in ActualUID and the
                                            ' result is 3.
                                            ActualUID = FoundUSer(0).UID
                                            UseMe = 3
                                            Close()
                                            Exit Sub
                                        End If
                                        MsgBox("Пароли не совпадают", 48, My.MySettings.Default.ProjectNick)
                                        Exit Sub
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        MsgBox("Необходимо заполнить все поля", 48, My.MySettings.Default.ProjectNick)
    End Sub

End Class
