Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TeachersTimeSheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of TeachersTimeSheetRow)
        
        Public Sub SetMe(ByVal DGV As DataGridView)
            Dim GNx As Integer, rng2 As String, jk3 As Double
            Dim arr2 As String(), arr3 As String(), k As Integer, SoprZam As Double()
            Me.Clear()
            Dim PredMet$ = "", ClassN$ = ""
            For Each r As DataGridViewRow In DGV.Rows
                If r.IsNewRow = False Then
                    If r.Cells("Subject").Value & "" <> "" And r.Cells("FIO").Value & "" = "" Then
                        PredMet = r.Cells("Subject").Value
                        ClassN = "ВАКАНСИЯ"
                    ElseIf r.Cells("Subject").Value & "" = "" And r.Cells("FIO").Value & "" <> "" Then
                        ClassN = r.Cells("FIO").Value
                    End If
                    If MustBePrinted(r.Index, DGV) = True Then
                        For Each c As DataGridViewColumn In DGV.Columns
                            If c.Visible = True Then
                                If InStr(c.Name, "CG_") = 1 Then
                                    If r.Cells(c.Name).Value & "" <> "" Then
                                        Me.Rows.Add(PredMet, r.Index, ClassN, c.HeaderText, c.DisplayIndex, r.Cells(c.Name).Value)
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
            Next
            If Me.Rows.Count >= 1 Then
                GNx = (From X As PrintingDataSet.TeachersTimeSheetRow In Me.Rows Select X.SrtGN).ToArray().Min - 1
                arr2 = (From X As PrintingDataSet.TeachersTimeSheetRow In Me.Rows Select X.FIO).ToArray()
                arr2 = arr2.Union(New String() {}).ToArray
                arr3 = (From X As PrintingDataSet.TeachersTimeSheetRow In Me.Rows Select X.Subject).ToArray()
                arr3 = arr3.Union(New String() {}).ToArray
                ReDim SoprZam(UBound(arr2))
                For Each r As DataGridViewRow In DGV.Rows
                    If Not r.IsNewRow Then
                        k = Array.IndexOf(arr2, r.Cells("FIO").Value)
                        If k > -1 Then
                            SoprZam(k) = Math.Round(Val(Replace(r.Cells("TotalH").Value, ",", ".")), 2)
                        End If
                    End If
                Next
                For i As Integer = 0 To UBound(arr2)
                    rng2 = arr2(i)
                    For ii As Integer = 0 To UBound(arr3)
                        Dim qrsF() As PrintingDataSet.TeachersTimeSheetRow = Me.Select("FIO ='" & Replace(rng2, "'", "''") & "' AND Subject ='" & Replace(arr3(ii), "'", "''") & "'", "SrtSB")
                        If qrsF.Length > 0 Then
                            jk3 = (From X As PrintingDataSet.TeachersTimeSheetRow In qrsF Select Val(Replace$(X.HPW, ",", "."))).ToArray.Sum
                            jk3 = Math.Round(jk3, 2)
                            Dim jk4$ = jk3.ToString()
                            If rng2 <> "ВАКАНСИЯ" Then
                                If SoprZam(i) <> jk3 Then
                                    jk4 = jk4 & "(" & SoprZam(i) & ")"
                                End If
                            End If
                            Me.Rows.Add(arr3(ii), qrsF(0).SrtSB, rng2, "Всего" & vbLf & "часов", GNx, jk4)
                            For q As Integer = 0 To UBound(qrsF)
                                If qrsF(q).SrtSB > qrsF(0).SrtSB Then
                                    qrsF(q).FIO = ""
                                End If
                            Next
                        End If
                    Next
                Next
            End If
        End Sub
        
        Private Function MustBePrinted(ByVal RI As Integer, ByVal DGV As DataGridView) As Boolean
            For Each c As DataGridViewColumn In DGV.Columns
                If c.Visible = True Then
                    If InStr(c.Name, "CG_") = 1 Then
                        If DGV.Rows(RI).Cells(c.Name).Value & "" <> "" Then
                            Return True
                        End If
                    End If
                End If
            Next
            Return False
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CurriculaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurriculaRow)
        
        Private columnPartOfIt As Global.System.Data.DataColumn
        
        Private columnPR As Global.System.Data.DataColumn
        
        Private columnPRName As Global.System.Data.DataColumn
        
        Private columnSubSort As Global.System.Data.DataColumn
        
        Private columnSubject As Global.System.Data.DataColumn
        
        Private columnGN As Global.System.Data.DataColumn
        
        Private columnGNSrt As Global.System.Data.DataColumn
        
        Private columnHPW As Global.System.Data.DataColumn
        
        Private columnCodePosition As Global.System.Data.DataColumn
        
        Private columnCodeFamily As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Curricula"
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
        Public ReadOnly Property PartOfItColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartOfIt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubject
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
        Public ReadOnly Property GNSrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNSrt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HPWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodePositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodePosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodeFamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodeFamily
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CurriculaRow
            Get
                Return CType(Me.Rows(index),CurriculaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CurriculaRowChanging As CurriculaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CurriculaRowChanged As CurriculaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CurriculaRowDeleting As CurriculaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CurriculaRowDeleted As CurriculaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCurriculaRow(ByVal row As CurriculaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCurriculaRow(ByVal PartOfIt As Integer, ByVal PR As Integer, ByVal PRName As String, ByVal SubSort As Integer, ByVal Subject As String, ByVal GN As String, ByVal GNSrt As Integer, ByVal HPW As String, ByVal CodePosition As Integer, ByVal CodeFamily As Integer) As CurriculaRow
            Dim rowCurriculaRow As CurriculaRow = CType(Me.NewRow,CurriculaRow)
            Dim columnValuesArray() As Object = New Object() {PartOfIt, PR, PRName, SubSort, Subject, GN, GNSrt, HPW, CodePosition, CodeFamily}
            rowCurriculaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCurriculaRow)
            Return rowCurriculaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CurriculaDataTable = CType(MyBase.Clone,CurriculaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CurriculaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPartOfIt = MyBase.Columns("PartOfIt")
            Me.columnPR = MyBase.Columns("PR")
            Me.columnPRName = MyBase.Columns("PRName")
            Me.columnSubSort = MyBase.Columns("SubSort")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnGN = MyBase.Columns("GN")
            Me.columnGNSrt = MyBase.Columns("GNSrt")
            Me.columnHPW = MyBase.Columns("HPW")
            Me.columnCodePosition = MyBase.Columns("CodePosition")
            Me.columnCodeFamily = MyBase.Columns("CodeFamily")
        End Sub
        
    End Class
    
End Class
