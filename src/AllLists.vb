Partial Class AllLists
    Partial Class FamilyGroupsDataTable
    End Class

    Partial Class SubjectsDataTable
        ''' <summary>
        ''' The standard subjects and the current school's own ones (their ESID is the subject code).
        ''' </summary>
        Public Sub SetMe()
            CurDataSet.ReadTable(Me, "SELECT cp, subjectname FROM standartsubjects UNION ALL SELECT esid, subject FROM extra_subjects WHERE cs = @cs;",
                                 {"CP", "SubjectName"})
        End Sub
    End Class
End Class
