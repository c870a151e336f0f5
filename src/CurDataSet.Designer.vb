Option Strict Off
Option Explicit On

'''<summary>
'''The program's data: the current school's staff, classes, curriculum families and lookup lists.
'''Typed like AllLists and PrintingDataSet, with only the members the program uses; the loaders
'''and savers are in CurDataSet.vb.
'''</summary>
<Global.System.Serializable()>
Partial Public Class CurDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "CurDataSet"
        Me.Tables.Add(New SchoolGroupsDataTable())
        Me.Tables.Add(New schoolGroupnosDataTable())
        Me.Tables.Add(New KlRukDataTable())
        Me.Tables.Add(New Tarif1DataTable())
        Me.Tables.Add(New ListOfTeachersDataTable())
        Me.Tables.Add(New SchoolPartsDataTable())
        Me.Tables.Add(New SPForSGDataTable())
        Me.Tables.Add(New ParallelesDataTable())
        Me.Tables.Add(New InterfaceFlagDataTable())
        Me.Tables.Add(New InterfaceFlag1DataTable())
        Me.Tables.Add(New PR1SubjectDataTable())
        Me.Tables.Add(New PR5SubjectDataTable())
        Me.Tables.Add(New PR10SubjectDataTable())
        Me.Tables.Add(New DefaultCurDataTable())
        Me.Tables.Add(New FamiliesKeyDataTable())
        Me.Tables.Add(New FamiliesDataTable())
        Me.Tables.Add(New FamilyTimesheetDataTable())
        Me.Tables.Add(New Family_HDataTable())
        Me.Tables.Add(New family_ct1DataTable())
        Me.Tables.Add(New family_ncDataTable())
        Me.Tables.Add(New TimeSheetTeacher1DataTable())
        Me.Tables.Add(New TimeSheetTeacher2DataTable())
        Me.Tables.Add(New NotificationBotDataTable())
        Me.Tables.Add(New TheShoolDataTable())
        Me.Tables.Add(New AllUsersDataTable())
        Me.Tables.Add(New AllSchoolsDataTable())
        Me.Tables.Add(New SchoolsActivitiesDataTable())
        Me.Relations.Add("FK_FamiliesKey_Families", Me.FamiliesKey.Columns("CF"), Me.Families.Columns("CF"))
        Me.Relations.Add("FK_FamiliesKey_FamilyTimesheet", Me.FamiliesKey.Columns("CF"), Me.FamilyTimesheet.Columns("CF"))
        Me.Relations.Add("FK_FamilyTimesheet_Family_H", Me.FamilyTimesheet.Columns("CT2"), Me.Family_H.Columns("CT2"))
        Me.Relations.Add("FK_FamilyTimesheet_family_ct1", Me.FamilyTimesheet.Columns("CT2"), Me.family_ct1.Columns("CT2"))
        Me.Relations.Add("FK_TimeSheetTeacher1_TimeSheetTeacher2", Me.TimeSheetTeacher1.Columns("CPS"), Me.TimeSheetTeacher2.Columns("CPS"))
        For Each Rel As Global.System.Data.DataRelation In Me.Relations
            Rel.ChildKeyConstraint.UpdateRule = Global.System.Data.Rule.Cascade
            Rel.ChildKeyConstraint.DeleteRule = Global.System.Data.Rule.Cascade
        Next
    End Sub

    Public ReadOnly Property SchoolGroups() As SchoolGroupsDataTable
        Get
            Return CType(Me.Tables("SchoolGroups"), SchoolGroupsDataTable)
        End Get
    End Property

    Public ReadOnly Property schoolGroupnos() As schoolGroupnosDataTable
        Get
            Return CType(Me.Tables("schoolGroupnos"), schoolGroupnosDataTable)
        End Get
    End Property

    Public ReadOnly Property KlRuk() As KlRukDataTable
        Get
            Return CType(Me.Tables("KlRuk"), KlRukDataTable)
        End Get
    End Property

    Public ReadOnly Property Tarif1() As Tarif1DataTable
        Get
            Return CType(Me.Tables("Tarif1"), Tarif1DataTable)
        End Get
    End Property

    Public ReadOnly Property ListOfTeachers() As ListOfTeachersDataTable
        Get
            Return CType(Me.Tables("ListOfTeachers"), ListOfTeachersDataTable)
        End Get
    End Property

    Public ReadOnly Property SchoolParts() As SchoolPartsDataTable
        Get
            Return CType(Me.Tables("SchoolParts"), SchoolPartsDataTable)
        End Get
    End Property

    Public ReadOnly Property SPForSG() As SPForSGDataTable
        Get
            Return CType(Me.Tables("SPForSG"), SPForSGDataTable)
        End Get
    End Property

    Public ReadOnly Property Paralleles() As ParallelesDataTable
        Get
            Return CType(Me.Tables("Paralleles"), ParallelesDataTable)
        End Get
    End Property

    Public ReadOnly Property InterfaceFlag() As InterfaceFlagDataTable
        Get
            Return CType(Me.Tables("InterfaceFlag"), InterfaceFlagDataTable)
        End Get
    End Property

    Public ReadOnly Property InterfaceFlag1() As InterfaceFlag1DataTable
        Get
            Return CType(Me.Tables("InterfaceFlag1"), InterfaceFlag1DataTable)
        End Get
    End Property

    Public ReadOnly Property PR1Subject() As PR1SubjectDataTable
        Get
            Return CType(Me.Tables("PR1Subject"), PR1SubjectDataTable)
        End Get
    End Property

    Public ReadOnly Property PR5Subject() As PR5SubjectDataTable
        Get
            Return CType(Me.Tables("PR5Subject"), PR5SubjectDataTable)
        End Get
    End Property

    Public ReadOnly Property PR10Subject() As PR10SubjectDataTable
        Get
            Return CType(Me.Tables("PR10Subject"), PR10SubjectDataTable)
        End Get
    End Property

    Public ReadOnly Property DefaultCur() As DefaultCurDataTable
        Get
            Return CType(Me.Tables("DefaultCur"), DefaultCurDataTable)
        End Get
    End Property

    Public ReadOnly Property FamiliesKey() As FamiliesKeyDataTable
        Get
            Return CType(Me.Tables("FamiliesKey"), FamiliesKeyDataTable)
        End Get
    End Property

    Public ReadOnly Property Families() As FamiliesDataTable
        Get
            Return CType(Me.Tables("Families"), FamiliesDataTable)
        End Get
    End Property

    Public ReadOnly Property FamilyTimesheet() As FamilyTimesheetDataTable
        Get
            Return CType(Me.Tables("FamilyTimesheet"), FamilyTimesheetDataTable)
        End Get
    End Property

    Public ReadOnly Property Family_H() As Family_HDataTable
        Get
            Return CType(Me.Tables("Family_H"), Family_HDataTable)
        End Get
    End Property

    Public ReadOnly Property family_ct1() As family_ct1DataTable
        Get
            Return CType(Me.Tables("family_ct1"), family_ct1DataTable)
        End Get
    End Property

    Public ReadOnly Property family_nc() As family_ncDataTable
        Get
            Return CType(Me.Tables("family_nc"), family_ncDataTable)
        End Get
    End Property

    Public ReadOnly Property TimeSheetTeacher1() As TimeSheetTeacher1DataTable
        Get
            Return CType(Me.Tables("TimeSheetTeacher1"), TimeSheetTeacher1DataTable)
        End Get
    End Property

    Public ReadOnly Property TimeSheetTeacher2() As TimeSheetTeacher2DataTable
        Get
            Return CType(Me.Tables("TimeSheetTeacher2"), TimeSheetTeacher2DataTable)
        End Get
    End Property

    Public ReadOnly Property NotificationBot() As NotificationBotDataTable
        Get
            Return CType(Me.Tables("NotificationBot"), NotificationBotDataTable)
        End Get
    End Property

    Public ReadOnly Property TheShool() As TheShoolDataTable
        Get
            Return CType(Me.Tables("TheShool"), TheShoolDataTable)
        End Get
    End Property

    Public ReadOnly Property AllUsers() As AllUsersDataTable
        Get
            Return CType(Me.Tables("AllUsers"), AllUsersDataTable)
        End Get
    End Property

    Public ReadOnly Property AllSchools() As AllSchoolsDataTable
        Get
            Return CType(Me.Tables("AllSchools"), AllSchoolsDataTable)
        End Get
    End Property

    Public ReadOnly Property SchoolsActivities() As SchoolsActivitiesDataTable
        Get
            Return CType(Me.Tables("SchoolsActivities"), SchoolsActivitiesDataTable)
        End Get
    End Property

    Partial Public Class SchoolGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolGroupsRow)

        Public Sub New()
            Me.TableName = "SchoolGroups"
            With Me.Columns.Add("CG", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("GN", GetType(String))
            End With
            With Me.Columns.Add("GNOld", GetType(String))
            End With
            With Me.Columns.Add("Nick", GetType(String))
            End With
            With Me.Columns.Add("NickOld", GetType(String))
            End With
            With Me.Columns.Add("TOG", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            With Me.Columns.Add("CSP", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("CY", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("P", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC1", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC2", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("CT1", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NCOld", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC1Old", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC2Old", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("CT1Old", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CG")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As SchoolGroupsRow
            Get
                Return CType(Me.Rows(index), SchoolGroupsRow)
            End Get
        End Property

        Public ReadOnly Property CGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CG")
            End Get
        End Property

        Public ReadOnly Property GNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("GN")
            End Get
        End Property

        Public ReadOnly Property TOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TOG")
            End Get
        End Property

        Public ReadOnly Property CSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CSP")
            End Get
        End Property

        Public ReadOnly Property CYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CY")
            End Get
        End Property

        Public ReadOnly Property PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("P")
            End Get
        End Property

        Public ReadOnly Property NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC")
            End Get
        End Property

        Public ReadOnly Property NC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC1")
            End Get
        End Property

        Public ReadOnly Property NC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC2")
            End Get
        End Property

        Public ReadOnly Property CT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT1")
            End Get
        End Property

        Public Function NewSchoolGroupsRow() As SchoolGroupsRow
            Return CType(Me.NewRow(), SchoolGroupsRow)
        End Function

        Public Function FindByCG(ByVal CG As Integer) As SchoolGroupsRow
            Return CType(Me.Rows.Find(New Object() {CG}), SchoolGroupsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchoolGroupsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchoolGroupsRow)
        End Function
    End Class

    Partial Public Class SchoolGroupsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CG() As Integer
            Get
                Return CType(Me("CG"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CG") = value
            End Set
        End Property

        Public Property GN() As String
            Get
                Return CType(Me("GN"), String)
            End Get
            Set(ByVal value As String)
                Me("GN") = value
            End Set
        End Property

        Public Function IsGNNull() As Boolean
            Return Me.IsNull("GN")
        End Function

        Public Property GNOld() As String
            Get
                Return CType(Me("GNOld"), String)
            End Get
            Set(ByVal value As String)
                Me("GNOld") = value
            End Set
        End Property

        Public Property Nick() As String
            Get
                Return CType(Me("Nick"), String)
            End Get
            Set(ByVal value As String)
                Me("Nick") = value
            End Set
        End Property

        Public Function IsNickNull() As Boolean
            Return Me.IsNull("Nick")
        End Function

        Public Property NickOld() As String
            Get
                Return CType(Me("NickOld"), String)
            End Get
            Set(ByVal value As String)
                Me("NickOld") = value
            End Set
        End Property

        Public Property TOG() As Integer
            Get
                Return CType(Me("TOG"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TOG") = value
            End Set
        End Property

        Public Property CSP() As Integer
            Get
                Return CType(Me("CSP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CSP") = value
            End Set
        End Property

        Public Property CY() As Integer
            Get
                Return CType(Me("CY"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CY") = value
            End Set
        End Property

        Public Property P() As Integer
            Get
                Return CType(Me("P"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("P") = value
            End Set
        End Property

        Public Property NC() As Integer
            Get
                Return CType(Me("NC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC") = value
            End Set
        End Property

        Public Property NC1() As Integer
            Get
                Return CType(Me("NC1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC1") = value
            End Set
        End Property

        Public Property NC2() As Integer
            Get
                Return CType(Me("NC2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC2") = value
            End Set
        End Property

        Public Property CT1() As Integer
            Get
                Return CType(Me("CT1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1") = value
            End Set
        End Property

        Public Property NCOld() As Integer
            Get
                Return CType(Me("NCOld"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NCOld") = value
            End Set
        End Property

        Public Property NC1Old() As Integer
            Get
                Return CType(Me("NC1Old"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC1Old") = value
            End Set
        End Property

        Public Property NC2Old() As Integer
            Get
                Return CType(Me("NC2Old"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC2Old") = value
            End Set
        End Property

        Public Property CT1Old() As Integer
            Get
                Return CType(Me("CT1Old"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1Old") = value
            End Set
        End Property
    End Class

    Partial Public Class schoolGroupnosDataTable
        Inherits Global.System.Data.TypedTableBase(Of schoolGroupnosRow)

        Public Sub New()
            Me.TableName = "schoolGroupnos"
            With Me.Columns.Add("CG", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("NC", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC1", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC2", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As schoolGroupnosRow
            Get
                Return CType(Me.Rows(index), schoolGroupnosRow)
            End Get
        End Property

        Public ReadOnly Property CGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CG")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Public ReadOnly Property NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC")
            End Get
        End Property

        Public ReadOnly Property NC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC1")
            End Get
        End Property

        Public ReadOnly Property NC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC2")
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New schoolGroupnosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(schoolGroupnosRow)
        End Function
    End Class

    Partial Public Class schoolGroupnosRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CG() As Integer
            Get
                Return CType(Me("CG"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CG") = value
            End Set
        End Property

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Property NC() As Integer
            Get
                Return CType(Me("NC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC") = value
            End Set
        End Property

        Public Property NC1() As Integer
            Get
                Return CType(Me("NC1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC1") = value
            End Set
        End Property

        Public Property NC2() As Integer
            Get
                Return CType(Me("NC2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC2") = value
            End Set
        End Property
    End Class

    Partial Public Class KlRukDataTable
        Inherits Global.System.Data.TypedTableBase(Of KlRukRow)

        Public Sub New()
            Me.TableName = "KlRuk"
            With Me.Columns.Add("CT1", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CG", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As KlRukRow
            Get
                Return CType(Me.Rows(index), KlRukRow)
            End Get
        End Property

        Public ReadOnly Property CT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT1")
            End Get
        End Property

        Public ReadOnly Property CGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CG")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KlRukRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KlRukRow)
        End Function
    End Class

    Partial Public Class KlRukRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CT1() As Integer
            Get
                Return CType(Me("CT1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1") = value
            End Set
        End Property

        Public Property CG() As Integer
            Get
                Return CType(Me("CG"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CG") = value
            End Set
        End Property

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property
    End Class

    Partial Public Class Tarif1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Tarif1Row)

        Public Sub New()
            Me.TableName = "Tarif1"
            With Me.Columns.Add("CT1", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("FIO", GetType(String))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOff", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("UseIt", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            With Me.Columns.Add("FIOOld", GetType(String))
            End With
            With Me.Columns.Add("DayOnOld", GetType(Date))
            End With
            With Me.Columns.Add("DayOffOld", GetType(Date))
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CT1")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Tarif1Row
            Get
                Return CType(Me.Rows(index), Tarif1Row)
            End Get
        End Property

        Public ReadOnly Property CT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT1")
            End Get
        End Property

        Public ReadOnly Property FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("FIO")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Public ReadOnly Property DayOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOff")
            End Get
        End Property

        Public ReadOnly Property UseItColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("UseIt")
            End Get
        End Property

        Public Function NewTarif1Row() As Tarif1Row
            Return CType(Me.NewRow(), Tarif1Row)
        End Function

        Public Function FindByCT1(ByVal CT1 As Integer) As Tarif1Row
            Return CType(Me.Rows.Find(New Object() {CT1}), Tarif1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tarif1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tarif1Row)
        End Function
    End Class

    Partial Public Class Tarif1Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CT1() As Integer
            Get
                Return CType(Me("CT1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1") = value
            End Set
        End Property

        Public Property FIO() As String
            Get
                Return CType(Me("FIO"), String)
            End Get
            Set(ByVal value As String)
                Me("FIO") = value
            End Set
        End Property

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Property DayOff() As Date
            Get
                Return CType(Me("DayOff"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOff") = value
            End Set
        End Property

        Public Property UseIt() As Integer
            Get
                Return CType(Me("UseIt"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("UseIt") = value
            End Set
        End Property

        Public Property FIOOld() As String
            Get
                Return CType(Me("FIOOld"), String)
            End Get
            Set(ByVal value As String)
                Me("FIOOld") = value
            End Set
        End Property

        Public Function IsFIOOldNull() As Boolean
            Return Me.IsNull("FIOOld")
        End Function

        Public Property DayOnOld() As Date
            Get
                Return CType(Me("DayOnOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOnOld") = value
            End Set
        End Property

        Public Property DayOffOld() As Date
            Get
                Return CType(Me("DayOffOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOffOld") = value
            End Set
        End Property
    End Class

    Partial Public Class ListOfTeachersDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListOfTeachersRow)

        Public Sub New()
            Me.TableName = "ListOfTeachers"
            With Me.Columns.Add("CT1", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("FIO", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CT1")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As ListOfTeachersRow
            Get
                Return CType(Me.Rows(index), ListOfTeachersRow)
            End Get
        End Property

        Public ReadOnly Property CT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT1")
            End Get
        End Property

        Public ReadOnly Property FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("FIO")
            End Get
        End Property

        Public Function FindByCT1(ByVal CT1 As Integer) As ListOfTeachersRow
            Return CType(Me.Rows.Find(New Object() {CT1}), ListOfTeachersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListOfTeachersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListOfTeachersRow)
        End Function
    End Class

    Partial Public Class ListOfTeachersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CT1() As Integer
            Get
                Return CType(Me("CT1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1") = value
            End Set
        End Property

        Public Property FIO() As String
            Get
                Return CType(Me("FIO"), String)
            End Get
            Set(ByVal value As String)
                Me("FIO") = value
            End Set
        End Property
    End Class

    Partial Public Class SchoolPartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolPartsRow)

        Public Sub New()
            Me.TableName = "SchoolParts"
            With Me.Columns.Add("CSP", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("FullName", GetType(String))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("ShortName", GetType(String))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("FullNameOld", GetType(String))
            End With
            With Me.Columns.Add("ShortNameOld", GetType(String))
            End With
            With Me.Columns.Add("R", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("G", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("B", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("RGB", GetType(String))
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CSP")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As SchoolPartsRow
            Get
                Return CType(Me.Rows(index), SchoolPartsRow)
            End Get
        End Property

        Public ReadOnly Property CSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CSP")
            End Get
        End Property

        Public ReadOnly Property GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("G")
            End Get
        End Property

        Public ReadOnly Property BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("B")
            End Get
        End Property

        Public Function NewSchoolPartsRow() As SchoolPartsRow
            Return CType(Me.NewRow(), SchoolPartsRow)
        End Function

        Public Function FindByCSP(ByVal CSP As Integer) As SchoolPartsRow
            Return CType(Me.Rows.Find(New Object() {CSP}), SchoolPartsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchoolPartsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchoolPartsRow)
        End Function
    End Class

    Partial Public Class SchoolPartsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CSP() As Integer
            Get
                Return CType(Me("CSP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CSP") = value
            End Set
        End Property

        Public Property FullName() As String
            Get
                Return CType(Me("FullName"), String)
            End Get
            Set(ByVal value As String)
                Me("FullName") = value
            End Set
        End Property

        Public Property ShortName() As String
            Get
                Return CType(Me("ShortName"), String)
            End Get
            Set(ByVal value As String)
                Me("ShortName") = value
            End Set
        End Property

        Public Property FullNameOld() As String
            Get
                Return CType(Me("FullNameOld"), String)
            End Get
            Set(ByVal value As String)
                Me("FullNameOld") = value
            End Set
        End Property

        Public Property ShortNameOld() As String
            Get
                Return CType(Me("ShortNameOld"), String)
            End Get
            Set(ByVal value As String)
                Me("ShortNameOld") = value
            End Set
        End Property

        Public Property R() As Integer
            Get
                Return CType(Me("R"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("R") = value
            End Set
        End Property

        Public Property G() As Integer
            Get
                Return CType(Me("G"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("G") = value
            End Set
        End Property

        Public Property B() As Integer
            Get
                Return CType(Me("B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("B") = value
            End Set
        End Property

        Public Property RGB() As String
            Get
                Return CType(Me("RGB"), String)
            End Get
            Set(ByVal value As String)
                Me("RGB") = value
            End Set
        End Property
    End Class

    Partial Public Class SPForSGDataTable
        Inherits Global.System.Data.TypedTableBase(Of SPForSGRow)

        Public Sub New()
            Me.TableName = "SPForSG"
            With Me.Columns.Add("CSP", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("ShortName", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CSP")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As SPForSGRow
            Get
                Return CType(Me.Rows(index), SPForSGRow)
            End Get
        End Property

        Public ReadOnly Property CSPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CSP")
            End Get
        End Property

        Public Function FindByCSP(ByVal CSP As Integer) As SPForSGRow
            Return CType(Me.Rows.Find(New Object() {CSP}), SPForSGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SPForSGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SPForSGRow)
        End Function
    End Class

    Partial Public Class SPForSGRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CSP() As Integer
            Get
                Return CType(Me("CSP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CSP") = value
            End Set
        End Property

        Public Property ShortName() As String
            Get
                Return CType(Me("ShortName"), String)
            End Get
            Set(ByVal value As String)
                Me("ShortName") = value
            End Set
        End Property
    End Class

    Partial Public Class ParallelesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParallelesRow)

        Public Sub New()
            Me.TableName = "Paralleles"
            With Me.Columns.Add("CP", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("ParText", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CP")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As ParallelesRow
            Get
                Return CType(Me.Rows(index), ParallelesRow)
            End Get
        End Property

        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CP")
            End Get
        End Property

        Public Function FindByCP(ByVal CP As Integer) As ParallelesRow
            Return CType(Me.Rows.Find(New Object() {CP}), ParallelesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParallelesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParallelesRow)
        End Function
    End Class

    Partial Public Class ParallelesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CP() As Integer
            Get
                Return CType(Me("CP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CP") = value
            End Set
        End Property

        Public Property ParText() As String
            Get
                Return CType(Me("ParText"), String)
            End Get
            Set(ByVal value As String)
                Me("ParText") = value
            End Set
        End Property
    End Class

    Partial Public Class InterfaceFlagDataTable
        Inherits Global.System.Data.TypedTableBase(Of InterfaceFlagRow)

        Public Sub New()
            Me.TableName = "InterfaceFlag"
            With Me.Columns.Add("CodeValue", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("ValueText", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CodeValue")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As InterfaceFlagRow
            Get
                Return CType(Me.Rows(index), InterfaceFlagRow)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterfaceFlagRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterfaceFlagRow)
        End Function
    End Class

    Partial Public Class InterfaceFlagRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CodeValue() As Integer
            Get
                Return CType(Me("CodeValue"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CodeValue") = value
            End Set
        End Property

        Public Property ValueText() As String
            Get
                Return CType(Me("ValueText"), String)
            End Get
            Set(ByVal value As String)
                Me("ValueText") = value
            End Set
        End Property
    End Class

    Partial Public Class InterfaceFlag1DataTable
        Inherits Global.System.Data.TypedTableBase(Of InterfaceFlag1Row)

        Public Sub New()
            Me.TableName = "InterfaceFlag1"
            With Me.Columns.Add("CodeValue", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("ValueText", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CodeValue")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As InterfaceFlag1Row
            Get
                Return CType(Me.Rows(index), InterfaceFlag1Row)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterfaceFlag1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterfaceFlag1Row)
        End Function
    End Class

    Partial Public Class InterfaceFlag1Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CodeValue() As Integer
            Get
                Return CType(Me("CodeValue"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CodeValue") = value
            End Set
        End Property

        Public Property ValueText() As String
            Get
                Return CType(Me("ValueText"), String)
            End Get
            Set(ByVal value As String)
                Me("ValueText") = value
            End Set
        End Property
    End Class

    Partial Public Class PR1SubjectDataTable
        Inherits Global.System.Data.TypedTableBase(Of PR1SubjectRow)

        Public Sub New()
            Me.TableName = "PR1Subject"
            With Me.Columns.Add("PR1", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("PR1Name", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("PR1")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As PR1SubjectRow
            Get
                Return CType(Me.Rows(index), PR1SubjectRow)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PR1SubjectRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PR1SubjectRow)
        End Function
    End Class

    Partial Public Class PR1SubjectRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property PR1() As Integer
            Get
                Return CType(Me("PR1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PR1") = value
            End Set
        End Property

        Public Property PR1Name() As String
            Get
                Return CType(Me("PR1Name"), String)
            End Get
            Set(ByVal value As String)
                Me("PR1Name") = value
            End Set
        End Property
    End Class

    Partial Public Class PR5SubjectDataTable
        Inherits Global.System.Data.TypedTableBase(Of PR5SubjectRow)

        Public Sub New()
            Me.TableName = "PR5Subject"
            With Me.Columns.Add("PR5", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("PR5Name", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("PR5")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As PR5SubjectRow
            Get
                Return CType(Me.Rows(index), PR5SubjectRow)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PR5SubjectRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PR5SubjectRow)
        End Function
    End Class

    Partial Public Class PR5SubjectRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property PR5() As Integer
            Get
                Return CType(Me("PR5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PR5") = value
            End Set
        End Property

        Public Property PR5Name() As String
            Get
                Return CType(Me("PR5Name"), String)
            End Get
            Set(ByVal value As String)
                Me("PR5Name") = value
            End Set
        End Property
    End Class

    Partial Public Class PR10SubjectDataTable
        Inherits Global.System.Data.TypedTableBase(Of PR10SubjectRow)

        Public Sub New()
            Me.TableName = "PR10Subject"
            With Me.Columns.Add("PR10", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("PR10Name", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("PR10")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As PR10SubjectRow
            Get
                Return CType(Me.Rows(index), PR10SubjectRow)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PR10SubjectRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PR10SubjectRow)
        End Function
    End Class

    Partial Public Class PR10SubjectRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property PR10() As Integer
            Get
                Return CType(Me("PR10"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PR10") = value
            End Set
        End Property

        Public Property PR10Name() As String
            Get
                Return CType(Me("PR10Name"), String)
            End Get
            Set(ByVal value As String)
                Me("PR10Name") = value
            End Set
        End Property
    End Class

    Partial Public Class DefaultCurDataTable
        Inherits Global.System.Data.TypedTableBase(Of DefaultCurRow)

        Public Sub New()
            Me.TableName = "DefaultCur"
            With Me.Columns.Add("CP", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("Pri", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("KL1", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL2", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL3", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL4", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL5", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL6", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL7", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL8", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL9", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL10", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("KL11", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("PR1", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(300, Integer)
            End With
            With Me.Columns.Add("PR5", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(300, Integer)
            End With
            With Me.Columns.Add("PR10", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(300, Integer)
            End With
            With Me.Columns.Add("PartOfCur", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            With Me.Columns.Add("H_S_Flag", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            With Me.Columns.Add("IsNewSubject", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            With Me.Columns.Add("OLDPri", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("OLD1", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD2", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD3", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD4", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD5", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD6", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD7", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD8", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD9", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD10", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("OLD11", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CP")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As DefaultCurRow
            Get
                Return CType(Me.Rows(index), DefaultCurRow)
            End Get
        End Property

        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CP")
            End Get
        End Property

        Public ReadOnly Property PartOfCurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PartOfCur")
            End Get
        End Property

        Public ReadOnly Property H_S_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("H_S_Flag")
            End Get
        End Property

        Public Function NewDefaultCurRow() As DefaultCurRow
            Return CType(Me.NewRow(), DefaultCurRow)
        End Function

        Public Function FindByCP(ByVal CP As Integer) As DefaultCurRow
            Return CType(Me.Rows.Find(New Object() {CP}), DefaultCurRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DefaultCurRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DefaultCurRow)
        End Function
    End Class

    Partial Public Class DefaultCurRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CP() As Integer
            Get
                Return CType(Me("CP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CP") = value
            End Set
        End Property

        Public Property Pri() As Integer
            Get
                Return CType(Me("Pri"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Pri") = value
            End Set
        End Property

        Public Property KL1() As Single
            Get
                Return CType(Me("KL1"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL1") = value
            End Set
        End Property

        Public Property KL2() As Single
            Get
                Return CType(Me("KL2"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL2") = value
            End Set
        End Property

        Public Property KL3() As Single
            Get
                Return CType(Me("KL3"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL3") = value
            End Set
        End Property

        Public Property KL4() As Single
            Get
                Return CType(Me("KL4"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL4") = value
            End Set
        End Property

        Public Property KL5() As Single
            Get
                Return CType(Me("KL5"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL5") = value
            End Set
        End Property

        Public Property KL6() As Single
            Get
                Return CType(Me("KL6"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL6") = value
            End Set
        End Property

        Public Property KL7() As Single
            Get
                Return CType(Me("KL7"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL7") = value
            End Set
        End Property

        Public Property KL8() As Single
            Get
                Return CType(Me("KL8"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL8") = value
            End Set
        End Property

        Public Property KL9() As Single
            Get
                Return CType(Me("KL9"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL9") = value
            End Set
        End Property

        Public Property KL10() As Single
            Get
                Return CType(Me("KL10"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL10") = value
            End Set
        End Property

        Public Property KL11() As Single
            Get
                Return CType(Me("KL11"), Single)
            End Get
            Set(ByVal value As Single)
                Me("KL11") = value
            End Set
        End Property

        Public Property PR1() As Integer
            Get
                Return CType(Me("PR1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PR1") = value
            End Set
        End Property

        Public Property PR5() As Integer
            Get
                Return CType(Me("PR5"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PR5") = value
            End Set
        End Property

        Public Property PR10() As Integer
            Get
                Return CType(Me("PR10"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PR10") = value
            End Set
        End Property

        Public Property PartOfCur() As Integer
            Get
                Return CType(Me("PartOfCur"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PartOfCur") = value
            End Set
        End Property

        Public Property H_S_Flag() As Integer
            Get
                Return CType(Me("H_S_Flag"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("H_S_Flag") = value
            End Set
        End Property

        Public Property IsNewSubject() As Integer
            Get
                Return CType(Me("IsNewSubject"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("IsNewSubject") = value
            End Set
        End Property

        Public Property OLDPri() As Integer
            Get
                Return CType(Me("OLDPri"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("OLDPri") = value
            End Set
        End Property

        Public Property OLD1() As Single
            Get
                Return CType(Me("OLD1"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD1") = value
            End Set
        End Property

        Public Property OLD2() As Single
            Get
                Return CType(Me("OLD2"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD2") = value
            End Set
        End Property

        Public Property OLD3() As Single
            Get
                Return CType(Me("OLD3"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD3") = value
            End Set
        End Property

        Public Property OLD4() As Single
            Get
                Return CType(Me("OLD4"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD4") = value
            End Set
        End Property

        Public Property OLD5() As Single
            Get
                Return CType(Me("OLD5"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD5") = value
            End Set
        End Property

        Public Property OLD6() As Single
            Get
                Return CType(Me("OLD6"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD6") = value
            End Set
        End Property

        Public Property OLD7() As Single
            Get
                Return CType(Me("OLD7"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD7") = value
            End Set
        End Property

        Public Property OLD8() As Single
            Get
                Return CType(Me("OLD8"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD8") = value
            End Set
        End Property

        Public Property OLD9() As Single
            Get
                Return CType(Me("OLD9"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD9") = value
            End Set
        End Property

        Public Property OLD10() As Single
            Get
                Return CType(Me("OLD10"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD10") = value
            End Set
        End Property

        Public Property OLD11() As Single
            Get
                Return CType(Me("OLD11"), Single)
            End Get
            Set(ByVal value As Single)
                Me("OLD11") = value
            End Set
        End Property
    End Class

    Partial Public Class FamiliesKeyDataTable
        Inherits Global.System.Data.TypedTableBase(Of FamiliesKeyRow)

        Public Sub New()
            Me.TableName = "FamiliesKey"
            With Me.Columns.Add("CF", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("CS", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CY", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("IsDeleted", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CF")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As FamiliesKeyRow
            Get
                Return CType(Me.Rows(index), FamiliesKeyRow)
            End Get
        End Property

        Public ReadOnly Property CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CF")
            End Get
        End Property

        Public ReadOnly Property CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CS")
            End Get
        End Property

        Public ReadOnly Property CYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CY")
            End Get
        End Property

        Public ReadOnly Property IsDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("IsDeleted")
            End Get
        End Property

        Public Function NewFamiliesKeyRow() As FamiliesKeyRow
            Return CType(Me.NewRow(), FamiliesKeyRow)
        End Function

        Public Function FindByCF(ByVal CF As Integer) As FamiliesKeyRow
            Return CType(Me.Rows.Find(New Object() {CF}), FamiliesKeyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamiliesKeyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamiliesKeyRow)
        End Function
    End Class

    Partial Public Class FamiliesKeyRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CF() As Integer
            Get
                Return CType(Me("CF"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CF") = value
            End Set
        End Property

        Public Property CS() As Integer
            Get
                Return CType(Me("CS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CS") = value
            End Set
        End Property

        Public Property CY() As Integer
            Get
                Return CType(Me("CY"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CY") = value
            End Set
        End Property

        Public Property IsDeleted() As Integer
            Get
                Return CType(Me("IsDeleted"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("IsDeleted") = value
            End Set
        End Property
    End Class

    Partial Public Class FamiliesDataTable
        Inherits Global.System.Data.TypedTableBase(Of FamiliesRow)

        Public Sub New()
            Me.TableName = "Families"
            With Me.Columns.Add("CF", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CG", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("IsDeleted", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As FamiliesRow
            Get
                Return CType(Me.Rows(index), FamiliesRow)
            End Get
        End Property

        Public ReadOnly Property CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CF")
            End Get
        End Property

        Public ReadOnly Property CGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CG")
            End Get
        End Property

        Public ReadOnly Property IsDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("IsDeleted")
            End Get
        End Property

        Public Function NewFamiliesRow() As FamiliesRow
            Return CType(Me.NewRow(), FamiliesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamiliesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamiliesRow)
        End Function
    End Class

    Partial Public Class FamiliesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CF() As Integer
            Get
                Return CType(Me("CF"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CF") = value
            End Set
        End Property

        Public Property CG() As Integer
            Get
                Return CType(Me("CG"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CG") = value
            End Set
        End Property

        Public Property IsDeleted() As Integer
            Get
                Return CType(Me("IsDeleted"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("IsDeleted") = value
            End Set
        End Property

        Public ReadOnly Property FamiliesKeyRow() As FamiliesKeyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FamiliesKey_Families")), FamiliesKeyRow)
            End Get
        End Property
    End Class

    Partial Public Class FamilyTimesheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of FamilyTimesheetRow)

        Public Sub New()
            Me.TableName = "FamilyTimesheet"
            With Me.Columns.Add("CT2", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("CF", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CP", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("W", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(100, Integer)
            End With
            With Me.Columns.Add("X", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("Y", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("IsDeleted", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CT2")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As FamilyTimesheetRow
            Get
                Return CType(Me.Rows(index), FamilyTimesheetRow)
            End Get
        End Property

        Public ReadOnly Property CT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT2")
            End Get
        End Property

        Public ReadOnly Property CFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CF")
            End Get
        End Property

        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CP")
            End Get
        End Property

        Public ReadOnly Property WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("W")
            End Get
        End Property

        Public ReadOnly Property XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("X")
            End Get
        End Property

        Public ReadOnly Property YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Y")
            End Get
        End Property

        Public ReadOnly Property IsDeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("IsDeleted")
            End Get
        End Property

        Public Function NewFamilyTimesheetRow() As FamilyTimesheetRow
            Return CType(Me.NewRow(), FamilyTimesheetRow)
        End Function

        Public Function FindByCT2(ByVal CT2 As Integer) As FamilyTimesheetRow
            Return CType(Me.Rows.Find(New Object() {CT2}), FamilyTimesheetRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FamilyTimesheetRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FamilyTimesheetRow)
        End Function
    End Class

    Partial Public Class FamilyTimesheetRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CT2() As Integer
            Get
                Return CType(Me("CT2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT2") = value
            End Set
        End Property

        Public Property CF() As Integer
            Get
                Return CType(Me("CF"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CF") = value
            End Set
        End Property

        Public Property CP() As Integer
            Get
                Return CType(Me("CP"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CP") = value
            End Set
        End Property

        Public Property W() As Integer
            Get
                Return CType(Me("W"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("W") = value
            End Set
        End Property

        Public Property X() As Integer
            Get
                Return CType(Me("X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("X") = value
            End Set
        End Property

        Public Property Y() As Integer
            Get
                Return CType(Me("Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Y") = value
            End Set
        End Property

        Public Property IsDeleted() As Integer
            Get
                Return CType(Me("IsDeleted"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("IsDeleted") = value
            End Set
        End Property

        Public ReadOnly Property FamiliesKeyRow() As FamiliesKeyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FamiliesKey_FamilyTimesheet")), FamiliesKeyRow)
            End Get
        End Property
    End Class

    Partial Public Class Family_HDataTable
        Inherits Global.System.Data.TypedTableBase(Of Family_HRow)

        Public Sub New()
            Me.TableName = "Family_H"
            With Me.Columns.Add("CFH", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("CT2", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("H", GetType(Single))
                .AllowDBNull = False
                .DefaultValue = CType(0, Single)
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOff", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOnOld", GetType(Date))
            End With
            With Me.Columns.Add("DayOffOld", GetType(Date))
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CFH")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Family_HRow
            Get
                Return CType(Me.Rows(index), Family_HRow)
            End Get
        End Property

        Public ReadOnly Property CFHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CFH")
            End Get
        End Property

        Public ReadOnly Property CT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT2")
            End Get
        End Property

        Public ReadOnly Property HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("H")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Public ReadOnly Property DayOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOff")
            End Get
        End Property

        Public Function NewFamily_HRow() As Family_HRow
            Return CType(Me.NewRow(), Family_HRow)
        End Function

        Public Function FindByCFH(ByVal CFH As Integer) As Family_HRow
            Return CType(Me.Rows.Find(New Object() {CFH}), Family_HRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Family_HRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Family_HRow)
        End Function
    End Class

    Partial Public Class Family_HRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CFH() As Integer
            Get
                Return CType(Me("CFH"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CFH") = value
            End Set
        End Property

        Public Property CT2() As Integer
            Get
                Return CType(Me("CT2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT2") = value
            End Set
        End Property

        Public Property H() As Single
            Get
                Return CType(Me("H"), Single)
            End Get
            Set(ByVal value As Single)
                Me("H") = value
            End Set
        End Property

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Property DayOff() As Date
            Get
                Return CType(Me("DayOff"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOff") = value
            End Set
        End Property

        Public Property DayOnOld() As Date
            Get
                Return CType(Me("DayOnOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOnOld") = value
            End Set
        End Property

        Public Property DayOffOld() As Date
            Get
                Return CType(Me("DayOffOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOffOld") = value
            End Set
        End Property

        Public ReadOnly Property FamilyTimesheetRow() As FamilyTimesheetRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FamilyTimesheet_Family_H")), FamilyTimesheetRow)
            End Get
        End Property
    End Class

    Partial Public Class family_ct1DataTable
        Inherits Global.System.Data.TypedTableBase(Of family_ct1Row)

        Public Sub New()
            Me.TableName = "family_ct1"
            With Me.Columns.Add("CF1", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("CT2", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CT1", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOff", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOnOld", GetType(Date))
            End With
            With Me.Columns.Add("DayOffOld", GetType(Date))
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CF1")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As family_ct1Row
            Get
                Return CType(Me.Rows(index), family_ct1Row)
            End Get
        End Property

        Public ReadOnly Property CF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CF1")
            End Get
        End Property

        Public ReadOnly Property CT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT2")
            End Get
        End Property

        Public ReadOnly Property CT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT1")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Public ReadOnly Property DayOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOff")
            End Get
        End Property

        Public Function Newfamily_ct1Row() As family_ct1Row
            Return CType(Me.NewRow(), family_ct1Row)
        End Function

        Public Function FindByCF1(ByVal CF1 As Integer) As family_ct1Row
            Return CType(Me.Rows.Find(New Object() {CF1}), family_ct1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New family_ct1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(family_ct1Row)
        End Function
    End Class

    Partial Public Class family_ct1Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CF1() As Integer
            Get
                Return CType(Me("CF1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CF1") = value
            End Set
        End Property

        Public Property CT2() As Integer
            Get
                Return CType(Me("CT2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT2") = value
            End Set
        End Property

        Public Property CT1() As Integer
            Get
                Return CType(Me("CT1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1") = value
            End Set
        End Property

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Property DayOff() As Date
            Get
                Return CType(Me("DayOff"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOff") = value
            End Set
        End Property

        Public Property DayOnOld() As Date
            Get
                Return CType(Me("DayOnOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOnOld") = value
            End Set
        End Property

        Public Property DayOffOld() As Date
            Get
                Return CType(Me("DayOffOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOffOld") = value
            End Set
        End Property

        Public ReadOnly Property FamilyTimesheetRow() As FamilyTimesheetRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FamilyTimesheet_family_ct1")), FamilyTimesheetRow)
            End Get
        End Property
    End Class

    Partial Public Class family_ncDataTable
        Inherits Global.System.Data.TypedTableBase(Of family_ncRow)

        Public Sub New()
            Me.TableName = "family_nc"
            With Me.Columns.Add("CFN", GetType(Integer))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = -123456789
                .AutoIncrementStep = -1
            End With
            With Me.Columns.Add("CT2", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("NC", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC1", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC2", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOff", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOnOld", GetType(Date))
            End With
            With Me.Columns.Add("DayOffOld", GetType(Date))
            End With
            With Me.Columns.Add("NCOld", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC1Old", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("NC2Old", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CFN")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As family_ncRow
            Get
                Return CType(Me.Rows(index), family_ncRow)
            End Get
        End Property

        Public ReadOnly Property CFNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CFN")
            End Get
        End Property

        Public ReadOnly Property CT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT2")
            End Get
        End Property

        Public ReadOnly Property NCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC")
            End Get
        End Property

        Public ReadOnly Property NC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC1")
            End Get
        End Property

        Public ReadOnly Property NC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NC2")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Public ReadOnly Property DayOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOff")
            End Get
        End Property

        Public Function Newfamily_ncRow() As family_ncRow
            Return CType(Me.NewRow(), family_ncRow)
        End Function

        Public Function FindByCFN(ByVal CFN As Integer) As family_ncRow
            Return CType(Me.Rows.Find(New Object() {CFN}), family_ncRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New family_ncRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(family_ncRow)
        End Function
    End Class

    Partial Public Class family_ncRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CFN() As Integer
            Get
                Return CType(Me("CFN"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CFN") = value
            End Set
        End Property

        Public Property CT2() As Integer
            Get
                Return CType(Me("CT2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT2") = value
            End Set
        End Property

        Public Property NC() As Integer
            Get
                Return CType(Me("NC"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC") = value
            End Set
        End Property

        Public Property NC1() As Integer
            Get
                Return CType(Me("NC1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC1") = value
            End Set
        End Property

        Public Property NC2() As Integer
            Get
                Return CType(Me("NC2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC2") = value
            End Set
        End Property

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Property DayOff() As Date
            Get
                Return CType(Me("DayOff"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOff") = value
            End Set
        End Property

        Public Property DayOnOld() As Date
            Get
                Return CType(Me("DayOnOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOnOld") = value
            End Set
        End Property

        Public Property DayOffOld() As Date
            Get
                Return CType(Me("DayOffOld"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOffOld") = value
            End Set
        End Property

        Public Property NCOld() As Integer
            Get
                Return CType(Me("NCOld"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NCOld") = value
            End Set
        End Property

        Public Property NC1Old() As Integer
            Get
                Return CType(Me("NC1Old"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC1Old") = value
            End Set
        End Property

        Public Property NC2Old() As Integer
            Get
                Return CType(Me("NC2Old"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NC2Old") = value
            End Set
        End Property
    End Class

    Partial Public Class TimeSheetTeacher1DataTable
        Inherits Global.System.Data.TypedTableBase(Of TimeSheetTeacher1Row)

        Public Sub New()
            Me.TableName = "TimeSheetTeacher1"
            With Me.Columns.Add("CPS", GetType(String))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("GroupsDescription", GetType(String))
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CPS")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As TimeSheetTeacher1Row
            Get
                Return CType(Me.Rows(index), TimeSheetTeacher1Row)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TimeSheetTeacher1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TimeSheetTeacher1Row)
        End Function
    End Class

    Partial Public Class TimeSheetTeacher1Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CPS() As String
            Get
                Return CType(Me("CPS"), String)
            End Get
            Set(ByVal value As String)
                Me("CPS") = value
            End Set
        End Property

        Public Property GroupsDescription() As String
            Get
                Return CType(Me("GroupsDescription"), String)
            End Get
            Set(ByVal value As String)
                Me("GroupsDescription") = value
            End Set
        End Property
    End Class

    Partial Public Class TimeSheetTeacher2DataTable
        Inherits Global.System.Data.TypedTableBase(Of TimeSheetTeacher2Row)

        Public Sub New()
            Me.TableName = "TimeSheetTeacher2"
            With Me.Columns.Add("CPS", GetType(String))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CT1", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("FIO", GetType(String))
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("DayOff", GetType(Date))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CF1S", GetType(String))
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As TimeSheetTeacher2Row
            Get
                Return CType(Me.Rows(index), TimeSheetTeacher2Row)
            End Get
        End Property

        Public ReadOnly Property CT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CT1")
            End Get
        End Property

        Public ReadOnly Property FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("FIO")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Public ReadOnly Property DayOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOff")
            End Get
        End Property

        Public ReadOnly Property CF1SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CF1S")
            End Get
        End Property

        Public Function NewTimeSheetTeacher2Row() As TimeSheetTeacher2Row
            Return CType(Me.NewRow(), TimeSheetTeacher2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TimeSheetTeacher2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TimeSheetTeacher2Row)
        End Function
    End Class

    Partial Public Class TimeSheetTeacher2Row
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CPS() As String
            Get
                Return CType(Me("CPS"), String)
            End Get
            Set(ByVal value As String)
                Me("CPS") = value
            End Set
        End Property

        Public Property CT1() As Integer
            Get
                Return CType(Me("CT1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CT1") = value
            End Set
        End Property

        Public Property FIO() As String
            Get
                Return CType(Me("FIO"), String)
            End Get
            Set(ByVal value As String)
                Me("FIO") = value
            End Set
        End Property

        Public Function IsFIONull() As Boolean
            Return Me.IsNull("FIO")
        End Function

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Property DayOff() As Date
            Get
                Return CType(Me("DayOff"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOff") = value
            End Set
        End Property

        Public Property CF1S() As String
            Get
                Return CType(Me("CF1S"), String)
            End Get
            Set(ByVal value As String)
                Me("CF1S") = value
            End Set
        End Property
    End Class

    Partial Public Class NotificationBotDataTable
        Inherits Global.System.Data.TypedTableBase(Of NotificationBotRow)

        Public Sub New()
            Me.TableName = "NotificationBot"
            With Me.Columns.Add("RID", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(0, Integer)
            End With
            With Me.Columns.Add("B", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("BotText", GetType(String))
            End With
            With Me.Columns.Add("V", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            With Me.Columns.Add("OldV", GetType(Integer))
                .AllowDBNull = False
                .DefaultValue = CType(1, Integer)
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("B")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As NotificationBotRow
            Get
                Return CType(Me.Rows(index), NotificationBotRow)
            End Get
        End Property

        Public ReadOnly Property BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("B")
            End Get
        End Property

        Public Function FindByB(ByVal B As Integer) As NotificationBotRow
            Return CType(Me.Rows.Find(New Object() {B}), NotificationBotRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NotificationBotRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NotificationBotRow)
        End Function
    End Class

    Partial Public Class NotificationBotRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property RID() As Integer
            Get
                Return CType(Me("RID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("RID") = value
            End Set
        End Property

        Public Property B() As Integer
            Get
                Return CType(Me("B"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("B") = value
            End Set
        End Property

        Public Property BotText() As String
            Get
                Return CType(Me("BotText"), String)
            End Get
            Set(ByVal value As String)
                Me("BotText") = value
            End Set
        End Property

        Public Property V() As Integer
            Get
                Return CType(Me("V"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("V") = value
            End Set
        End Property

        Public Property OldV() As Integer
            Get
                Return CType(Me("OldV"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("OldV") = value
            End Set
        End Property
    End Class

    Partial Public Class TheShoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of TheShoolRow)

        Public Sub New()
            Me.TableName = "TheShool"
            With Me.Columns.Add("CS", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("UID", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("SchoolName", GetType(String))
            End With
            With Me.Columns.Add("UN", GetType(String))
            End With
            With Me.Columns.Add("ThePass", GetType(String))
            End With
            With Me.Columns.Add("DayOn", GetType(Date))
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As TheShoolRow
            Get
                Return CType(Me.Rows(index), TheShoolRow)
            End Get
        End Property

        Public ReadOnly Property CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CS")
            End Get
        End Property

        Public ReadOnly Property UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("UID")
            End Get
        End Property

        Public ReadOnly Property SchoolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SchoolName")
            End Get
        End Property

        Public ReadOnly Property UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("UN")
            End Get
        End Property

        Public ReadOnly Property ThePassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ThePass")
            End Get
        End Property

        Public ReadOnly Property DayOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DayOn")
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TheShoolRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TheShoolRow)
        End Function
    End Class

    Partial Public Class TheShoolRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CS() As Integer
            Get
                Return CType(Me("CS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CS") = value
            End Set
        End Property

        Public Property UID() As Integer
            Get
                Return CType(Me("UID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("UID") = value
            End Set
        End Property

        Public Property SchoolName() As String
            Get
                Return CType(Me("SchoolName"), String)
            End Get
            Set(ByVal value As String)
                Me("SchoolName") = value
            End Set
        End Property

        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull("SchoolName")
        End Function

        Public Property UN() As String
            Get
                Return CType(Me("UN"), String)
            End Get
            Set(ByVal value As String)
                Me("UN") = value
            End Set
        End Property

        Public Function IsUNNull() As Boolean
            Return Me.IsNull("UN")
        End Function

        Public Property ThePass() As String
            Get
                Return CType(Me("ThePass"), String)
            End Get
            Set(ByVal value As String)
                Me("ThePass") = value
            End Set
        End Property

        Public Function IsThePassNull() As Boolean
            Return Me.IsNull("ThePass")
        End Function

        Public Property DayOn() As Date
            Get
                Return CType(Me("DayOn"), Date)
            End Get
            Set(ByVal value As Date)
                Me("DayOn") = value
            End Set
        End Property

        Public Function IsDayOnNull() As Boolean
            Return Me.IsNull("DayOn")
        End Function
    End Class

    Partial Public Class AllUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of AllUsersRow)

        Public Sub New()
            Me.TableName = "AllUsers"
            With Me.Columns.Add("UID", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("CS", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("UN", GetType(String))
            End With
            With Me.Columns.Add("ThePass", GetType(String))
            End With
            With Me.Columns.Add("SchoolName", GetType(String))
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As AllUsersRow
            Get
                Return CType(Me.Rows(index), AllUsersRow)
            End Get
        End Property

        Public ReadOnly Property UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("UID")
            End Get
        End Property

        Public ReadOnly Property CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CS")
            End Get
        End Property

        Public ReadOnly Property UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("UN")
            End Get
        End Property

        Public ReadOnly Property ThePassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ThePass")
            End Get
        End Property

        Public ReadOnly Property SchoolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SchoolName")
            End Get
        End Property

        Public Function NewAllUsersRow() As AllUsersRow
            Return CType(Me.NewRow(), AllUsersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllUsersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllUsersRow)
        End Function
    End Class

    Partial Public Class AllUsersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property UID() As Integer
            Get
                Return CType(Me("UID"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("UID") = value
            End Set
        End Property

        Public Property CS() As Integer
            Get
                Return CType(Me("CS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CS") = value
            End Set
        End Property

        Public Property UN() As String
            Get
                Return CType(Me("UN"), String)
            End Get
            Set(ByVal value As String)
                Me("UN") = value
            End Set
        End Property

        Public Function IsUNNull() As Boolean
            Return Me.IsNull("UN")
        End Function

        Public Property ThePass() As String
            Get
                Return CType(Me("ThePass"), String)
            End Get
            Set(ByVal value As String)
                Me("ThePass") = value
            End Set
        End Property

        Public Function IsThePassNull() As Boolean
            Return Me.IsNull("ThePass")
        End Function

        Public Property SchoolName() As String
            Get
                Return CType(Me("SchoolName"), String)
            End Get
            Set(ByVal value As String)
                Me("SchoolName") = value
            End Set
        End Property

        Public Function IsSchoolNameNull() As Boolean
            Return Me.IsNull("SchoolName")
        End Function
    End Class

    Partial Public Class AllSchoolsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AllSchoolsRow)

        Public Sub New()
            Me.TableName = "AllSchools"
            With Me.Columns.Add("CS", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("SchoolName", GetType(String))
                .AllowDBNull = False
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("CS")}
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As AllSchoolsRow
            Get
                Return CType(Me.Rows(index), AllSchoolsRow)
            End Get
        End Property

        Public ReadOnly Property CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CS")
            End Get
        End Property

        Public ReadOnly Property SchoolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SchoolName")
            End Get
        End Property

        Public Function NewAllSchoolsRow() As AllSchoolsRow
            Return CType(Me.NewRow(), AllSchoolsRow)
        End Function

        Public Function FindByCS(ByVal CS As Integer) As AllSchoolsRow
            Return CType(Me.Rows.Find(New Object() {CS}), AllSchoolsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllSchoolsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllSchoolsRow)
        End Function
    End Class

    Partial Public Class AllSchoolsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CS() As Integer
            Get
                Return CType(Me("CS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CS") = value
            End Set
        End Property

        Public Property SchoolName() As String
            Get
                Return CType(Me("SchoolName"), String)
            End Get
            Set(ByVal value As String)
                Me("SchoolName") = value
            End Set
        End Property
    End Class

    Partial Public Class SchoolsActivitiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolsActivitiesRow)

        Public Sub New()
            Me.TableName = "SchoolsActivities"
            With Me.Columns.Add("CS", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("Tarif1", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("SchoolGroups", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("Families", GetType(Integer))
                .AllowDBNull = False
            End With
            With Me.Columns.Add("FamilyTimesheet", GetType(Integer))
                .AllowDBNull = False
            End With
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As SchoolsActivitiesRow
            Get
                Return CType(Me.Rows(index), SchoolsActivitiesRow)
            End Get
        End Property

        Public ReadOnly Property CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CS")
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchoolsActivitiesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchoolsActivitiesRow)
        End Function
    End Class

    Partial Public Class SchoolsActivitiesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property CS() As Integer
            Get
                Return CType(Me("CS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CS") = value
            End Set
        End Property

        Public Property Tarif1() As Integer
            Get
                Return CType(Me("Tarif1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Tarif1") = value
            End Set
        End Property

        Public Property SchoolGroups() As Integer
            Get
                Return CType(Me("SchoolGroups"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SchoolGroups") = value
            End Set
        End Property

        Public Property Families() As Integer
            Get
                Return CType(Me("Families"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Families") = value
            End Set
        End Property

        Public Property FamilyTimesheet() As Integer
            Get
                Return CType(Me("FamilyTimesheet"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FamilyTimesheet") = value
            End Set
        End Property
    End Class
End Class
