Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SubjectsPropertiesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubjectsProperties = CType(Me.Table,SubjectsPropertiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CP() As Integer
            Get
                Return CType(Me(Me.tableSubjectsProperties.CPColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjectsProperties.CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubjectName() As String
            Get
                Return CType(Me(Me.tableSubjectsProperties.SubjectNameColumn),String)
            End Get
            Set
                Me(Me.tableSubjectsProperties.SubjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartOfCur() As Integer
            Get
                Return CType(Me(Me.tableSubjectsProperties.PartOfCurColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjectsProperties.PartOfCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OLDPartOfCur() As Integer
            Get
                Return CType(Me(Me.tableSubjectsProperties.OLDPartOfCurColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjectsProperties.OLDPartOfCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PR() As Integer
            Get
                Return CType(Me(Me.tableSubjectsProperties.PRColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjectsProperties.PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OLDPR() As Integer
            Get
                Return CType(Me(Me.tableSubjectsProperties.OLDPRColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjectsProperties.OLDPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InDB() As Integer
            Get
                Return CType(Me(Me.tableSubjectsProperties.InDBColumn),Integer)
            End Get
            Set
                Me(Me.tableSubjectsProperties.InDBColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PartOfCurriculaRow
        Inherits Global.System.Data.DataRow
        
        Private tablePartOfCurricula As PartOfCurriculaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePartOfCurricula = CType(Me.Table,PartOfCurriculaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartOfCur() As Integer
            Get
                Return CType(Me(Me.tablePartOfCurricula.PartOfCurColumn),Integer)
            End Get
            Set
                Me(Me.tablePartOfCurricula.PartOfCurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PartOfCurText() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartOfCurricula.PartOfCurTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PartOfCurText' в таблице 'PartOfCurricula' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartOfCurricula.PartOfCurTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPartOfCurTextNull() As Boolean
            Return Me.IsNull(Me.tablePartOfCurricula.PartOfCurTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPartOfCurTextNull()
            Me(Me.tablePartOfCurricula.PartOfCurTextColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PRTableRow
        Inherits Global.System.Data.DataRow
        
        Private tablePRTable As PRTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePRTable = CType(Me.Table,PRTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PR() As Integer
            Get
                Return CType(Me(Me.tablePRTable.PRColumn),Integer)
            End Get
            Set
                Me(Me.tablePRTable.PRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRTable.PRNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PRName' в таблице 'PRTable' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRTable.PRNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRNameNull() As Boolean
            Return Me.IsNull(Me.tablePRTable.PRNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRNameNull()
            Me(Me.tablePRTable.PRNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Notification1Row
        Inherits Global.System.Data.DataRow
        
        Private tableNotification1 As Notification1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNotification1 = CType(Me.Table,Notification1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT1() As Integer
            Get
                Return CType(Me(Me.tableNotification1.CT1Column),Integer)
            End Get
            Set
                Me(Me.tableNotification1.CT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIO() As String
            Get
                Return CType(Me(Me.tableNotification1.FIOColumn),String)
            End Get
            Set
                Me(Me.tableNotification1.FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UseMe() As Integer
            Get
                Return CType(Me(Me.tableNotification1.UseMeColumn),Integer)
            End Get
            Set
                Me(Me.tableNotification1.UseMeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UseMeText() As String
            Get
                Return CType(Me(Me.tableNotification1.UseMeTextColumn),String)
            End Get
            Set
                Me(Me.tableNotification1.UseMeTextColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Notification2Row
        Inherits Global.System.Data.DataRow
        
        Private tableNotification2 As Notification2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNotification2 = CType(Me.Table,Notification2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CT1() As Integer
            Get
                Return CType(Me(Me.tableNotification2.CT1Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.CT1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AIndex() As Integer
            Get
                Return CType(Me(Me.tableNotification2.AIndexColumn),Integer)
            End Get
            Set
                Me(Me.tableNotification2.AIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TypeOfLine() As Integer
            Get
                Return CType(Me(Me.tableNotification2.TypeOfLineColumn),Integer)
            End Get
            Set
                Me(Me.tableNotification2.TypeOfLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SortAndShow() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNotification2.SortAndShowColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SortAndShow' в таблице 'Notification2' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotification2.SortAndShowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Subject() As String
            Get
                Return CType(Me(Me.tableNotification2.SubjectColumn),String)
            End Get
            Set
                Me(Me.tableNotification2.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GN() As String
            Get
                Return CType(Me(Me.tableNotification2.GNColumn),String)
            End Get
            Set
                Me(Me.tableNotification2.GNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NC() As Integer
            Get
                Return CType(Me(Me.tableNotification2.NCColumn),Integer)
            End Get
            Set
                Me(Me.tableNotification2.NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NC1() As Integer
            Get
                Return CType(Me(Me.tableNotification2.NC1Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.NC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NC2() As Integer
            Get
                Return CType(Me(Me.tableNotification2.NC2Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.NC2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property H() As Single
            Get
                Return CType(Me(Me.tableNotification2.HColumn),Single)
            End Get
            Set
                Me(Me.tableNotification2.HColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIOShort() As String
            Get
                Return CType(Me(Me.tableNotification2.FIOShortColumn),String)
            End Get
            Set
                Me(Me.tableNotification2.FIOShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TheHeader1() As String
            Get
                Return CType(Me(Me.tableNotification2.TheHeader1Column),String)
            End Get
            Set
                Me(Me.tableNotification2.TheHeader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TheHeader2() As String
            Get
                Return CType(Me(Me.tableNotification2.TheHeader2Column),String)
            End Get
            Set
                Me(Me.tableNotification2.TheHeader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom1() As String
            Get
                Return CType(Me(Me.tableNotification2.Bottom1Column),String)
            End Get
            Set
                Me(Me.tableNotification2.Bottom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom2() As String
            Get
                Return CType(Me(Me.tableNotification2.Bottom2Column),String)
            End Get
            Set
                Me(Me.tableNotification2.Bottom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom3() As String
            Get
                Return CType(Me(Me.tableNotification2.Bottom3Column),String)
            End Get
            Set
                Me(Me.tableNotification2.Bottom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom4() As String
            Get
                Return CType(Me(Me.tableNotification2.Bottom4Column),String)
            End Get
            Set
                Me(Me.tableNotification2.Bottom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom5() As String
            Get
                Return CType(Me(Me.tableNotification2.Bottom5Column),String)
            End Get
            Set
                Me(Me.tableNotification2.Bottom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom6() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotification2.Bottom6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Bottom6' в таблице 'Notification2' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotification2.Bottom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom7() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotification2.Bottom7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Bottom7' в таблице 'Notification2' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotification2.Bottom7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bottom8() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotification2.Bottom8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'Bottom8' в таблице 'Notification2' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotification2.Bottom8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom1() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom1Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom2() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom2Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom3() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom3Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom4() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom4Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom5() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom5Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom6() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom6Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom7() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom7Column),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowBottom8() As String
            Get
                Return CType(Me(Me.tableNotification2.ShowBottom8Column),String)
            End Get
            Set
                Me(Me.tableNotification2.ShowBottom8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShowKids() As Integer
            Get
                Return CType(Me(Me.tableNotification2.ShowKidsColumn),Integer)
            End Get
            Set
                Me(Me.tableNotification2.ShowKidsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSortAndShowNull() As Boolean
            Return Me.IsNull(Me.tableNotification2.SortAndShowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSortAndShowNull()
            Me(Me.tableNotification2.SortAndShowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBottom6Null() As Boolean
            Return Me.IsNull(Me.tableNotification2.Bottom6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBottom6Null()
            Me(Me.tableNotification2.Bottom6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBottom7Null() As Boolean
            Return Me.IsNull(Me.tableNotification2.Bottom7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBottom7Null()
            Me(Me.tableNotification2.Bottom7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBottom8Null() As Boolean
            Return Me.IsNull(Me.tableNotification2.Bottom8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBottom8Null()
            Me(Me.tableNotification2.Bottom8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AccountantDepartmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccountantDepartment As AccountantDepartmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccountantDepartment = CType(Me.Table,AccountantDepartmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property A() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountantDepartment.AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'A' в таблице 'AccountantDepartment' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountantDepartment.AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property B() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccountantDepartment.BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'B' в таблице 'AccountantDepartment' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccountantDepartment.BColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
