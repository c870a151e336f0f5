' Builds two printable curriculum reports from the plan form's grid and default-curriculum table,
' lets the user edit subject properties, and writes those edits back to the database. InitMe must
' run before the form loads: it fills the PrintingDataSet tables and records the highest Pri. Load
' then sizes the window and grid and refreshes both report viewers. Button1 and closing both
' commit pending grid edits and turn changed subject rows into INSERT or UPDATE statements, while
' Button1 also rebuilds the curriculum and finance tables and refreshes the reports. myParallel
' and myPri are set in InitMe and used when the SQL is built.
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel

Public Class PrintCurricula
    ''' <summary>
    ''' The P passed to InitMe, which picks the column SQL writes to as "pr" &amp; myParallel, so P
    ''' = 2 writes pr2.
    ''' </summary>
    Dim myParallel As Integer = 0
    ''' <summary>
    ''' Highest Pri in DefaultCur, or 0 if DefaultCur is empty; each insert takes the next value, so
    ''' with a maximum of 7 the first two inserts get 8 and 9.
    ''' </summary>
    Dim myPri As Integer = 0
    ''' <summary>
    ''' Kept as a field so Button1 can rebuild the finance table without reloading it.
    ''' </summary>
    Dim AccountantDepartment As New PrintingDataSet.AccountantDepartmentDataTable
    Public Sub InitMe(DGV As DataGridView, PR() As Integer, PRName() As String, DefaultCur As CurDataSet.DefaultCurDataTable, P As Integer)
        myParallel = P
        Me.PrintingDataSet.PartOfCurricula.SetMe()
        Me.PrintingDataSet.PRTable.SetMe(PR, PRName)
        Me.PrintingDataSet.SubjectsProperties.SetMe(DGV, DefaultCur, P)

        Dim IntArray() As Integer = DefaultCur.Select(Function(X) X.Pri).ToArray
        If IntArray.Length > 0 Then
            myPri = IntArray.Max
        End If
        ' Curricula is filled after SubjectsProperties so that ApplySubjectProporties can
        ' overwrite its PR, PRName and PartOfIt from the editable properties.
        Me.PrintingDataSet.Curricula.SetMe(DGV, PR, PRName, DefaultCur, P)
        ApplySubjectProporties()
        AccountantDepartment = New PrintingDataSet.AccountantDepartmentDataTable
        Dim MySubj As New AllLists.SubjectsDataTable
        MySubj.SetMe()
        AccountantDepartment.SetMe(ParentCurDataSet(), MySubj, New PrintingDataSet.SubjectExportDataTable)
        Me.PrintingDataSet.CurriculaFinance.SetMe(AccountantDepartment, Me.PrintingDataSet.Curricula)
    End Sub
    Private Sub PrintCurricula_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Учебный план на " + Format(My.Settings.DayOn, "dd MMMM yyyy")
        Dim myW As Integer, myH As Integer
        myW = Screen.PrimaryScreen.Bounds.Width - 20
        myH = Screen.PrimaryScreen.Bounds.Height - 80
        Me.Location = New Point(0, 0)
        Me.ClientSize = New Size(myW, myH)

        Me.DataGridView1.Columns("CPDataGridViewTextBoxColumn").Visible = False
        Me.DataGridView1.Columns("OLDPartOfCurDataGridViewTextBoxColumn").Visible = False
        Me.DataGridView1.Columns("OLDPRDataGridViewTextBoxColumn").Visible = False
        ' задаём размеры заголовков
        Dim myICell As Integer = (Me.DataGridView1.Width - 25) / 6
        Me.DataGridView1.Columns("SubjectNameDataGridViewTextBoxColumn").Width = 3 * myICell
        Me.DataGridView1.Columns("PartOfCurDataGridViewTextBoxColumn").Width = myICell
        Me.DataGridView1.Columns("PRDataGridViewTextBoxColumn").Width = 2 * myICell

        Me.ReportViewer1.RefreshReport()
        Me.SubjectsPropertiesBindingSource.Sort = "PartOfCur, SubjectName"
        Me.ReportViewer2.RefreshReport()
    End Sub
    Private Sub ApplySubjectProporties()
        For Each Row As PrintingDataSet.SubjectsPropertiesRow In Me.PrintingDataSet.SubjectsProperties.Rows
            ' Apostrophes are doubled so that a name containing one stays a valid filter literal;
            ' the filter can match several curriculum rows or none.
            Dim rEarr() As DataRow = Me.PrintingDataSet.Curricula.Select("Subject ='" & Replace(Row.SubjectName, "'", "''") & "'")
            For xr = 0 To rEarr.Length - 1
                Dim rE As PrintingDataSet.CurriculaRow = rEarr(xr)
                rE.PR = Row.PR
                Dim rPr As PrintingDataSet.PRTableRow = Me.PrintingDataSet.PRTable.FindByPR(Row.PR)
                ' A PR missing from PRTable is shown as "---".
                If IsNothing(rPr) Then
                    rE.PRName = "---"
                Else
                    rE.PRName = rPr.PRName
                End If
                rE.PartOfIt = Row.PartOfCur
            Next
        Next

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Moving focus to the button and calling EndEdit commits a value still open in a grid cell
        ' before it is saved.
        Me.Button1.Select()
        Me.SubjectsPropertiesBindingSource.EndEdit()
        Dim F As CurriculaForm
        F = ParentCurriculaForm()
        ' Надо в базу данных записать Default_cur в части изменение PART_OF_CUR и PR для столя
        SendChangesToDB(F.CurDataSet.DefaultCur)

        ' The PR and PRName arrays are read from PRTable in the same order, so Curricula is
        ' rebuilt with the list given to InitMe.
        Me.PrintingDataSet.Curricula.SetMe(F.CurriculaDataGridView, Me.PrintingDataSet.PRTable.Select(Function(X) X.PR).ToArray, Me.PrintingDataSet.PRTable.Select(Function(X) X.PRName).ToArray, F.CurDataSet.DefaultCur, myParallel)

        ApplySubjectProporties()
        ' Печать
        Me.ReportViewer1.RefreshReport()
        ' Finance is recomputed after Curricula because it is built from it.
        Me.PrintingDataSet.CurriculaFinance.SetMe(AccountantDepartment, Me.PrintingDataSet.Curricula)
        Me.ReportViewer2.RefreshReport()
    End Sub
    Private Function ParentCurriculaForm() As CurriculaForm
        Dim F As Form

        ' Finds the open plan form by name; if there is none, a new CurriculaForm that is not
        ' shown is returned instead.
        For Each F In Application.OpenForms
            If F.Name = "CurriculaForm" Then
                Return F
            End If
        Next
        Return New CurriculaForm

    End Function

    Private Sub SendChangesToDB(DefaultCur As CurDataSet.DefaultCurDataTable)
        Dim mySQL() As String = New String() {}
        For Each Row As PrintingDataSet.SubjectsPropertiesRow In Me.PrintingDataSet.SubjectsProperties.Rows


            ' cur_point-ы кей в таблицах DefaultCur
            Dim myRow As CurDataSet.DefaultCurRow
            ' CP is the key of DefaultCur; only PartOfCur is copied into a matching row here.
            myRow = DefaultCur.FindByCP(Row.CP)
            If Not IsNothing(myRow) Then
                myRow.PartOfCur = Row.PartOfCur
            End If
            ' InDB 0 means the row has no database record yet: it is inserted, then marked 1 with
            ' the OLD values recorded, so a later call will not insert it again.
            If Row.InDB = 0 Then
                myPri += 1
                Row.OLDPR = Row.PR
                Row.OLDPartOfCur = Row.PartOfCur
                Row.InDB = 1
                Dim mySRow As String
                mySRow = "INSERT INTO default_cur (cs, cp, pr" & myParallel & ", partofcur, pri) VALUES (" & My.Settings.CodeSchool & ", " & Row.CP & ", " & Row.PR & ", " & Row.PartOfCur & ", " & myPri & ");"
                mySQL = mySQL.Append(mySRow).ToArray
            Else
                ' Only rows whose PR or PartOfCur differ from their recorded OLD values produce an
                ' UPDATE.
                If Row.PR = Row.OLDPR And Row.PartOfCur = Row.OLDPartOfCur Then
                    ' ничего не делать, все совпадает
                Else
                    ' Update Default cur
                    Row.OLDPR = Row.PR
                    Row.OLDPartOfCur = Row.PartOfCur
                    Dim mySRow As String
                    mySRow = "UPDATE default_cur SET pr" & myParallel & " = " & Row.PR & ", partofcur = " & Row.PartOfCur & " WHERE (cs =" & My.Settings.CodeSchool & " AND cp =" & Row.CP & ");"
                    mySQL = mySQL.Append(mySRow).ToArray
                End If
            End If
        Next
        ' The database is contacted only when at least one statement was built.
        If mySQL.Length > 0 Then
            ApplySQLArrayToDB(mySQL, False, True)
            ' The plan form's copy is read again, so that the next print from it starts from what
            ' was saved (saved subjects count as in the database, with their new PR).
            DefaultCur.SetMe()
        End If
    End Sub


    ''' <summary>
    ''' Closing saves like Button1 but leaves the reports as they are.
    ''' </summary>
    Private Sub PrintCurricula_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Me.Button1.Select()
        Me.SubjectsPropertiesBindingSource.EndEdit()
        Dim F As CurriculaForm
        F = ParentCurriculaForm()
        SendChangesToDB(F.CurDataSet.DefaultCur)

    End Sub
End Class
