Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivedJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArchivedJobsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DispatcherDS = New DispatcherDS()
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
            attribute2.FixedValue = "ArchivedJobsDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArchivedStatusHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArchivedStatusHistoryRow)
        
        Private columnsthRID As Global.System.Data.DataColumn
        
        Private columnsthJobRID As Global.System.Data.DataColumn
        
        Private columnsthSusRID As Global.System.Data.DataColumn
        
        Private columnsthDTStatus As Global.System.Data.DataColumn
        
        Private columnsthReason As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ArchivedStatusHistory"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sthRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsthRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sthJobRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsthJobRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sthSusRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsthSusRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sthDTStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsthDTStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sthReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsthReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArchivedStatusHistoryRow
            Get
                Return CType(Me.Rows(index),ArchivedStatusHistoryRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedStatusHistoryRowChanging As ArchivedStatusHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedStatusHistoryRowChanged As ArchivedStatusHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedStatusHistoryRowDeleting As ArchivedStatusHistoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedStatusHistoryRowDeleted As ArchivedStatusHistoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddArchivedStatusHistoryRow(ByVal row As ArchivedStatusHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddArchivedStatusHistoryRow(ByVal parentArchivedJobsRowByrel_ArchivedJobsStatus As ArchivedJobsRow, ByVal sthSusRID As Integer, ByVal sthDTStatus As Date, ByVal sthReason As String) As ArchivedStatusHistoryRow
            Dim rowArchivedStatusHistoryRow As ArchivedStatusHistoryRow = CType(Me.NewRow,ArchivedStatusHistoryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, sthSusRID, sthDTStatus, sthReason}
            If (Not (parentArchivedJobsRowByrel_ArchivedJobsStatus) Is Nothing) Then
                columnValuesArray(1) = parentArchivedJobsRowByrel_ArchivedJobsStatus(0)
            End If
            rowArchivedStatusHistoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArchivedStatusHistoryRow)
            Return rowArchivedStatusHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBysthRID(ByVal sthRID As Integer) As ArchivedStatusHistoryRow
            Return CType(Me.Rows.Find(New Object() {sthRID}),ArchivedStatusHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArchivedStatusHistoryDataTable = CType(MyBase.Clone,ArchivedStatusHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArchivedStatusHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnsthRID = MyBase.Columns("sthRID")
            Me.columnsthJobRID = MyBase.Columns("sthJobRID")
            Me.columnsthSusRID = MyBase.Columns("sthSusRID")
            Me.columnsthDTStatus = MyBase.Columns("sthDTStatus")
            Me.columnsthReason = MyBase.Columns("sthReason")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsthRID = New Global.System.Data.DataColumn("sthRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsthRID)
            Me.columnsthJobRID = New Global.System.Data.DataColumn("sthJobRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsthJobRID)
            Me.columnsthSusRID = New Global.System.Data.DataColumn("sthSusRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsthSusRID)
            Me.columnsthDTStatus = New Global.System.Data.DataColumn("sthDTStatus", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsthDTStatus)
            Me.columnsthReason = New Global.System.Data.DataColumn("sthReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsthReason)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsthRID}, true))
            Me.columnsthRID.AutoIncrement = true
            Me.columnsthRID.AutoIncrementSeed = -1
            Me.columnsthRID.AutoIncrementStep = -1
            Me.columnsthRID.AllowDBNull = false
            Me.columnsthRID.Unique = true
            Me.columnsthReason.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewArchivedStatusHistoryRow() As ArchivedStatusHistoryRow
            Return CType(Me.NewRow,ArchivedStatusHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArchivedStatusHistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArchivedStatusHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ArchivedStatusHistoryRowChangedEvent) Is Nothing) Then
                RaiseEvent ArchivedStatusHistoryRowChanged(Me, New ArchivedStatusHistoryRowChangeEvent(CType(e.Row,ArchivedStatusHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ArchivedStatusHistoryRowChangingEvent) Is Nothing) Then
                RaiseEvent ArchivedStatusHistoryRowChanging(Me, New ArchivedStatusHistoryRowChangeEvent(CType(e.Row,ArchivedStatusHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ArchivedStatusHistoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent ArchivedStatusHistoryRowDeleted(Me, New ArchivedStatusHistoryRowChangeEvent(CType(e.Row,ArchivedStatusHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ArchivedStatusHistoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent ArchivedStatusHistoryRowDeleting(Me, New ArchivedStatusHistoryRowChangeEvent(CType(e.Row,ArchivedStatusHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveArchivedStatusHistoryRow(ByVal row As ArchivedStatusHistoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DispatcherDS = New DispatcherDS()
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
            attribute2.FixedValue = "ArchivedStatusHistoryDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RecurringJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecurringJobsRow)
        
        Private columnjobJobRID As Global.System.Data.DataColumn
        
        Private columnjobJobNumber As Global.System.Data.DataColumn
        
        Private columnjobClientRef As Global.System.Data.DataColumn
        
        Private columnjobFromClient As Global.System.Data.DataColumn
        
        Private columnjobToClient As Global.System.Data.DataColumn
        
        Private columnjobPaymentBy As Global.System.Data.DataColumn
        
        Private columnjobCost As Global.System.Data.DataColumn
        
        Private columnjobVehicle As Global.System.Data.DataColumn
        
        Private columnjobType As Global.System.Data.DataColumn
        
        Private columnjobNotes As Global.System.Data.DataColumn
        
        Private columnjobRep As Global.System.Data.DataColumn
        
        Private columnjobSusRID As Global.System.Data.DataColumn
        
        Private columnjobZonRID As Global.System.Data.DataColumn
        
        Private columnjobDTScheduledTime As Global.System.Data.DataColumn
        
        Private columnjobDTNewJob As Global.System.Data.DataColumn
        
        Private columnjobDTPendingDispatch As Global.System.Data.DataColumn
        
        Private columnjobDTJobReceived As Global.System.Data.DataColumn
        
        Private columnjobDTJobStarted As Global.System.Data.DataColumn
        
        Private columnjobDTJobComplete As Global.System.Data.DataColumn
        
        Private columnjobDTJobClosed As Global.System.Data.DataColumn
        
        Private columnjobDTLatestStatus As Global.System.Data.DataColumn
        
        Private columnjobGroup As Global.System.Data.DataColumn
        
        Private columnjobText1 As Global.System.Data.DataColumn
        
        Private columnjobText2 As Global.System.Data.DataColumn
        
        Private columnjobText3 As Global.System.Data.DataColumn
        
        Private columnjobText4 As Global.System.Data.DataColumn
        
        Private columnjobText5 As Global.System.Data.DataColumn
        
        Private columnjobText6 As Global.System.Data.DataColumn
        
        Private columnjobText7 As Global.System.Data.DataColumn
        
        Private columnjobText8 As Global.System.Data.DataColumn
        
        Private columnjobText9 As Global.System.Data.DataColumn
        
        Private columnjobYesNo1 As Global.System.Data.DataColumn
        
        Private columnjobYesNo2 As Global.System.Data.DataColumn
        
        Private columnjobYesNo3 As Global.System.Data.DataColumn
        
        Private columnjobYesNo4 As Global.System.Data.DataColumn
        
        Private columnjobYesNo5 As Global.System.Data.DataColumn
        
        Private columnjobYesNo6 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong1 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong2 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong3 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong4 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong5 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong6 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong7 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong8 As Global.System.Data.DataColumn
        
        Private columnjobNumericLong9 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng1 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng2 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng3 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng4 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng5 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng6 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng7 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng8 As Global.System.Data.DataColumn
        
        Private columnjobNumericSng9 As Global.System.Data.DataColumn
        
        Private columnjobCurrency1 As Global.System.Data.DataColumn
        
        Private columnjobCurrency2 As Global.System.Data.DataColumn
        
        Private columnjobCurrency3 As Global.System.Data.DataColumn
        
        Private columnjobCurrency4 As Global.System.Data.DataColumn
        
        Private columnjobCurrency5 As Global.System.Data.DataColumn
        
        Private columnjobCurrency6 As Global.System.Data.DataColumn
        
        Private columnjobDate1 As Global.System.Data.DataColumn
        
        Private columnjobDate2 As Global.System.Data.DataColumn
        
        Private columnjobDate3 As Global.System.Data.DataColumn
        
        Private columnjobDateTime1 As Global.System.Data.DataColumn
        
        Private columnjobDateTime2 As Global.System.Data.DataColumn
        
        Private columnjobDateTime3 As Global.System.Data.DataColumn
        
        Private columnjobMemo1 As Global.System.Data.DataColumn
        
        Private columnjobProducts As Global.System.Data.DataColumn
        
        Private columnjobToContactName As Global.System.Data.DataColumn
        
        Private columnjobToContactTel As Global.System.Data.DataColumn
        
        Private columnjobToContactMob As Global.System.Data.DataColumn
        
        Private columnjobAccountNumber As Global.System.Data.DataColumn
        
        Private columnjobCustomID As Global.System.Data.DataColumn
        
        Private columnjobLog As Global.System.Data.DataColumn
        
        Private columnjobAccAction As Global.System.Data.DataColumn
        
        Private columnjobPS As Global.System.Data.DataColumn
        
        Private columnjobPO As Global.System.Data.DataColumn
        
        Private columnjobTenantName As Global.System.Data.DataColumn
        
        Private columnjobTenantPhone As Global.System.Data.DataColumn
        
        Private columnjobDTDispatch As Global.System.Data.DataColumn
        
        Private columnjobDTRequired As Global.System.Data.DataColumn
        
        Private columnjobToAddressLine1 As Global.System.Data.DataColumn
        
        Private columnjobToAddressLine2 As Global.System.Data.DataColumn
        
        Private columnjobToSuburb As Global.System.Data.DataColumn
        
        Private columnjobToCity As Global.System.Data.DataColumn
        
        Private columnjobSiteAddress As Global.System.Data.DataColumn
        
        Private columnjobInvoiceRef As Global.System.Data.DataColumn
        
        Private columnjobEmailStatus As Global.System.Data.DataColumn
        
        Private columnjobResponseTime As Global.System.Data.DataColumn
        
        Private columnjobDTJobAccepted As Global.System.Data.DataColumn
        
        Private columnjobFromAddressLine1 As Global.System.Data.DataColumn
        
        Private columnjobFromAddressLine2 As Global.System.Data.DataColumn
        
        Private columnjobFromSuburb As Global.System.Data.DataColumn
        
        Private columnjobFromCity As Global.System.Data.DataColumn
        
        Private columnjobFromContactName As Global.System.Data.DataColumn
        
        Private columnjobFromContactTel As Global.System.Data.DataColumn
        
        Private columnjobFromContactMob As Global.System.Data.DataColumn
        
        Private columnjobList1 As Global.System.Data.DataColumn
        
        Private columnjobList2 As Global.System.Data.DataColumn
        
        Private columnjobList3 As Global.System.Data.DataColumn
        
        Private columnjobList4 As Global.System.Data.DataColumn
        
        Private columnjobList5 As Global.System.Data.DataColumn
        
        Private columnjobList6 As Global.System.Data.DataColumn
        
        Private columnjobList7 As Global.System.Data.DataColumn
        
        Private columnjobList8 As Global.System.Data.DataColumn
        
        Private columnjobList9 As Global.System.Data.DataColumn
        
        Private columnjobDTEndTime As Global.System.Data.DataColumn
        
        Private columnjobClientRID As Global.System.Data.DataColumn
        
        Private columnjobExportStatus As Global.System.Data.DataColumn
        
        Private columnjobVehicleOrder As Global.System.Data.DataColumn
        
        Private columnjobEmailAddress As Global.System.Data.DataColumn
        
        Private columnjobToPostCode As Global.System.Data.DataColumn
        
        Private columnjobToState As Global.System.Data.DataColumn
        
        Private columnjobToCountry As Global.System.Data.DataColumn
        
        Private columnjobFromPostCode As Global.System.Data.DataColumn
        
        Private columnjobFromState As Global.System.Data.DataColumn
        
        Private columnjobFromCountry As Global.System.Data.DataColumn
        
        Private columnjobDispatchCentreRID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurringJobsRowChanging As RecurringJobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurringJobsRowChanged As RecurringJobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurringJobsRowDeleting As RecurringJobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurringJobsRowDeleted As RecurringJobsRowChangeEventHandler
        
    End Class
    
End Class
