Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CurriculaFinanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of CurriculaFinanceRow)
        
        Public Sub SetMe(ByVal ACD As AccountantDepartmentDataTable,
                         ByVal Cur As CurriculaDataTable)
            Me.Clear()
            'выделяет коды должностей
            Dim CodeFamilyArr() As Integer =
            (From X As CurriculaRow In Cur Where X.CodeFamily <> 0
             Select X.CodeFamily).ToArray
            CodeFamilyArr = CodeFamilyArr.Union(New Integer() {}).ToArray
            'выбрать по отдельности (помня, что объединяются (Например, ЭАСУ и АСУ))
            Dim GN As String
            Dim Subject As String
            For Each R In ACD
                If Array.IndexOf(CodeFamilyArr, R.CodeFamily) > -1 Then
                    GN = R.C 'должность
                    Subject = R.B 'наименование
                    Dim arrC As CurriculaFinanceRow() =
                    Me.Select("Subject ='" & Replace(Subject, "'", "''") & "' AND GN ='" & Replace(GN, "'", "''") & "'")
                    If arrC.Length = 0 Then
                        'Подставляем строку из учебного плана по наименованию
                        Dim arrCur As CurriculaRow() =
                        Cur.Select("Subject ='" & Replace(Subject, "'", "''") & "'")
                        If arrCur.Length > 0 Then
                            Dim R2 As CurriculaFinanceRow
                            R2 = NewCurriculaFinanceRow()
                            R2.PartOfIt = arrCur(0).PartOfIt
                            R2.PR = arrCur(0).SubSort
                            R2.Subject = arrCur(0).Subject
                            R2.GN = GN
                            R2.GNSrt = 0
                            R2.HPW = ""
                            Me.Rows.Add(R2)
                            arrC = {R2}
                        Else
                            Continue For
                        End If
                    End If
                    'добавляем часы
                    If arrC(0).HPW = "" Then
                        arrC(0).HPW = R.D
                    Else
                        arrC(0).HPW += "/" & R.D
                    End If
                    arrC(0).H += Math.Round(Val(Replace(R.D, ",", ".")), 2)
                End If
            Next
            Dim ArrDolg = (From X As CurriculaFinanceRow In Me.Rows.Cast(Of Object) Select Dolg = X.GN).ToArray
            ArrDolg = ArrDolg.Union(New String() {}).ToArray
            Array.Sort(ArrDolg)
            If ArrDolg.Length > 0 Then
                Dim Max As Integer
                Max = ArrDolg.Max(Function(X) Val(X))
                Dim KD(Max)() As String 'кафедра
                Dim ND(Max)() As String
                For I = 0 To UBound(KD)
                    ReDim KD(I)(-1)
                    ReDim ND(I)(-1)
                Next
                For I = 0 To UBound(ArrDolg)
                    Dim Arr() As AccountantDepartmentRow
                    Arr = ACD.Select("I ='" & Replace(ArrDolg(I), "'", "''") & "'")
                    If Arr.Length = 1 Then
                        If Arr(0).J = "0*0*0" Then 'это кафедра
                            ND(Val(ArrDolg(I))) =
                            ND(Val(ArrDolg(I))).Append(ArrDolg(I)).ToArray
                        Else
                            KD(Val(ArrDolg(I))) =
                            KD(Val(ArrDolg(I))).Append(ArrDolg(I)).ToArray
                        End If
                    End If
                Next
                Dim ArrDolg2(-1) As String
                For I = 0 To UBound(KD)
                    For I2 = 0 To UBound(KD(I))
                        ArrDolg2 =
                        ArrDolg2.Append(KD(I)(I2)).ToArray
                    Next
                    For I2 = 0 To UBound(ND(I))
                        ArrDolg2 =
                        ArrDolg2.Append(ND(I)(I2)).ToArray
                    Next
                Next
                For Each R As CurriculaFinanceRow In Me.Rows
                    R.GNSrt = Array.IndexOf(ArrDolg2, R.GN) + 1
                Next
                Dim ArrType = (From X As CurriculaFinanceRow In Me.Rows.Cast(Of Object)
                         Select X.PartOfIt & ChrW(27) & X.PR & ChrW(27) & X.Subject).ToArray
                ArrType = ArrType.Union(New String() {}).ToArray
                For Each Z As String In ArrType
                    Dim R As CurriculaFinanceRow
                    R = Me.NewCurriculaFinanceRow
                    R.PartOfIt = Val(Split(Z, ChrW(27))(0))
                    R.PR = Val(Split(Z, ChrW(27))(1))
                    R.Subject = Split(Z, ChrW(27))(2)
                    R.GN = "Всего"
                    R.GNSrt = 100500
                    Dim Arr = (From X As CurriculaFinanceRow In Me.Rows.Cast(Of Object)
                               Where X.Subject = Split(Z, ChrW(27))(2)
                               Select X.H).ToArray
                    R.HPW = Math.Round(Arr.Sum, 2)
                    R.H = Math.Round(Arr.Sum, 2)
                    Me.Rows.Add(R)
                Next
                ArrDolg2 = ArrDolg2.Append("Всего").ToArray
                Dim ArrP = (From X As CurriculaFinanceRow In Me.Rows.Cast(Of Object)
                             Select X.PartOfIt).ToArray
                ArrP = ArrP.Union(New Integer() {}).ToArray
                For Each P In ArrP
                    For Each D In ArrDolg2
                        Dim Arr = (From X As CurriculaFinanceRow In Me.Rows.Cast(Of Object)
                                  Where X.PartOfIt = P And X.GN = D
                                  Select X.H).ToArray
                        Dim R As CurriculaFinanceRow
                        R = Me.NewCurriculaFinanceRow
                        R.PartOfIt = P
                        R.PR = 100500
                        R.Subject = "Итого по " & Choose(P,
                                                        "обязательной части",
                                                        "выбору",
                                                        "внеур. деят-ти",
                                                        "часам ПДО")
                        R.GN = D
                        If D = "Всего" Then
                            R.GNSrt = 100500
                        Else
                            R.GNSrt = Array.IndexOf(ArrDolg2, D) + 1
                        End If
                        R.HPW = Math.Round(Arr.Sum, 2)
                        R.H = R.HPW
                        Me.Rows.Add(R)
                    Next
                Next
                For Each D In ArrDolg2
                    Dim Arr = (From X As CurriculaFinanceRow In Me.Rows.Cast(Of Object)
                                  Where X.PR = 100500 And X.GN = D
                                  Select X.H).ToArray
                    Dim R As CurriculaFinanceRow
                    R = Me.NewCurriculaFinanceRow
                    R.PartOfIt = 5
                    R.PR = 100500
                    R.Subject = "ИТОГО по учебному плану"
                    R.GN = D
                    If D = "Всего" Then
                        R.GNSrt = 100500
                    Else
                        R.GNSrt = Array.IndexOf(ArrDolg2, D) + 1
                    End If
                    R.HPW = Math.Round(Arr.Sum, 2)
                    Me.Rows.Add(R)
                Next
            End If
        End Sub
    End Class
    
    '''<summary>
'''Represents the strongly named DataTable class.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
Partial Public Class SubjectExportDataTable
    Inherits Global.System.Data.TypedTableBase(Of SubjectExportRow)
    
    Private columnCP As Global.System.Data.DataColumn
    
    Private columnSubjectUserName As Global.System.Data.DataColumn
    
    Private columnH_S_Flag As Global.System.Data.DataColumn
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.TableName = "SubjectExport"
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
    Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnCP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property SubjectUserNameColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnSubjectUserName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public ReadOnly Property H_S_FlagColumn() As Global.System.Data.DataColumn
        Get
            Return Me.columnH_S_Flag
        End Get
    End Property
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Event SubjectExportRowChanging As SubjectExportRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Event SubjectExportRowChanged As SubjectExportRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Event SubjectExportRowDeleting As SubjectExportRowChangeEventHandler
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Event SubjectExportRowDeleted As SubjectExportRowChangeEventHandler
    
End Class
    
End Class
