Imports AssistantPro

''' <summary>
''' Pupil counts: the classes' counts through the year (NumberOfStudentsForm), the subgroups' counts
''' (NosSheet) and hours changed from a date (ChangeThroughTheYearForm).
''' </summary>
Public Class PupilsTests
    ''' <summary>
    ''' Class 5а (CG 1) with 25 pupils from 01.09.2024 and one whole-class load (CT2 1, subject 1,
    ''' 2 hours a week all year).
    ''' </summary>
    Private Shared Sub SeedClassWithALoad()
        Reset()
        Exec("INSERT INTO schoolgroups (cs, cy, gn, tog, csp) VALUES (1, 1, '5а', 1, 0);",
             "INSERT INTO schoolgroupnos (cg, dayon, nc, nc1, nc2) VALUES (1, '2024-09-01', 25, 0, 0);",
             "INSERT INTO familieskey (cs, cy) VALUES (1, 1);",
             "INSERT INTO families (cf, cg) VALUES (1, 1);",
             "INSERT INTO familytimesheet (cf, cp) VALUES (1, 1);",
             "INSERT INTO family_h (ct2, h, dayon, dayoff) VALUES (1, 2, '2024-09-01', '2025-08-31');")
    End Sub

    Private Shared Function LoadedCurDataSet() As CurDataSet
        Dim CDS As New CurDataSet
        CDS.SchoolGroups.SetMe()
        CDS.schoolGroupnos.SetMe()
        CDS.FamiliesKey.SetMe()
        CDS.Families.SetMe()
        CDS.FamilyTimesheet.SetMe()
        CDS.Family_H.SetMe()
        CDS.family_nc.SetMe()
        Return CDS
    End Function

    ''' <summary>
    ''' Types Text into a cell as the user would: the grid's editing control, then the end of the
    ''' edit.
    ''' </summary>
    Private Shared Sub TypeInto(G As DataGridView, Cell As DataGridViewCell, Text As String)
        G.CurrentCell = Cell
        G.BeginEdit(True)
        G.EditingControl.Text = Text
        G.EndEdit()
    End Sub

    <Fact>
    Public Sub ClassCountEnteredFromADateIsStoredAndReadBack()
        SeedClassWithALoad()
        Using D As New DialogAnswerer
            Dim F As New NumberOfStudentsForm
            F.InitMe()
            F.Show()
            F.DateTimePicker1.Value = #11/1/2024#
            F.Button3.PerformClick()
            TypeInto(F.DataGridView1, F.DataGridView1.CurrentRow.Cells("CG_1"), "24/1")
            F.Button1.PerformClick()
            Assert.True(F.IsDisposed)
            Assert.Empty(D.Messages)
        End Using
        Assert.Equal("24/1/0", Scalar("SELECT nc || '/' || nc1 || '/' || nc2 FROM schoolgroupnos WHERE cg = 1 AND dayon = '2024-11-01';"))

        Dim CDS = LoadedCurDataSet()
        Dim Addr As String = "", How As String = ""
        Assert.Equal({24, 1, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #11/15/2024#, Addr, How))
        Assert.Equal("def", Addr)
        Assert.Equal({25, 0, 0}, RealNumberOfStudentsInTheGroup(1, CDS, #10/1/2024#, Addr, How))
    End Sub
End Class
