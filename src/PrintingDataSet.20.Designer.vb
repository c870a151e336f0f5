Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonTimeSheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonTimeSheetRow)
        
        Private Function CSPCode_Name_Field(ByVal CDS As CurDataSet, ByVal TheTineSheetRow As CurDataSet.FamilyTimesheetRow, ByVal SubjectExport As SubjectExportDataTable) As Object()
            
            Dim SubjectExp As SubjectExportRow = SubjectExport.FindByCP(TheTineSheetRow.CP)
            
            If IsNothing(SubjectExp) Then Return {}
            
            Dim Pers_Col_Fam As String = "P"
            
            If Array.IndexOf({1, 2, 6, 7}, SubjectExp.H_S_Flag) > -1 Then
                Pers_Col_Fam = "C"
            ElseIf Array.IndexOf({4, 5, 8, 9}, SubjectExp.H_S_Flag) > -1 Then
                Pers_Col_Fam = "V"
            End If
            
            Dim GN5() As Integer = {}
            Dim arrCSP() As Integer = {}
            ' - перебор всех групп ребенка
            For Each TheFamilyRow As CurDataSet.FamiliesRow In CDS.Families.Select("IsDeleted =0 AND CF =" & TheTineSheetRow.CF)
                Dim TheSchoolGroupsRow As CurDataSet.SchoolGroupsRow = CDS.SchoolGroups.FindByCG(TheFamilyRow.CG)
                If Not IsNothing(TheSchoolGroupsRow) AndAlso TheSchoolGroupsRow.CY = UsefulModule.CodeOfTheYear() Then
                    
                    ' - разбитие групп на 5,6,7,8,9 
                    Dim GN5New As Integer = Val(TheSchoolGroupsRow.GN)
                    If GN5New < 5 Then GN5New = 1 Else If GN5New > 9 Then GN5New = 10 Else GN5New = 5
                    
                    GN5 = GN5.Append(GN5New).ToArray
                    ' - отбор ПОЛНЫХ элементов
                    arrCSP = arrCSP.Append(TheSchoolGroupsRow.CSP).ToArray
                    
                End If
            Next
            
            If GN5.Length = 0 Then Return {}
            
            ' на будущее сделал UNION вместо distinct
            GN5 = GN5.Union({}).ToArray
            Array.Sort(GN5)
            
            arrCSP = arrCSP.Union({}).ToArray
            
            Dim CSP As Integer = 0
            If arrCSP.Length = 1 Then CSP = arrCSP(0)
            
            ' - определение названии первых объединений
            Dim strSP As String = "-"
            Dim TheSchoolPartsRow As CurDataSet.SchoolPartsRow = CDS.SchoolParts.FindByCSP(CSP)
            If Not IsNothing(TheSchoolPartsRow) Then
                strSP = TheSchoolPartsRow.ShortName
            End If
            
            If Pers_Col_Fam = "P" Then
                Return {CSP, strSP, Pers_Col_Fam}
            Else
                Return {CSP, strSP, Pers_Col_Fam & GN5(0)}
            End If
            
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KlRukDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of KlRukDataRow)
        
        Private columnFIO As Global.System.Data.DataColumn
        
        Private columnGN As Global.System.Data.DataColumn
        
        Private columnP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KlRukData"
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
        Public ReadOnly Property FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KlRukDataRow
            Get
                Return CType(Me.Rows(index),KlRukDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KlRukDataRowChanging As KlRukDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KlRukDataRowChanged As KlRukDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KlRukDataRowDeleting As KlRukDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event KlRukDataRowDeleted As KlRukDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKlRukDataRow(ByVal row As KlRukDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKlRukDataRow(ByVal FIO As String, ByVal GN As String, ByVal P As Integer) As KlRukDataRow
            Dim rowKlRukDataRow As KlRukDataRow = CType(Me.NewRow,KlRukDataRow)
            Dim columnValuesArray() As Object = New Object() {FIO, GN, P}
            rowKlRukDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKlRukDataRow)
            Return rowKlRukDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KlRukDataDataTable = CType(MyBase.Clone,KlRukDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KlRukDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFIO = MyBase.Columns("FIO")
            Me.columnGN = MyBase.Columns("GN")
            Me.columnP = MyBase.Columns("P")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFIO = New Global.System.Data.DataColumn("FIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIO)
            Me.columnGN = New Global.System.Data.DataColumn("GN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN)
            Me.columnP = New Global.System.Data.DataColumn("P", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKlRukDataRow() As KlRukDataRow
            Return CType(Me.NewRow,KlRukDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KlRukDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KlRukDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent KlRukDataRowChanged(Me, New KlRukDataRowChangeEvent(CType(e.Row,KlRukDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent KlRukDataRowChanging(Me, New KlRukDataRowChangeEvent(CType(e.Row,KlRukDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent KlRukDataRowDeleted(Me, New KlRukDataRowChangeEvent(CType(e.Row,KlRukDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent KlRukDataRowDeleting(Me, New KlRukDataRowChangeEvent(CType(e.Row,KlRukDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKlRukDataRow(ByVal row As KlRukDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
