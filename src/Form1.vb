''' <summary>
''' Each button either opens one of the program's forms or runs a one-off data task. Most form
''' buttons call InitMe before showing the form. Modeless forms are opened with Show and left
''' running, while modal ones are opened with ShowDialog and then disposed. The data buttons fill a
''' local table, send SQL through ApplySQLArrayToDB or GetTheKeyForTheTable, or read files into a
''' license table, then reach Stop so the result can be inspected in the debugger.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The dataset is local to this handler, so whatever SetMe loads into Tarif1 is seen only
        ' at the Stop break and is dropped afterwards.
        Dim dta As New CurDataSet

        dta.Tarif1.SetMe()
        Stop

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim frm As Tarif1Form

        ' Show returns at once, so the form outlives this handler and is not disposed here.
        frm = New Tarif1Form
        frm.InitMe()
        frm.Show()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim frm As SchoolPartsForm

        frm = New SchoolPartsForm
        frm.InitMe()
        frm.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim frm As SchoolGroupsForm

        frm = New SchoolGroupsForm
        frm.InitMe()
        frm.Show()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim frm As NumberOfStudentsForm

        frm = New NumberOfStudentsForm
        frm.InitMe()
        ' ShowDialog blocks until the dialog closes, and a modally shown form is only hidden on
        ' close, hence the explicit Dispose.
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim res() As Integer
        Dim sql As String

        ' The row is keyed by the school code from settings and the year code, and RETURNING asks
        ' the database for the generated cf, which comes back in the integer array.
        sql = "INSERT INTO familieskey (cs, cy) VALUES (" & My.Settings.CodeSchool & ", " & CodeOfTheYear() & ") RETURNING cf;"
        res = GetTheKeyForTheTable(New String() {sql})
        Stop

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim frm As SearchSubject

        frm = New SearchSubject
        frm.InitMe()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim frm As CurriculaForm

        frm = New CurriculaForm
        frm.InitMe()
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim frm As SetDefaultCur

        frm = New SetDefaultCur
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim frm As StartForm

        frm = New StartForm
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim arsql() As String

        arsql = {"DELETE FROM tarif1 WHERE ct1 = 118;"}
        ' Append yields a new sequence rather than changing the array, so each call must be turned
        ' back into an array and reassigned.
        arsql = arsql.Append("DELETE FROM tarif1 WHERE ct1 = 119;").ToArray
        arsql = arsql.Append("DELETE FROM tarif1 WHERE ct1 = 120;").ToArray

        ApplySQLArrayToDB(arsql, False, True)

        Dim sql As String

        ' The same kind of delete, written as one statement covering three keys with IN.
        sql = "DELETE FROM tarif1 WHERE ct1 in (115, 116, 117)"
        ApplySQLArrayToDB(New String() {sql}, False, True)

        Stop

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim frm As MenueForm

        frm = New MenueForm
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim ds As New AllLists.LicenseDataTable
        Dim afn As String()
        Dim i As Integer
        Dim fn As String
        Dim ar() As String
        Dim r As AllLists.LicenseRow
        Dim l As String
        Dim ss As String

        afn = IO.Directory.GetFiles("D:\Activity\Y2025\Лицензии")
        For i = 0 To afn.Length - 1
            fn = afn(i)
            ar = Split(fn, "\")
            r = ds.NewLicenseRow
            ' The last segment of the path is the file name, and every L is removed from it, so a
            ' file named L123 gives CS 123.
            r.CS = CInt(Val(Replace(ar.Last(), "L", "")))
            For Each l In IO.File.ReadLines(fn)
                If InStr(l, "SeptemberDate") > 0 Then
                    ' Only the text between the first and second colon is kept, and spaces, commas
                    ' and quotes are stripped from it. The date parts are read as day, month and
                    ' year, so the third part becomes the year argument.
                    ss = Split(l, ":")(1)
                    ss = Replace(ss, " ", "")
                    ss = Replace(ss, ",", "")
                    ss = Replace(ss, """", "")
                    ar = Split(ss, ".")
                    r.S5 = New Date(CInt(Val(ar(2))), CInt(Val(ar(1))), CInt(Val(ar(0))))
                ElseIf InStr(l, "AgreementDate") > 0 Then
                    ss = Split(l, ":")(1)
                    ss = Replace(ss, " ", "")
                    ss = Replace(ss, ",", "")
                    ss = Replace(ss, """", "")
                    ar = Split(ss, ".")
                    r.Agr = New Date(CInt(Val(ar(2))), CInt(Val(ar(1))), CInt(Val(ar(0))))
                ElseIf InStr(l, "RobotDate") > 0 Then
                    ss = Split(l, ":")(1)
                    ss = Replace(ss, " ", "")
                    ss = Replace(ss, ",", "")
                    ss = Replace(ss, """", "")
                    ar = Split(ss, ".")
                    r.Rob = New Date(CInt(Val(ar(2))), CInt(Val(ar(1))), CInt(Val(ar(0))))
                End If
            Next
            ' The row is added after the whole file is read. Any field whose key never appears
            ' stays unset.
            ds.Rows.Add(r)
        Next

        ' The table is local and is not written anywhere, so it is inspected only at this break.
        Stop

    End Sub
End Class
