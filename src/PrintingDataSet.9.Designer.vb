Option Strict Off
Option Explicit On

Partial Public Class PrintingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Notification2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Notification2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCT1 = MyBase.Columns("CT1")
            Me.columnAIndex = MyBase.Columns("AIndex")
            Me.columnTypeOfLine = MyBase.Columns("TypeOfLine")
            Me.columnSortAndShow = MyBase.Columns("SortAndShow")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnGN = MyBase.Columns("GN")
            Me.columnNC = MyBase.Columns("NC")
            Me.columnNC1 = MyBase.Columns("NC1")
            Me.columnNC2 = MyBase.Columns("NC2")
            Me.columnH = MyBase.Columns("H")
            Me.columnFIOShort = MyBase.Columns("FIOShort")
            Me.columnTheHeader1 = MyBase.Columns("TheHeader1")
            Me.columnTheHeader2 = MyBase.Columns("TheHeader2")
            Me.columnBottom1 = MyBase.Columns("Bottom1")
            Me.columnBottom2 = MyBase.Columns("Bottom2")
            Me.columnBottom3 = MyBase.Columns("Bottom3")
            Me.columnBottom4 = MyBase.Columns("Bottom4")
            Me.columnBottom5 = MyBase.Columns("Bottom5")
            Me.columnBottom6 = MyBase.Columns("Bottom6")
            Me.columnBottom7 = MyBase.Columns("Bottom7")
            Me.columnBottom8 = MyBase.Columns("Bottom8")
            Me.columnShowBottom1 = MyBase.Columns("ShowBottom1")
            Me.columnShowBottom2 = MyBase.Columns("ShowBottom2")
            Me.columnShowBottom3 = MyBase.Columns("ShowBottom3")
            Me.columnShowBottom4 = MyBase.Columns("ShowBottom4")
            Me.columnShowBottom5 = MyBase.Columns("ShowBottom5")
            Me.columnShowBottom6 = MyBase.Columns("ShowBottom6")
            Me.columnShowBottom7 = MyBase.Columns("ShowBottom7")
            Me.columnShowBottom8 = MyBase.Columns("ShowBottom8")
            Me.columnShowKids = MyBase.Columns("ShowKids")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCT1 = New Global.System.Data.DataColumn("CT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT1)
            Me.columnAIndex = New Global.System.Data.DataColumn("AIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIndex)
            Me.columnTypeOfLine = New Global.System.Data.DataColumn("TypeOfLine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeOfLine)
            Me.columnSortAndShow = New Global.System.Data.DataColumn("SortAndShow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortAndShow)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnGN = New Global.System.Data.DataColumn("GN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN)
            Me.columnNC = New Global.System.Data.DataColumn("NC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNC)
            Me.columnNC1 = New Global.System.Data.DataColumn("NC1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNC1)
            Me.columnNC2 = New Global.System.Data.DataColumn("NC2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNC2)
            Me.columnH = New Global.System.Data.DataColumn("H", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH)
            Me.columnFIOShort = New Global.System.Data.DataColumn("FIOShort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIOShort)
            Me.columnTheHeader1 = New Global.System.Data.DataColumn("TheHeader1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheHeader1)
            Me.columnTheHeader2 = New Global.System.Data.DataColumn("TheHeader2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheHeader2)
            Me.columnBottom1 = New Global.System.Data.DataColumn("Bottom1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom1)
            Me.columnBottom2 = New Global.System.Data.DataColumn("Bottom2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom2)
            Me.columnBottom3 = New Global.System.Data.DataColumn("Bottom3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom3)
            Me.columnBottom4 = New Global.System.Data.DataColumn("Bottom4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom4)
            Me.columnBottom5 = New Global.System.Data.DataColumn("Bottom5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom5)
            Me.columnBottom6 = New Global.System.Data.DataColumn("Bottom6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom6)
            Me.columnBottom7 = New Global.System.Data.DataColumn("Bottom7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom7)
            Me.columnBottom8 = New Global.System.Data.DataColumn("Bottom8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottom8)
            Me.columnShowBottom1 = New Global.System.Data.DataColumn("ShowBottom1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom1)
            Me.columnShowBottom2 = New Global.System.Data.DataColumn("ShowBottom2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom2)
            Me.columnShowBottom3 = New Global.System.Data.DataColumn("ShowBottom3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom3)
            Me.columnShowBottom4 = New Global.System.Data.DataColumn("ShowBottom4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom4)
            Me.columnShowBottom5 = New Global.System.Data.DataColumn("ShowBottom5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom5)
            Me.columnShowBottom6 = New Global.System.Data.DataColumn("ShowBottom6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom6)
            Me.columnShowBottom7 = New Global.System.Data.DataColumn("ShowBottom7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom7)
            Me.columnShowBottom8 = New Global.System.Data.DataColumn("ShowBottom8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowBottom8)
            Me.columnShowKids = New Global.System.Data.DataColumn("ShowKids", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowKids)
            Me.columnCT1.AllowDBNull = false
            Me.columnAIndex.AllowDBNull = false
            Me.columnTypeOfLine.AllowDBNull = false
            Me.columnSubject.AllowDBNull = false
            Me.columnGN.AllowDBNull = false
            Me.columnNC.AllowDBNull = false
            Me.columnNC.DefaultValue = CType(0,Integer)
            Me.columnNC1.AllowDBNull = false
            Me.columnNC1.DefaultValue = CType(0,Integer)
            Me.columnNC2.AllowDBNull = false
            Me.columnNC2.DefaultValue = CType(0,Integer)
            Me.columnH.AllowDBNull = false
            Me.columnH.DefaultValue = CType(0,Single)
            Me.columnFIOShort.AllowDBNull = false
            Me.columnTheHeader1.AllowDBNull = false
            Me.columnTheHeader2.AllowDBNull = false
            Me.columnTheHeader2.Caption = "TheHeader"
            Me.columnBottom1.AllowDBNull = false
            Me.columnBottom2.AllowDBNull = false
            Me.columnBottom2.Caption = "Bottom1"
            Me.columnBottom3.AllowDBNull = false
            Me.columnBottom3.Caption = "Bottom1"
            Me.columnBottom4.AllowDBNull = false
            Me.columnBottom4.Caption = "Bottom1"
            Me.columnBottom5.AllowDBNull = false
            Me.columnBottom5.Caption = "Bottom1"
            Me.columnShowBottom1.AllowDBNull = false
            Me.columnShowBottom1.DefaultValue = CType(1,Integer)
            Me.columnShowBottom2.AllowDBNull = false
            Me.columnShowBottom2.Caption = "Show1"
            Me.columnShowBottom2.DefaultValue = CType(1,Integer)
            Me.columnShowBottom3.AllowDBNull = false
            Me.columnShowBottom3.Caption = "Show1"
            Me.columnShowBottom3.DefaultValue = CType(1,Integer)
            Me.columnShowBottom4.AllowDBNull = false
            Me.columnShowBottom4.Caption = "Show1"
            Me.columnShowBottom4.DefaultValue = CType(1,Integer)
            Me.columnShowBottom5.AllowDBNull = false
            Me.columnShowBottom5.Caption = "Show1"
            Me.columnShowBottom5.DefaultValue = CType(1,Integer)
            Me.columnShowBottom6.AllowDBNull = false
            Me.columnShowBottom6.Caption = "Show1"
            Me.columnShowBottom6.DefaultValue = CType(1,Integer)
            Me.columnShowBottom7.AllowDBNull = false
            Me.columnShowBottom7.DefaultValue = CType(1,Integer)
            Me.columnShowBottom8.AllowDBNull = false
            Me.columnShowBottom8.DefaultValue = CType("1",String)
            Me.columnShowKids.AllowDBNull = false
            Me.columnShowKids.DefaultValue = CType(1,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewNotification2Row() As Notification2Row
            Return CType(Me.NewRow,Notification2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Notification2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Notification2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Notification2RowChangedEvent) Is Nothing) Then
                RaiseEvent Notification2RowChanged(Me, New Notification2RowChangeEvent(CType(e.Row,Notification2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Notification2RowChangingEvent) Is Nothing) Then
                RaiseEvent Notification2RowChanging(Me, New Notification2RowChangeEvent(CType(e.Row,Notification2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Notification2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Notification2RowDeleted(Me, New Notification2RowChangeEvent(CType(e.Row,Notification2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Notification2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Notification2RowDeleting(Me, New Notification2RowChangeEvent(CType(e.Row,Notification2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveNotification2Row(ByVal row As Notification2Row)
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
            attribute2.FixedValue = "Notification2DataTable"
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
    End Class
    
End Class
