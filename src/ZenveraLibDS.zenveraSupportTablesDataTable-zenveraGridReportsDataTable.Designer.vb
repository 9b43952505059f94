Option Strict Off
Option Explicit On

Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class zenveraSupportTablesDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraSupportTablesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnsupSupportRID = New Global.System.Data.DataColumn("supSupportRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupSupportRID)
            Me.columnsupSupportDisplayName = New Global.System.Data.DataColumn("supSupportDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupSupportDisplayName)
            Me.columnsupListOrder = New Global.System.Data.DataColumn("supListOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupListOrder)
            Me.columnsupTableName = New Global.System.Data.DataColumn("supTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupTableName)
            Me.columnsupOrderByName = New Global.System.Data.DataColumn("supOrderByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupOrderByName)
            Me.columnsupShow = New Global.System.Data.DataColumn("supShow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupShow)
            Me.columnsupHideFirstCol = New Global.System.Data.DataColumn("supHideFirstCol", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupHideFirstCol)
            Me.columnsupRowHeight = New Global.System.Data.DataColumn("supRowHeight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupRowHeight)
            Me.columnsupAllowAddNew = New Global.System.Data.DataColumn("supAllowAddNew", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupAllowAddNew)
            Me.columnsupColWidths = New Global.System.Data.DataColumn("supColWidths", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupColWidths)
            Me.columnsupColTitles = New Global.System.Data.DataColumn("supColTitles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupColTitles)
            Me.columnsupColValueLists = New Global.System.Data.DataColumn("supColValueLists", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupColValueLists)
            Me.columnsupAllowDelete = New Global.System.Data.DataColumn("supAllowDelete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupAllowDelete)
            Me.columnsupColEditType = New Global.System.Data.DataColumn("supColEditType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupColEditType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsupSupportRID}, true))
            Me.columnsupSupportRID.AutoIncrement = true
            Me.columnsupSupportRID.AutoIncrementSeed = -1
            Me.columnsupSupportRID.AutoIncrementStep = -1
            Me.columnsupSupportRID.AllowDBNull = false
            Me.columnsupSupportRID.Unique = true
            Me.columnsupSupportDisplayName.MaxLength = 50
            Me.columnsupTableName.MaxLength = 50
            Me.columnsupOrderByName.MaxLength = 50
            Me.columnsupColWidths.MaxLength = 255
            Me.columnsupColTitles.MaxLength = 255
            Me.columnsupColValueLists.MaxLength = 536870910
            Me.columnsupColEditType.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewacardaSupportTablesRow() As zenveraSupportTablesRow
            Return CType(Me.NewRow,zenveraSupportTablesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New zenveraSupportTablesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(zenveraSupportTablesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.zenveraSupportTablesRowChangedEvent) Is Nothing) Then
                RaiseEvent zenveraSupportTablesRowChanged(Me, New zenveraSupportTablesRowChangeEvent(CType(e.Row,zenveraSupportTablesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.zenveraSupportTablesRowChangingEvent) Is Nothing) Then
                RaiseEvent zenveraSupportTablesRowChanging(Me, New zenveraSupportTablesRowChangeEvent(CType(e.Row,zenveraSupportTablesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.zenveraSupportTablesRowDeletedEvent) Is Nothing) Then
                RaiseEvent zenveraSupportTablesRowDeleted(Me, New zenveraSupportTablesRowChangeEvent(CType(e.Row,zenveraSupportTablesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.zenveraSupportTablesRowDeletingEvent) Is Nothing) Then
                RaiseEvent zenveraSupportTablesRowDeleting(Me, New zenveraSupportTablesRowChangeEvent(CType(e.Row,zenveraSupportTablesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveacardaSupportTablesRow(ByVal row As zenveraSupportTablesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenveraLibDS = New ZenveraLibDS()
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
            attribute2.FixedValue = "zenveraSupportTablesDataTable"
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
    Partial Public Class zenveraGridReportsDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraGridReportsRow)
        
        Private columngrpUseReport As Global.System.Data.DataColumn
        
        Private columngrpReportID As Global.System.Data.DataColumn
        
        Private columngrpGridKeyName As Global.System.Data.DataColumn
        
        Private columngrpDisplayName As Global.System.Data.DataColumn
        
        Private columngrpAllowGrouping As Global.System.Data.DataColumn
        
        Private columngrpAllowSorting As Global.System.Data.DataColumn
        
        Private columngrpShowFilter As Global.System.Data.DataColumn
        
        Private columngrpGroup1Col As Global.System.Data.DataColumn
        
        Private columngrpGroup2Col As Global.System.Data.DataColumn
        
        Private columngrpGroup3Col As Global.System.Data.DataColumn
        
        Private columngrpGroup4Col As Global.System.Data.DataColumn
        
        Private columngrpSort1Col As Global.System.Data.DataColumn
        
        Private columngrpSort2Col As Global.System.Data.DataColumn
        
        Private columngrpSort3Col As Global.System.Data.DataColumn
        
        Private columngrpSort4Col As Global.System.Data.DataColumn
        
        Private columngrpRID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "zenveraGridReports"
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
        Public ReadOnly Property grpUseReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpUseReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpReportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpReportID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpGridKeyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpGridKeyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpAllowGroupingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpAllowGrouping
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpAllowSortingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpAllowSorting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpShowFilterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpShowFilter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpGroup1ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpGroup1Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpGroup2ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpGroup2Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpGroup3ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpGroup3Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpGroup4ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpGroup4Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpSort1ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpSort1Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpSort2ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpSort2Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpSort3ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpSort3Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpSort4ColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpSort4Col
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grpRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrpRID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As zenveraGridReportsRow
            Get
                Return CType(Me.Rows(index),zenveraGridReportsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridReportsRowChanging As zenveraGridReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridReportsRowChanged As zenveraGridReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridReportsRowDeleting As zenveraGridReportsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridReportsRowDeleted As zenveraGridReportsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddacardaGridReportsRow(ByVal row As zenveraGridReportsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddacardaGridReportsRow(ByVal grpUseReport As Boolean, ByVal grpReportID As Short, ByVal grpGridKeyName As String, ByVal grpDisplayName As String, ByVal grpAllowGrouping As Boolean, ByVal grpAllowSorting As Boolean, ByVal grpShowFilter As Boolean, ByVal grpGroup1Col As Short, ByVal grpGroup2Col As Short, ByVal grpGroup3Col As Short, ByVal grpGroup4Col As Short, ByVal grpSort1Col As Short, ByVal grpSort2Col As Short, ByVal grpSort3Col As Short, ByVal grpSort4Col As Short) As zenveraGridReportsRow
            Dim rowacardaGridReportsRow As zenveraGridReportsRow = CType(Me.NewRow,zenveraGridReportsRow)
            Dim columnValuesArray() As Object = New Object() {grpUseReport, grpReportID, grpGridKeyName, grpDisplayName, grpAllowGrouping, grpAllowSorting, grpShowFilter, grpGroup1Col, grpGroup2Col, grpGroup3Col, grpGroup4Col, grpSort1Col, grpSort2Col, grpSort3Col, grpSort4Col, Nothing}
            rowacardaGridReportsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowacardaGridReportsRow)
            Return rowacardaGridReportsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBygrpRID(ByVal grpRID As Integer) As zenveraGridReportsRow
            Return CType(Me.Rows.Find(New Object() {grpRID}),zenveraGridReportsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As zenveraGridReportsDataTable = CType(MyBase.Clone,zenveraGridReportsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New zenveraGridReportsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngrpUseReport = MyBase.Columns("grpUseReport")
            Me.columngrpReportID = MyBase.Columns("grpReportID")
            Me.columngrpGridKeyName = MyBase.Columns("grpGridKeyName")
            Me.columngrpDisplayName = MyBase.Columns("grpDisplayName")
            Me.columngrpAllowGrouping = MyBase.Columns("grpAllowGrouping")
            Me.columngrpAllowSorting = MyBase.Columns("grpAllowSorting")
            Me.columngrpShowFilter = MyBase.Columns("grpShowFilter")
            Me.columngrpGroup1Col = MyBase.Columns("grpGroup1Col")
            Me.columngrpGroup2Col = MyBase.Columns("grpGroup2Col")
            Me.columngrpGroup3Col = MyBase.Columns("grpGroup3Col")
            Me.columngrpGroup4Col = MyBase.Columns("grpGroup4Col")
            Me.columngrpSort1Col = MyBase.Columns("grpSort1Col")
            Me.columngrpSort2Col = MyBase.Columns("grpSort2Col")
            Me.columngrpSort3Col = MyBase.Columns("grpSort3Col")
            Me.columngrpSort4Col = MyBase.Columns("grpSort4Col")
            Me.columngrpRID = MyBase.Columns("grpRID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngrpUseReport = New Global.System.Data.DataColumn("grpUseReport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpUseReport)
            Me.columngrpReportID = New Global.System.Data.DataColumn("grpReportID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpReportID)
            Me.columngrpGridKeyName = New Global.System.Data.DataColumn("grpGridKeyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpGridKeyName)
            Me.columngrpDisplayName = New Global.System.Data.DataColumn("grpDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpDisplayName)
            Me.columngrpAllowGrouping = New Global.System.Data.DataColumn("grpAllowGrouping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpAllowGrouping)
            Me.columngrpAllowSorting = New Global.System.Data.DataColumn("grpAllowSorting", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpAllowSorting)
            Me.columngrpShowFilter = New Global.System.Data.DataColumn("grpShowFilter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpShowFilter)
            Me.columngrpGroup1Col = New Global.System.Data.DataColumn("grpGroup1Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpGroup1Col)
            Me.columngrpGroup2Col = New Global.System.Data.DataColumn("grpGroup2Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpGroup2Col)
            Me.columngrpGroup3Col = New Global.System.Data.DataColumn("grpGroup3Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpGroup3Col)
            Me.columngrpGroup4Col = New Global.System.Data.DataColumn("grpGroup4Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpGroup4Col)
            Me.columngrpSort1Col = New Global.System.Data.DataColumn("grpSort1Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpSort1Col)
            Me.columngrpSort2Col = New Global.System.Data.DataColumn("grpSort2Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpSort2Col)
            Me.columngrpSort3Col = New Global.System.Data.DataColumn("grpSort3Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpSort3Col)
            Me.columngrpSort4Col = New Global.System.Data.DataColumn("grpSort4Col", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpSort4Col)
            Me.columngrpRID = New Global.System.Data.DataColumn("grpRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrpRID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngrpRID}, true))
            Me.columngrpGridKeyName.MaxLength = 50
            Me.columngrpDisplayName.MaxLength = 50
            Me.columngrpRID.AutoIncrement = true
            Me.columngrpRID.AutoIncrementSeed = -1
            Me.columngrpRID.AutoIncrementStep = -1
            Me.columngrpRID.AllowDBNull = false
            Me.columngrpRID.Unique = true
        End Sub
        
    End Class
    
End Class
