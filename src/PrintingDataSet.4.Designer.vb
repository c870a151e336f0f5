Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurriculaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurriculaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPartOfIt = New Global.System.Data.DataColumn("PartOfIt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartOfIt)
            Me.columnPR = New Global.System.Data.DataColumn("PR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR)
            Me.columnPRName = New Global.System.Data.DataColumn("PRName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRName)
            Me.columnSubSort = New Global.System.Data.DataColumn("SubSort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSort)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnGN = New Global.System.Data.DataColumn("GN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN)
            Me.columnGNSrt = New Global.System.Data.DataColumn("GNSrt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNSrt)
            Me.columnHPW = New Global.System.Data.DataColumn("HPW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPW)
            Me.columnCodePosition = New Global.System.Data.DataColumn("CodePosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodePosition)
            Me.columnCodeFamily = New Global.System.Data.DataColumn("CodeFamily", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeFamily)
            Me.columnPartOfIt.AllowDBNull = false
            Me.columnPartOfIt.DefaultValue = CType(1,Integer)
            Me.columnPR.AllowDBNull = false
            Me.columnPR.DefaultValue = CType(300,Integer)
            Me.columnPRName.DefaultValue = "---"
            Me.columnSubSort.AllowDBNull = false
            Me.columnSubject.AllowDBNull = false
            Me.columnGN.AllowDBNull = false
            Me.columnGNSrt.AllowDBNull = false
            Me.columnHPW.AllowDBNull = false
            Me.columnCodePosition.AllowDBNull = false
            Me.columnCodePosition.DefaultValue = CType(0,Integer)
            Me.columnCodeFamily.AllowDBNull = false
            Me.columnCodeFamily.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCurriculaRow() As CurriculaRow
            Return CType(Me.NewRow,CurriculaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CurriculaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CurriculaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CurriculaRowChangedEvent) Is Nothing) Then
                RaiseEvent CurriculaRowChanged(Me, New CurriculaRowChangeEvent(CType(e.Row,CurriculaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CurriculaRowChangingEvent) Is Nothing) Then
                RaiseEvent CurriculaRowChanging(Me, New CurriculaRowChangeEvent(CType(e.Row,CurriculaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CurriculaRowDeletedEvent) Is Nothing) Then
                RaiseEvent CurriculaRowDeleted(Me, New CurriculaRowChangeEvent(CType(e.Row,CurriculaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CurriculaRowDeletingEvent) Is Nothing) Then
                RaiseEvent CurriculaRowDeleting(Me, New CurriculaRowChangeEvent(CType(e.Row,CurriculaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCurriculaRow(ByVal row As CurriculaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PrintingDataSet = New PrintingDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CurriculaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Public Sub SetMe(ByVal DGV As System.Windows.Forms.DataGridView, ByVal PR() As Integer, ByVal PRName() As String, ByVal DefaultCur As CurDataSet.DefaultCurDataTable, ByVal P As Integer)
            Me.Clear()
            Dim Cur As CurDataSet = ParentCurDataSet()
            Dim Disciplines() As String = {}
            Dim FCP()() As Integer = {}, FH()()() As Single = {}, SortInCurANDDisplayIndex As Integer = 1
            Dim PC As Integer, row As System.Windows.Forms.DataGridViewRow, col As System.Windows.Forms.DataGridViewColumn, GNSrt As Integer, PRC As Integer, PRNC As String
            For Each row In DGV.Rows
                If Not row.IsNewRow Then
                    For Each col In DGV.Columns
                        If InStr(col.Name, "CG_") = 1 Then
                            If Not ((row.Cells(col.Name).Value & "") = "") Then
                                GNSrt = row.Cells("PriSort").Value
                                PRC = 300 : PRNC = "---"
                                PC = row.Cells("CP").Value
                                Dim DefaultCurRow As CurDataSet.DefaultCurRow = DefaultCur.FindByCP(PC)
                                If Not IsNothing(DefaultCurRow) Then
                                    PRC = DefaultCurRow("PR" & P)
                                    Dim apr As Integer = Array.IndexOf(PR, PRC)
                                    If apr > -1 Then
                                        PRNC = PRName(apr)
                                    End If
                                End If
                                Dim CG As Integer = Val(Replace(col.Name, "CG_", ""))
                                Dim FCurClass As FamilyClass = New FamilyClass(CG, PC, Cur)
                                Me.Rows.Add(SortInCurANDDisplayIndex, PRC, PRNC, GNSrt, row.Cells("Subject").Value, col.HeaderText, col.DisplayIndex, row.Cells(col.Name).Value, PC, FCurClass.CF)
                                Dim iCG As Integer = Array.IndexOf(Disciplines, col.Name)
                                If iCG < 0 Then
                                    Disciplines = Disciplines.Append(col.Name).ToArray
                                    iCG = UBound(Disciplines)
                                    FCP = FCP.Append(New Integer() {}).ToArray
                                    ReDim Preserve FH(iCG) : FH(iCG) = {New Single(99) {}, New Single(99) {}, New Single(99) {}, New Single(99) {}, New Single(99) {}, New Single(99) {}}
                                End If
                                Dim i_f As Integer = Array.IndexOf(FCP(iCG), FCurClass.CF)
                                If i_f < 0 Then
                                    FCP(iCG) = FCP(iCG).Append(FCurClass.CF).ToArray
                                    Dim fh_f()() As Single = FCurClass.FamilyHours(Cur)
                                    For i = 0 To UBound(fh_f)
                                        For j = 0 To UBound(fh_f(i))
                                            FH(iCG)(i)(j) += fh_f(i)(j)
                                        Next
                                    Next
                                End If
                            End If
                        End If
                    Next
                End If
            Next
            For i = 0 To UBound(FH)
                For j = 0 To UBound(FH(i))
                    Dim Min As Single = Math.Round(FH(i)(j).Min(), 2), Max As Single = Math.Round(FH(i)(j).Max(), 2)
                    If Max > 0 Then
                        Dim sMax As String = Min.ToString
                        If Not (Min = Max) Then sMax &= "/" & Max
                        If j = 0 Then
                            Me.Rows.Add(5, 0, "", 0, "Всего по учебному плану", DGV.Columns(Disciplines(i)).HeaderText, DGV.Columns(Disciplines(i)).DisplayIndex, sMax)
                        Else
                            Me.Rows.Add(j, 0, "", 0, Choose(j, "Обязательная часть", "Часть, формируемая участниками образовательного процесса", "Внеурочная деятеятельность", "Дополнительное образование", "ПОУ"), DGV.Columns(Disciplines(i)).HeaderText, DGV.Columns(Disciplines(i)).DisplayIndex, sMax)
                        End If
                    End If
                Next
            Next
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NewSchoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of NewSchoolRow)
        
        Private columnCS As Global.System.Data.DataColumn
        
        Private columnSchoolName As Global.System.Data.DataColumn
        
        Private columnCompSN As Global.System.Data.DataColumn
        
        Private columnUN As Global.System.Data.DataColumn
        
        Private columnPass1 As Global.System.Data.DataColumn
        
        Private columnPass2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NewSchool"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SchoolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchoolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pass1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Pass2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NewSchoolRow
            Get
                Return CType(Me.Rows(index),NewSchoolRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NewSchoolRowChanging As NewSchoolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NewSchoolRowChanged As NewSchoolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NewSchoolRowDeleting As NewSchoolRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event NewSchoolRowDeleted As NewSchoolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddNewSchoolRow(ByVal row As NewSchoolRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddNewSchoolRow(ByVal CS As Integer, ByVal SchoolName As String, ByVal CompSN As Integer, ByVal UN As String, ByVal Pass1 As String, ByVal Pass2 As String) As NewSchoolRow
            Dim rowNewSchoolRow As NewSchoolRow = CType(Me.NewRow,NewSchoolRow)
            Dim columnValuesArray() As Object = New Object() {CS, SchoolName, CompSN, UN, Pass1, Pass2}
            rowNewSchoolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNewSchoolRow)
            Return rowNewSchoolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NewSchoolDataTable = CType(MyBase.Clone,NewSchoolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NewSchoolDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCS = MyBase.Columns("CS")
            Me.columnSchoolName = MyBase.Columns("SchoolName")
            Me.columnCompSN = MyBase.Columns("CompSN")
            Me.columnUN = MyBase.Columns("UN")
            Me.columnPass1 = MyBase.Columns("Pass1")
            Me.columnPass2 = MyBase.Columns("Pass2")
        End Sub
        
    End Class
    
End Class
