Partial Public Class AllLists
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ExtraSubjectsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExtraSubjectsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveExtraSubjectsRow(ByVal row As ExtraSubjectsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AllLists = New AllLists()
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
            attribute2.FixedValue = "ExtraSubjectsDataTable"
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
        Public Function SetMe() As Boolean
            Dim ret As Boolean = True
            Me.Clear()

            Dim user As New UserClass
            Dim NpgSqlConnection1 As New Npgsql.NpgsqlConnection(PostgreConnection())
            Try
                Dim sql As String
                NpgSqlConnection1.Open()
                sql = "SELECT cs, uid, subject, esid FROM extra_subjects;"
                Using cmd As New Npgsql.NpgsqlCommand(sql, NpgSqlConnection1)
                    Dim DR As Npgsql.NpgsqlDataReader = cmd.ExecuteReader(Data.CommandBehavior.Default)
                    While DR.Read()
                        Me.Rows.Add(DR("cs"), DR("uid"), DR("subject"), DR("esid"))
                    End While
                    DR.Close()
                End Using
            Catch ex As Exception
                ret = False
            End Try
            NpgSqlConnection1.Dispose()
            NpgSqlConnection1.Close()
            Return ret
        End Function
        Public Function SetMeForCPChange() As Boolean
            Dim ret As Boolean = True
            Me.Clear()

            Dim user As New UserClass
            Dim NpgSqlConnection1 As New Npgsql.NpgsqlConnection(PostgreConnection())
            Try
                Dim sql As String
                NpgSqlConnection1.Open()
                sql = "SELECT cs, uid, subject, esid, cp_in_5s FROM extra_subjects WHERE cs >1 AND cp_in_5s >0;"
                Using cmd As New Npgsql.NpgsqlCommand(sql, NpgSqlConnection1)
                    Dim DR As Npgsql.NpgsqlDataReader = cmd.ExecuteReader(Data.CommandBehavior.Default)
                    While DR.Read()
                        Me.Rows.Add(DR("cs"), DR("uid"), DR("subject"), DR("esid"), DR("cp_in_5s"))
                    End While
                    DR.Close()
                End Using
            Catch ex As Exception
                ret = False
            End Try
            NpgSqlConnection1.Dispose()
            NpgSqlConnection1.Close()
            Return ret
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SubjectsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubjects As SubjectsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubjects = CType(Me.Table,SubjectsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CP() As Integer
            Get
                Return CType(Me(Me.tableSubjects.CPColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjects.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubjectName() As String
            Get
                Return CType(Me(Me.tableSubjects.SubjectNameColumn),String)
            End Get
            Set
                Me(Me.tableSubjects.SubjectNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SchoolGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchoolGroups As SchoolGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchoolGroups = CType(Me.Table,SchoolGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CG() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.CGColumn),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.CGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GN() As String
            Get
                Return CType(Me(Me.tableSchoolGroups.GNColumn),String)
            End Get
            Set
                Me(Me.tableSchoolGroups.GNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NC() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.NCColumn),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NC1() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.NC1Column),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.NC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NC2() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.NC2Column),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.NC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HNC() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.HNCColumn),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.HNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HNC1() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.HNC1Column),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.HNC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HNC2() As Integer
            Get
                Return CType(Me(Me.tableSchoolGroups.HNC2Column),Integer)
            End Get
            Set
                Me(Me.tableSchoolGroups.HNC2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FamilyGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamilyGroups As FamilyGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamilyGroups = CType(Me.Table,FamilyGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CG() As Integer
            Get
                Return CType(Me(Me.tableFamilyGroups.CGColumn),Integer)
            End Get
            Set
                Me(Me.tableFamilyGroups.CGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property P() As Integer
            Get
                Return CType(Me(Me.tableFamilyGroups.PColumn),Integer)
            End Get
            Set
                Me(Me.tableFamilyGroups.PColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GN() As String
            Get
                Try 
                    Return CType(Me(Me.tableFamilyGroups.GNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'GN' в таблице 'FamilyGroups' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFamilyGroups.GNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDeleted() As Integer
            Get
                Return CType(Me(Me.tableFamilyGroups.IsDeletedColumn),Integer)
            End Get
            Set
                Me(Me.tableFamilyGroups.IsDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CGOld() As Integer
            Get
                Return CType(Me(Me.tableFamilyGroups.CGOldColumn),Integer)
            End Get
            Set
                Me(Me.tableFamilyGroups.CGOldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGNNull() As Boolean
            Return Me.IsNull(Me.tableFamilyGroups.GNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGNNull()
            Me(Me.tableFamilyGroups.GNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Tarif1Row
        Inherits Global.System.Data.DataRow
        
        Private tableTarif1 As Tarif1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTarif1 = CType(Me.Table,Tarif1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT1() As Integer
            Get
                Return CType(Me(Me.tableTarif1.CT1Column),Integer)
            End Get
            Set
                Me(Me.tableTarif1.CT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIO() As String
            Get
                Return CType(Me(Me.tableTarif1.FIOColumn),String)
            End Get
            Set
                Me(Me.tableTarif1.FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOn() As Date
            Get
                Return CType(Me(Me.tableTarif1.DayOnColumn),Date)
            End Get
            Set
                Me(Me.tableTarif1.DayOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOff() As Date
            Get
                Return CType(Me(Me.tableTarif1.DayOffColumn),Date)
            End Get
            Set
                Me(Me.tableTarif1.DayOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UseIt() As Integer
            Get
                Return CType(Me(Me.tableTarif1.UseItColumn),Integer)
            End Get
            Set
                Me(Me.tableTarif1.UseItColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarif1.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Reason' в таблице 'Tarif1' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarif1.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReasonNull() As Boolean
            Return Me.IsNull(Me.tableTarif1.ReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReasonNull()
            Me(Me.tableTarif1.ReasonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MetaGroupTeachersRow
        Inherits Global.System.Data.DataRow
        
        Private tableMetaGroupTeachers As MetaGroupTeachersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMetaGroupTeachers = CType(Me.Table,MetaGroupTeachersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CF1() As Integer
            Get
                Return CType(Me(Me.tableMetaGroupTeachers.CF1Column),Integer)
            End Get
            Set
                Me(Me.tableMetaGroupTeachers.CF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT2() As Integer
            Get
                Return CType(Me(Me.tableMetaGroupTeachers.CT2Column),Integer)
            End Get
            Set
                Me(Me.tableMetaGroupTeachers.CT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT1() As Integer
            Get
                Return CType(Me(Me.tableMetaGroupTeachers.CT1Column),Integer)
            End Get
            Set
                Me(Me.tableMetaGroupTeachers.CT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaGroupTeachers.FIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FIO' в таблице 'MetaGroupTeachers' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaGroupTeachers.FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOn() As Date
            Get
                Return CType(Me(Me.tableMetaGroupTeachers.DayOnColumn),Date)
            End Get
            Set
                Me(Me.tableMetaGroupTeachers.DayOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOff() As Date
            Get
                Return CType(Me(Me.tableMetaGroupTeachers.DayOffColumn),Date)
            End Get
            Set
                Me(Me.tableMetaGroupTeachers.DayOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MetagroupSubjectsRow() As MetagroupSubjectsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MetagroupSubjects_MetaGroupTeachers")),MetagroupSubjectsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MetagroupSubjects_MetaGroupTeachers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFIONull() As Boolean
            Return Me.IsNull(Me.tableMetaGroupTeachers.FIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFIONull()
            Me(Me.tableMetaGroupTeachers.FIOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MetagroupHoursRow
        Inherits Global.System.Data.DataRow
        
        Private tableMetagroupHours As MetagroupHoursDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMetagroupHours = CType(Me.Table,MetagroupHoursDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CFH() As Integer
            Get
                Return CType(Me(Me.tableMetagroupHours.CFHColumn),Integer)
            End Get
            Set
                Me(Me.tableMetagroupHours.CFHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT2() As Integer
            Get
                Return CType(Me(Me.tableMetagroupHours.CT2Column),Integer)
            End Get
            Set
                Me(Me.tableMetagroupHours.CT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H() As Single
            Get
                Return CType(Me(Me.tableMetagroupHours.HColumn),Single)
            End Get
            Set
                Me(Me.tableMetagroupHours.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOn() As Date
            Get
                Return CType(Me(Me.tableMetagroupHours.DayOnColumn),Date)
            End Get
            Set
                Me(Me.tableMetagroupHours.DayOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DayOff() As Date
            Get
                Return CType(Me(Me.tableMetagroupHours.DayOffColumn),Date)
            End Get
            Set
                Me(Me.tableMetagroupHours.DayOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MetagroupSubjectsRow() As MetagroupSubjectsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MetagroupSubjects_MetagroupHours")),MetagroupSubjectsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MetagroupSubjects_MetagroupHours"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MetagroupSubjectsRow
        Inherits Global.System.Data.DataRow
        
        Private tableMetagroupSubjects As MetagroupSubjectsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMetagroupSubjects = CType(Me.Table,MetagroupSubjectsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT2() As Integer
            Get
                Return CType(Me(Me.tableMetagroupSubjects.CT2Column),Integer)
            End Get
            Set
                Me(Me.tableMetagroupSubjects.CT2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CP() As Integer
            Get
                Return CType(Me(Me.tableMetagroupSubjects.CPColumn),Integer)
            End Get
            Set
                Me(Me.tableMetagroupSubjects.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property X() As Integer
            Get
                Return CType(Me(Me.tableMetagroupSubjects.XColumn),Integer)
            End Get
            Set
                Me(Me.tableMetagroupSubjects.XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Y() As Integer
            Get
                Return CType(Me(Me.tableMetagroupSubjects.YColumn),Integer)
            End Get
            Set
                Me(Me.tableMetagroupSubjects.YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property W() As Integer
            Get
                Return CType(Me(Me.tableMetagroupSubjects.WColumn),Integer)
            End Get
            Set
                Me(Me.tableMetagroupSubjects.WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsDeleted() As Integer
            Get
                Return CType(Me(Me.tableMetagroupSubjects.IsDeletedColumn),Integer)
            End Get
            Set
                Me(Me.tableMetagroupSubjects.IsDeletedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
