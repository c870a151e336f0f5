Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Notification2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Notification2Row)
        
        Private Sub UpdateTotals(ByVal CDS As CurDataSet)
            Dim FFY1 As Date = UsefulModule.FirstDayOfTheYear
            Dim YearL As String = FFY1.Year & "/" & FFY1.Year + 1 - 2000
            Dim CT1Array As Integer() = (From X As Notification2Row
                                         In Rows
                                         Select X.CT1).ToArray
            CT1Array = CT1Array.Union(New Integer() {}).ToArray
            For N1 As Integer = 0 To UBound(CT1Array)
                Dim CT1 As Integer = CT1Array(N1)
                Dim TypeOfLineArray As Integer() = (From X As Notification2Row
                                                    In Rows
                                                    Where X.CT1 = CT1
                                                    Select X.TypeOfLine).ToArray
                TypeOfLineArray = TypeOfLineArray.Union(New Integer() {}).ToArray
                Array.Sort(TypeOfLineArray)
                Dim TotalArr As Double() = {}
                For N2 As Integer = 0 To UBound(TypeOfLineArray)
                    Dim TypeOfLine As Integer = TypeOfLineArray(N2)
                    Dim Total As Double = (From X As Notification2Row
                                           In Rows
                                           Where X.CT1 = CT1 And X.TypeOfLine = TypeOfLine
                                           Select X.H).ToArray.Sum
                    Total = Math.Round(Total, 2)
                    TotalArr = TotalArr.Append(Total).ToArray
                Next

                Dim TheHeader2 As String = "настоящим уведомляем Вас о том, что объем предварительной учебной нагрузки на " & YearL & " учебный год составляет для Вас "
                TheHeader2 = TheHeader2 & Format(Math.Round(TotalArr.Sum, 2), "##0.00") & " " & UsefulModule.HoursText(Math.Round(TotalArr.Sum, 2))
                TheHeader2 = TheHeader2 & ", а именно:"

                Dim FIO As String() = FioToArray(CDS.Tarif1.FindByCT1(CT1).FIO)
                Dim Bottom1 As String = "С уведомлением ознакомлен" & Choose(BoyOrGirl(FIO(2)), "а", "", "(а)") & ". Второй экземпляр настоящего уведомления получил" & Choose(BoyOrGirl(FIO(2)), "а", "", "(а)") & " на руки."
                Dim Bottom2 As String = "________________________ ________________________ «____» ____________ " & My.MySettings.Default.DayOn.Year & " г."
                Dim Bottom3 As String = "С предварительной учебной нагрузкой на " & YearL & " учебный год"
                Dim Bottom4 As String = Choose(BoyOrGirl(FIO(2)), "Согласна", "Согласен", "Согласен(на)") & "  _________________________ _________________ «_____» _________ " & My.MySettings.Default.DayOn.Year & " г."
                Dim Bottom5 As String = "НЕ " & Choose(BoyOrGirl(FIO(2)), "согласна", "согласен", "согласен(на)") & " _______________________ _________________ «_____» _________ " & My.MySettings.Default.DayOn.Year & " г."
                Dim Bottom6 As String = "* Указанный в настоящем уведомлении объем учебной нагрузки является предварительным и может быть увеличен или уменьшен по состоянию на " & Format(FFY1, "dd MMMM yyyy") & " года."

                For Each NotificationRow As Notification2Row In Me.Select("CT1 =" & CT1)
                    With NotificationRow
                        .TheHeader2 = TheHeader2
                        .Bottom1 = Bottom1
                        .Bottom2 = Bottom2
                        .Bottom3 = Bottom3
                        .Bottom4 = Bottom4
                        .Bottom5 = Bottom5
                        .Bottom6 = Bottom6
                    End With
                Next
            Next


        End Sub

        Private Function IOFunction(ByVal S As String()) As String
            If S(1) = "" Or S(2) = "" Then
                Return S(0)
            Else
                Return S(1) & " " & S(2)
            End If
        End Function

        Private Function ShortFio(ByVal S As String()) As String
            Dim FIO = S(0)
            If S(1).Length >= 1 And S(2).Length >= 1 Then
                Return S(0) & " " & Left(S(1), 1) & "." & Left(S(2), 1) & "."
            Else
                Return S(0)
            End If
        End Function
        Private Function FioToArray(FIO As String) As String()
            FIO = Trim(FIO)
            Dim OldLength As Integer = FIO.Length
            Do
                FIO = Replace(FIO, "  ", " ")
                If OldLength = FIO.Length Then Exit Do
                OldLength = FIO.Length
            Loop
            Dim Result As String() = {FIO, "", ""}
            Dim FIOW = Split(FIO, " ")
            If FIOW.Length = 3 Then
                For N As Integer = 0 To UBound(FIOW)
                    FIOW(N) = UCase(FIOW(N))
                    If FIOW(N).Length > 1 Then FIOW(N) = Left(FIOW(N), 1) & LCase(Right(FIOW(N), FIOW(N).Length - 1))
                Next
                Return FIOW
            End If

            Return Result
        End Function

        Private Function BoyOrGirl(O As String) As Byte
            If O = "" Then Return 3
            Dim O2 As String = "XXX" & O
            O2 = Right(O2, 1)
            If O2 = "а" Then Return 1
            If O2 = "ч" Then Return 2
            Return 3
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AccountantDepartmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountantDepartmentRow)
        
        Private columnA As Global.System.Data.DataColumn
        
        Private columnB As Global.System.Data.DataColumn
        
        Private columnC As Global.System.Data.DataColumn
        
        Private columnD As Global.System.Data.DataColumn
        
        Private columnE As Global.System.Data.DataColumn
        
        Private columnF As Global.System.Data.DataColumn
        
        Private columnG As Global.System.Data.DataColumn
        
        Private columnH As Global.System.Data.DataColumn
        
        Private columnI As Global.System.Data.DataColumn
        
        Private columnJ As Global.System.Data.DataColumn
        
        Private columnK As Global.System.Data.DataColumn
        
        Private columnSRT As Global.System.Data.DataColumn
        
        Private columnMistake As Global.System.Data.DataColumn
        
        Private columnMarkScjoolGroups As Global.System.Data.DataColumn
        
        Private columnNegatives As Global.System.Data.DataColumn
        
        Private columnCodePosition As Global.System.Data.DataColumn
        
        Private columnCodeFamily As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AccountantDepartment"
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
        Public ReadOnly Property AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SRTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSRT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MistakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMistake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarkScjoolGroupsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarkScjoolGroups
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NegativesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNegatives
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AccountantDepartmentRow
            Get
                Return CType(Me.Rows(index),AccountantDepartmentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AccountantDepartmentRowChanging As AccountantDepartmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AccountantDepartmentRowChanged As AccountantDepartmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event AccountantDepartmentRowDeleting As AccountantDepartmentRowChangeEventHandler
        
    End Class
    
End Class
