Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PrintingDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTeachersTimeSheet As TeachersTimeSheetDataTable
    
    Private tableCurricula As CurriculaDataTable
    
    Private tableNewSchool As NewSchoolDataTable
    
    Private tableSubjectsProperties As SubjectsPropertiesDataTable
    
    Private tablePartOfCurricula As PartOfCurriculaDataTable
    
    Private tablePRTable As PRTableDataTable
    
    Private tableNotification1 As Notification1DataTable
    
    Private tableNotification2 As Notification2DataTable
    
    Private tableAccountantDepartment As AccountantDepartmentDataTable
    
    Private tableAccPre As AccPreDataTable
    
    Private tableCurriculaFinance As CurriculaFinanceDataTable
    
    Private tableSubjectExport As SubjectExportDataTable
    
    Private tableH_S_FlagS As H_S_FlagSDataTable
    
    Private tablePersonTimeSheet As PersonTimeSheetDataTable
    
    Private tableKlRukData As KlRukDataDataTable
    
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
            If (Not (ds.Tables("TeachersTimeSheet")) Is Nothing) Then
                MyBase.Tables.Add(New TeachersTimeSheetDataTable(ds.Tables("TeachersTimeSheet")))
            End If
            If (Not (ds.Tables("Curricula")) Is Nothing) Then
                MyBase.Tables.Add(New CurriculaDataTable(ds.Tables("Curricula")))
            End If
            If (Not (ds.Tables("NewSchool")) Is Nothing) Then
                MyBase.Tables.Add(New NewSchoolDataTable(ds.Tables("NewSchool")))
            End If
            If (Not (ds.Tables("SubjectsProperties")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectsPropertiesDataTable(ds.Tables("SubjectsProperties")))
            End If
            If (Not (ds.Tables("PartOfCurricula")) Is Nothing) Then
                MyBase.Tables.Add(New PartOfCurriculaDataTable(ds.Tables("PartOfCurricula")))
            End If
            If (Not (ds.Tables("PRTable")) Is Nothing) Then
                MyBase.Tables.Add(New PRTableDataTable(ds.Tables("PRTable")))
            End If
            If (Not (ds.Tables("Notification1")) Is Nothing) Then
                MyBase.Tables.Add(New Notification1DataTable(ds.Tables("Notification1")))
            End If
            If (Not (ds.Tables("Notification2")) Is Nothing) Then
                MyBase.Tables.Add(New Notification2DataTable(ds.Tables("Notification2")))
            End If
            If (Not (ds.Tables("AccountantDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New AccountantDepartmentDataTable(ds.Tables("AccountantDepartment")))
            End If
            If (Not (ds.Tables("AccPre")) Is Nothing) Then
                MyBase.Tables.Add(New AccPreDataTable(ds.Tables("AccPre")))
            End If
            If (Not (ds.Tables("CurriculaFinance")) Is Nothing) Then
                MyBase.Tables.Add(New CurriculaFinanceDataTable(ds.Tables("CurriculaFinance")))
            End If
            If (Not (ds.Tables("SubjectExport")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectExportDataTable(ds.Tables("SubjectExport")))
            End If
            If (Not (ds.Tables("H_S_FlagS")) Is Nothing) Then
                MyBase.Tables.Add(New H_S_FlagSDataTable(ds.Tables("H_S_FlagS")))
            End If
            If (Not (ds.Tables("PersonTimeSheet")) Is Nothing) Then
                MyBase.Tables.Add(New PersonTimeSheetDataTable(ds.Tables("PersonTimeSheet")))
            End If
            If (Not (ds.Tables("KlRukData")) Is Nothing) Then
                MyBase.Tables.Add(New KlRukDataDataTable(ds.Tables("KlRukData")))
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
    Public ReadOnly Property TeachersTimeSheet() As TeachersTimeSheetDataTable
        Get
            Return Me.tableTeachersTimeSheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Curricula() As CurriculaDataTable
        Get
            Return Me.tableCurricula
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NewSchool() As NewSchoolDataTable
        Get
            Return Me.tableNewSchool
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubjectsProperties() As SubjectsPropertiesDataTable
        Get
            Return Me.tableSubjectsProperties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PartOfCurricula() As PartOfCurriculaDataTable
        Get
            Return Me.tablePartOfCurricula
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRTable() As PRTableDataTable
        Get
            Return Me.tablePRTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Notification1() As Notification1DataTable
        Get
            Return Me.tableNotification1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Notification2() As Notification2DataTable
        Get
            Return Me.tableNotification2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountantDepartment() As AccountantDepartmentDataTable
        Get
            Return Me.tableAccountantDepartment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccPre() As AccPreDataTable
        Get
            Return Me.tableAccPre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CurriculaFinance() As CurriculaFinanceDataTable
        Get
            Return Me.tableCurriculaFinance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubjectExport() As SubjectExportDataTable
        Get
            Return Me.tableSubjectExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property H_S_FlagS() As H_S_FlagSDataTable
        Get
            Return Me.tableH_S_FlagS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PersonTimeSheet() As PersonTimeSheetDataTable
        Get
            Return Me.tablePersonTimeSheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KlRukData() As KlRukDataDataTable
        Get
            Return Me.tableKlRukData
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
        Dim cln As PrintingDataSet = CType(MyBase.Clone,PrintingDataSet)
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
            If (Not (ds.Tables("TeachersTimeSheet")) Is Nothing) Then
                MyBase.Tables.Add(New TeachersTimeSheetDataTable(ds.Tables("TeachersTimeSheet")))
            End If
            If (Not (ds.Tables("Curricula")) Is Nothing) Then
                MyBase.Tables.Add(New CurriculaDataTable(ds.Tables("Curricula")))
            End If
            If (Not (ds.Tables("NewSchool")) Is Nothing) Then
                MyBase.Tables.Add(New NewSchoolDataTable(ds.Tables("NewSchool")))
            End If
            If (Not (ds.Tables("SubjectsProperties")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectsPropertiesDataTable(ds.Tables("SubjectsProperties")))
            End If
            If (Not (ds.Tables("PartOfCurricula")) Is Nothing) Then
                MyBase.Tables.Add(New PartOfCurriculaDataTable(ds.Tables("PartOfCurricula")))
            End If
            If (Not (ds.Tables("PRTable")) Is Nothing) Then
                MyBase.Tables.Add(New PRTableDataTable(ds.Tables("PRTable")))
            End If
            If (Not (ds.Tables("Notification1")) Is Nothing) Then
                MyBase.Tables.Add(New Notification1DataTable(ds.Tables("Notification1")))
            End If
            If (Not (ds.Tables("Notification2")) Is Nothing) Then
                MyBase.Tables.Add(New Notification2DataTable(ds.Tables("Notification2")))
            End If
            If (Not (ds.Tables("AccountantDepartment")) Is Nothing) Then
                MyBase.Tables.Add(New AccountantDepartmentDataTable(ds.Tables("AccountantDepartment")))
            End If
            If (Not (ds.Tables("AccPre")) Is Nothing) Then
                MyBase.Tables.Add(New AccPreDataTable(ds.Tables("AccPre")))
            End If
            If (Not (ds.Tables("CurriculaFinance")) Is Nothing) Then
                MyBase.Tables.Add(New CurriculaFinanceDataTable(ds.Tables("CurriculaFinance")))
            End If
            If (Not (ds.Tables("SubjectExport")) Is Nothing) Then
                MyBase.Tables.Add(New SubjectExportDataTable(ds.Tables("SubjectExport")))
            End If
            If (Not (ds.Tables("H_S_FlagS")) Is Nothing) Then
                MyBase.Tables.Add(New H_S_FlagSDataTable(ds.Tables("H_S_FlagS")))
            End If
            If (Not (ds.Tables("PersonTimeSheet")) Is Nothing) Then
                MyBase.Tables.Add(New PersonTimeSheetDataTable(ds.Tables("PersonTimeSheet")))
            End If
            If (Not (ds.Tables("KlRukData")) Is Nothing) Then
                MyBase.Tables.Add(New KlRukDataDataTable(ds.Tables("KlRukData")))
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
        Me.tableTeachersTimeSheet = CType(MyBase.Tables("TeachersTimeSheet"),TeachersTimeSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTeachersTimeSheet) Is Nothing) Then
                Me.tableTeachersTimeSheet.InitVars
            End If
        End If
        Me.tableCurricula = CType(MyBase.Tables("Curricula"),CurriculaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurricula) Is Nothing) Then
                Me.tableCurricula.InitVars
            End If
        End If
        Me.tableNewSchool = CType(MyBase.Tables("NewSchool"),NewSchoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNewSchool) Is Nothing) Then
                Me.tableNewSchool.InitVars
            End If
        End If
        Me.tableSubjectsProperties = CType(MyBase.Tables("SubjectsProperties"),SubjectsPropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubjectsProperties) Is Nothing) Then
                Me.tableSubjectsProperties.InitVars
            End If
        End If
        Me.tablePartOfCurricula = CType(MyBase.Tables("PartOfCurricula"),PartOfCurriculaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartOfCurricula) Is Nothing) Then
                Me.tablePartOfCurricula.InitVars
            End If
        End If
        Me.tablePRTable = CType(MyBase.Tables("PRTable"),PRTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRTable) Is Nothing) Then
                Me.tablePRTable.InitVars
            End If
        End If
        Me.tableNotification1 = CType(MyBase.Tables("Notification1"),Notification1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableNotification1) Is Nothing) Then
                Me.tableNotification1.InitVars
            End If
        End If
        Me.tableNotification2 = CType(MyBase.Tables("Notification2"),Notification2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableNotification2) Is Nothing) Then
                Me.tableNotification2.InitVars
            End If
        End If
        Me.tableAccountantDepartment = CType(MyBase.Tables("AccountantDepartment"),AccountantDepartmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountantDepartment) Is Nothing) Then
                Me.tableAccountantDepartment.InitVars
            End If
        End If
        Me.tableAccPre = CType(MyBase.Tables("AccPre"),AccPreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccPre) Is Nothing) Then
                Me.tableAccPre.InitVars
            End If
        End If
        Me.tableCurriculaFinance = CType(MyBase.Tables("CurriculaFinance"),CurriculaFinanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCurriculaFinance) Is Nothing) Then
                Me.tableCurriculaFinance.InitVars
            End If
        End If
        Me.tableSubjectExport = CType(MyBase.Tables("SubjectExport"),SubjectExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubjectExport) Is Nothing) Then
                Me.tableSubjectExport.InitVars
            End If
        End If
        Me.tableH_S_FlagS = CType(MyBase.Tables("H_S_FlagS"),H_S_FlagSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableH_S_FlagS) Is Nothing) Then
                Me.tableH_S_FlagS.InitVars
            End If
        End If
        Me.tablePersonTimeSheet = CType(MyBase.Tables("PersonTimeSheet"),PersonTimeSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonTimeSheet) Is Nothing) Then
                Me.tablePersonTimeSheet.InitVars
            End If
        End If
        Me.tableKlRukData = CType(MyBase.Tables("KlRukData"),KlRukDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKlRukData) Is Nothing) Then
                Me.tableKlRukData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PrintingDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PrintingDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTeachersTimeSheet = New TeachersTimeSheetDataTable()
        MyBase.Tables.Add(Me.tableTeachersTimeSheet)
        Me.tableCurricula = New CurriculaDataTable()
        MyBase.Tables.Add(Me.tableCurricula)
        Me.tableNewSchool = New NewSchoolDataTable()
        MyBase.Tables.Add(Me.tableNewSchool)
        Me.tableSubjectsProperties = New SubjectsPropertiesDataTable()
        MyBase.Tables.Add(Me.tableSubjectsProperties)
        Me.tablePartOfCurricula = New PartOfCurriculaDataTable()
        MyBase.Tables.Add(Me.tablePartOfCurricula)
        Me.tablePRTable = New PRTableDataTable()
        MyBase.Tables.Add(Me.tablePRTable)
        Me.tableNotification1 = New Notification1DataTable()
        MyBase.Tables.Add(Me.tableNotification1)
        Me.tableNotification2 = New Notification2DataTable()
        MyBase.Tables.Add(Me.tableNotification2)
        Me.tableAccountantDepartment = New AccountantDepartmentDataTable()
        MyBase.Tables.Add(Me.tableAccountantDepartment)
        Me.tableAccPre = New AccPreDataTable()
        MyBase.Tables.Add(Me.tableAccPre)
        Me.tableCurriculaFinance = New CurriculaFinanceDataTable()
        MyBase.Tables.Add(Me.tableCurriculaFinance)
        Me.tableSubjectExport = New SubjectExportDataTable()
        MyBase.Tables.Add(Me.tableSubjectExport)
        Me.tableH_S_FlagS = New H_S_FlagSDataTable()
        MyBase.Tables.Add(Me.tableH_S_FlagS)
        Me.tablePersonTimeSheet = New PersonTimeSheetDataTable()
        MyBase.Tables.Add(Me.tablePersonTimeSheet)
        Me.tableKlRukData = New KlRukDataDataTable()
        MyBase.Tables.Add(Me.tableKlRukData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTeachersTimeSheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCurricula() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNewSchool() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSubjectsProperties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePartOfCurricula() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePRTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNotification1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeNotification2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAccountantDepartment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAccPre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCurriculaFinance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSubjectExport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeH_S_FlagS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePersonTimeSheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKlRukData() As Boolean
        Return false
    End Function
    
End Class
