Partial Class AllLists
    Partial Class FamilyGroupsDataTable
    End Class
End Class
