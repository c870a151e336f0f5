'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AllLists"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AllLists
    Inherits Global.System.Data.DataSet
    
    Private tableSubjects As SubjectsDataTable
    
    Private tableSchoolGroups As SchoolGroupsDataTable
    
    Private tableFamilyGroups As FamilyGroupsDataTable
    
    Private tableTarif1 As Tarif1DataTable
    
    Private tableMetaGroupTeachers As MetaGroupTeachersDataTable
    
    Private tableMetagroupHours As MetagroupHoursDataTable
    
    Private tableMetagroupSubjects As MetagroupSubjectsDataTable
    
    Private tableMetagroupNC As MetagroupNCDataTable
    
    Private tableToSortColumns As ToSortColumnsDataTable
    
    Private tablePersonTimesheet As PersonTimesheetDataTable
    
    Private tableWhichGroupToPut As WhichGroupToPutDataTable
    
    Private tableLicense As LicenseDataTable
    
    Private tableExtraSubjects As ExtraSubjectsDataTable
    
    Private relationFK_MetagroupSubjects_MetaGroupTeachers As Global.System.Data.DataRelation
    
    Private relationFK_MetagroupSubjects_MetagroupHours As Global.System.Data.DataRelation
    
    Private relationFK_MetagroupSubjects_MetagroupNC As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Subjects")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectsDataTable(ds.Tables("Subjects")))
            End If
            If (Not (ds.Tables("SchoolGroups")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolGroupsDataTable(ds.Tables("SchoolGroups")))
            End If
            If (Not (ds.Tables("FamilyGroups")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyGroupsDataTable(ds.Tables("FamilyGroups")))
            End If
            If (Not (ds.Tables("Tarif1")) Is Nothing) Then
                MyBase.Tables.Add(New Tarif1DataTable(ds.Tables("Tarif1")))
            End If
            If (Not (ds.Tables("MetaGroupTeachers")) Is Nothing) Then
                MyBase.Tables.Add(New MetaGroupTeachersDataTable(ds.Tables("MetaGroupTeachers")))
            End If
            If (Not (ds.Tables("MetagroupHours")) Is Nothing) Then
                MyBase.Tables.Add(New MetagroupHoursDataTable(ds.Tables("MetagroupHours")))
            End If
            If (Not (ds.Tables("MetagroupSubjects")) Is Nothing) Then
                MyBase.Tables.Add(New MetagroupSubjectsDataTable(ds.Tables("MetagroupSubjects")))
            End If
            If (Not (ds.Tables("MetagroupNC")) Is Nothing) Then
                MyBase.Tables.Add(New MetagroupNCDataTable(ds.Tables("MetagroupNC")))
            End If
            If (Not (ds.Tables("ToSortColumns")) Is Nothing) Then
                MyBase.Tables.Add(New ToSortColumnsDataTable(ds.Tables("ToSortColumns")))
            End If
            If (Not (ds.Tables("PersonTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New PersonTimesheetDataTable(ds.Tables("PersonTimesheet")))
            End If
            If (Not (ds.Tables("WhichGroupToPut")) Is Nothing) Then
                MyBase.Tables.Add(New WhichGroupToPutDataTable(ds.Tables("WhichGroupToPut")))
            End If
            If (Not (ds.Tables("License")) Is Nothing) Then
                MyBase.Tables.Add(New LicenseDataTable(ds.Tables("License")))
            End If
            If (Not (ds.Tables("ExtraSubjects")) Is Nothing) Then
                MyBase.Tables.Add(New ExtraSubjectsDataTable(ds.Tables("ExtraSubjects")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Subjects() As SubjectsDataTable
        Get
            Return Me.tableSubjects
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchoolGroups() As SchoolGroupsDataTable
        Get
            Return Me.tableSchoolGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FamilyGroups() As FamilyGroupsDataTable
        Get
            Return Me.tableFamilyGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tarif1() As Tarif1DataTable
        Get
            Return Me.tableTarif1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MetaGroupTeachers() As MetaGroupTeachersDataTable
        Get
            Return Me.tableMetaGroupTeachers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MetagroupHours() As MetagroupHoursDataTable
        Get
            Return Me.tableMetagroupHours
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MetagroupSubjects() As MetagroupSubjectsDataTable
        Get
            Return Me.tableMetagroupSubjects
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MetagroupNC() As MetagroupNCDataTable
        Get
            Return Me.tableMetagroupNC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ToSortColumns() As ToSortColumnsDataTable
        Get
            Return Me.tableToSortColumns
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PersonTimesheet() As PersonTimesheetDataTable
        Get
            Return Me.tablePersonTimesheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WhichGroupToPut() As WhichGroupToPutDataTable
        Get
            Return Me.tableWhichGroupToPut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property License() As LicenseDataTable
        Get
            Return Me.tableLicense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ExtraSubjects() As ExtraSubjectsDataTable
        Get
            Return Me.tableExtraSubjects
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AllLists = CType(MyBase.Clone,AllLists)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Subjects")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectsDataTable(ds.Tables("Subjects")))
            End If
            If (Not (ds.Tables("SchoolGroups")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolGroupsDataTable(ds.Tables("SchoolGroups")))
            End If
            If (Not (ds.Tables("FamilyGroups")) Is Nothing) Then
                MyBase.Tables.Add(New FamilyGroupsDataTable(ds.Tables("FamilyGroups")))
            End If
            If (Not (ds.Tables("Tarif1")) Is Nothing) Then
                MyBase.Tables.Add(New Tarif1DataTable(ds.Tables("Tarif1")))
            End If
            If (Not (ds.Tables("MetaGroupTeachers")) Is Nothing) Then
                MyBase.Tables.Add(New MetaGroupTeachersDataTable(ds.Tables("MetaGroupTeachers")))
            End If
            If (Not (ds.Tables("MetagroupHours")) Is Nothing) Then
                MyBase.Tables.Add(New MetagroupHoursDataTable(ds.Tables("MetagroupHours")))
            End If
            If (Not (ds.Tables("MetagroupSubjects")) Is Nothing) Then
                MyBase.Tables.Add(New MetagroupSubjectsDataTable(ds.Tables("MetagroupSubjects")))
            End If
            If (Not (ds.Tables("MetagroupNC")) Is Nothing) Then
                MyBase.Tables.Add(New MetagroupNCDataTable(ds.Tables("MetagroupNC")))
            End If
            If (Not (ds.Tables("ToSortColumns")) Is Nothing) Then
                MyBase.Tables.Add(New ToSortColumnsDataTable(ds.Tables("ToSortColumns")))
            End If
            If (Not (ds.Tables("PersonTimesheet")) Is Nothing) Then
                MyBase.Tables.Add(New PersonTimesheetDataTable(ds.Tables("PersonTimesheet")))
            End If
            If (Not (ds.Tables("WhichGroupToPut")) Is Nothing) Then
                MyBase.Tables.Add(New WhichGroupToPutDataTable(ds.Tables("WhichGroupToPut")))
            End If
            If (Not (ds.Tables("License")) Is Nothing) Then
                MyBase.Tables.Add(New LicenseDataTable(ds.Tables("License")))
            End If
            If (Not (ds.Tables("ExtraSubjects")) Is Nothing) Then
                MyBase.Tables.Add(New ExtraSubjectsDataTable(ds.Tables("ExtraSubjects")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSubjects = CType(MyBase.Tables("Subjects"),SubjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubjects) Is Nothing) Then
                Me.tableSubjects.InitVars
            End If
        End If
        Me.tableSchoolGroups = CType(MyBase.Tables("SchoolGroups"),SchoolGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchoolGroups) Is Nothing) Then
                Me.tableSchoolGroups.InitVars
            End If
        End If
        Me.tableFamilyGroups = CType(MyBase.Tables("FamilyGroups"),FamilyGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilyGroups) Is Nothing) Then
                Me.tableFamilyGroups.InitVars
            End If
        End If
        Me.tableTarif1 = CType(MyBase.Tables("Tarif1"),Tarif1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTarif1) Is Nothing) Then
                Me.tableTarif1.InitVars
            End If
        End If
        Me.tableMetaGroupTeachers = CType(MyBase.Tables("MetaGroupTeachers"),MetaGroupTeachersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMetaGroupTeachers) Is Nothing) Then
                Me.tableMetaGroupTeachers.InitVars
            End If
        End If
        Me.tableMetagroupHours = CType(MyBase.Tables("MetagroupHours"),MetagroupHoursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMetagroupHours) Is Nothing) Then
                Me.tableMetagroupHours.InitVars
            End If
        End If
        Me.tableMetagroupSubjects = CType(MyBase.Tables("MetagroupSubjects"),MetagroupSubjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMetagroupSubjects) Is Nothing) Then
                Me.tableMetagroupSubjects.InitVars
            End If
        End If
        Me.tableMetagroupNC = CType(MyBase.Tables("MetagroupNC"),MetagroupNCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMetagroupNC) Is Nothing) Then
                Me.tableMetagroupNC.InitVars
            End If
        End If
        Me.tableToSortColumns = CType(MyBase.Tables("ToSortColumns"),ToSortColumnsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableToSortColumns) Is Nothing) Then
                Me.tableToSortColumns.InitVars
            End If
        End If
        Me.tablePersonTimesheet = CType(MyBase.Tables("PersonTimesheet"),PersonTimesheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonTimesheet) Is Nothing) Then
                Me.tablePersonTimesheet.InitVars
            End If
        End If
        Me.tableWhichGroupToPut = CType(MyBase.Tables("WhichGroupToPut"),WhichGroupToPutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWhichGroupToPut) Is Nothing) Then
                Me.tableWhichGroupToPut.InitVars
            End If
        End If
        Me.tableLicense = CType(MyBase.Tables("License"),LicenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLicense) Is Nothing) Then
                Me.tableLicense.InitVars
            End If
        End If
        Me.tableExtraSubjects = CType(MyBase.Tables("ExtraSubjects"),ExtraSubjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExtraSubjects) Is Nothing) Then
                Me.tableExtraSubjects.InitVars
            End If
        End If
        Me.relationFK_MetagroupSubjects_MetaGroupTeachers = Me.Relations("FK_MetagroupSubjects_MetaGroupTeachers")
        Me.relationFK_MetagroupSubjects_MetagroupHours = Me.Relations("FK_MetagroupSubjects_MetagroupHours")
        Me.relationFK_MetagroupSubjects_MetagroupNC = Me.Relations("FK_MetagroupSubjects_MetagroupNC")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AllLists"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AllLists.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSubjects = New SubjectsDataTable()
        MyBase.Tables.Add(Me.tableSubjects)
        Me.tableSchoolGroups = New SchoolGroupsDataTable()
        MyBase.Tables.Add(Me.tableSchoolGroups)
        Me.tableFamilyGroups = New FamilyGroupsDataTable()
        MyBase.Tables.Add(Me.tableFamilyGroups)
        Me.tableTarif1 = New Tarif1DataTable()
        MyBase.Tables.Add(Me.tableTarif1)
        Me.tableMetaGroupTeachers = New MetaGroupTeachersDataTable()
        MyBase.Tables.Add(Me.tableMetaGroupTeachers)
        Me.tableMetagroupHours = New MetagroupHoursDataTable()
        MyBase.Tables.Add(Me.tableMetagroupHours)
        Me.tableMetagroupSubjects = New MetagroupSubjectsDataTable()
        MyBase.Tables.Add(Me.tableMetagroupSubjects)
        Me.tableMetagroupNC = New MetagroupNCDataTable()
        MyBase.Tables.Add(Me.tableMetagroupNC)
        Me.tableToSortColumns = New ToSortColumnsDataTable()
        MyBase.Tables.Add(Me.tableToSortColumns)
        Me.tablePersonTimesheet = New PersonTimesheetDataTable()
        MyBase.Tables.Add(Me.tablePersonTimesheet)
        Me.tableWhichGroupToPut = New WhichGroupToPutDataTable()
        MyBase.Tables.Add(Me.tableWhichGroupToPut)
        Me.tableLicense = New LicenseDataTable()
        MyBase.Tables.Add(Me.tableLicense)
        Me.tableExtraSubjects = New ExtraSubjectsDataTable()
        MyBase.Tables.Add(Me.tableExtraSubjects)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MetagroupSubjects_MetaGroupTeachers", New Global.System.Data.DataColumn() {Me.tableMetagroupSubjects.CT2Column}, New Global.System.Data.DataColumn() {Me.tableMetaGroupTeachers.CT2Column})
        Me.tableMetaGroupTeachers.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MetagroupSubjects_MetagroupHours", New Global.System.Data.DataColumn() {Me.tableMetagroupSubjects.CT2Column}, New Global.System.Data.DataColumn() {Me.tableMetagroupHours.CT2Column})
        Me.tableMetagroupHours.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MetagroupSubjects_MetagroupNC", New Global.System.Data.DataColumn() {Me.tableMetagroupSubjects.CT2Column}, New Global.System.Data.DataColumn() {Me.tableMetagroupNC.CT2Column})
        Me.tableMetagroupNC.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_MetagroupSubjects_MetaGroupTeachers = New Global.System.Data.DataRelation("FK_MetagroupSubjects_MetaGroupTeachers", New Global.System.Data.DataColumn() {Me.tableMetagroupSubjects.CT2Column}, New Global.System.Data.DataColumn() {Me.tableMetaGroupTeachers.CT2Column}, false)
        Me.Relations.Add(Me.relationFK_MetagroupSubjects_MetaGroupTeachers)
        Me.relationFK_MetagroupSubjects_MetagroupHours = New Global.System.Data.DataRelation("FK_MetagroupSubjects_MetagroupHours", New Global.System.Data.DataColumn() {Me.tableMetagroupSubjects.CT2Column}, New Global.System.Data.DataColumn() {Me.tableMetagroupHours.CT2Column}, false)
        Me.Relations.Add(Me.relationFK_MetagroupSubjects_MetagroupHours)
        Me.relationFK_MetagroupSubjects_MetagroupNC = New Global.System.Data.DataRelation("FK_MetagroupSubjects_MetagroupNC", New Global.System.Data.DataColumn() {Me.tableMetagroupSubjects.CT2Column}, New Global.System.Data.DataColumn() {Me.tableMetagroupNC.CT2Column}, false)
        Me.Relations.Add(Me.relationFK_MetagroupSubjects_MetagroupNC)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSubjects() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSchoolGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFamilyGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTarif1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMetaGroupTeachers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMetagroupHours() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMetagroupSubjects() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMetagroupNC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeToSortColumns() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePersonTimesheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeWhichGroupToPut() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLicense() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeExtraSubjects() As Boolean
        Return false
    End Function
    
End Class
