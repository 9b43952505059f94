Option Strict Off
Option Explicit On

Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet

    Partial Public Class zenveraFieldSourceDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraFieldSourceRow)

        Private columnfsrRID As Global.System.Data.DataColumn

        Private columnfsrDisplayName As Global.System.Data.DataColumn

        Private columnfsrTableName As Global.System.Data.DataColumn

        Private columnfsrFieldName As Global.System.Data.DataColumn

        Private columnfsrFieldType As Global.System.Data.DataColumn

        Private columnfsrListOrder As Global.System.Data.DataColumn

        Private columnfsrMMExclude As Global.System.Data.DataColumn

        Private columnfsrMainExclude As Global.System.Data.DataColumn

        Private columnfsrValueList As Global.System.Data.DataColumn

        Private columnfsrFieldID As Global.System.Data.DataColumn

        Private columnfsrNonDbField As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddacardaFieldSourceRow(ByVal row As zenveraFieldSourceRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddacardaFieldSourceRow( _
                    ByVal fsrDisplayName As String, _
                    ByVal fsrTableName As String, _
                    ByVal fsrFieldName As String, _
                    ByVal fsrFieldType As String, _
                    ByVal fsrListOrder As Short, _
                    ByVal fsrMMExclude As Boolean, _
                    ByVal fsrMainExclude As Boolean, _
                    ByVal fsrValueList As String, _
                    ByVal fsrFieldID As Integer, _
                    ByVal fsrNonDbField As Boolean) As zenveraFieldSourceRow
            Dim rowacardaFieldSourceRow As zenveraFieldSourceRow = CType(Me.NewRow, zenveraFieldSourceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fsrDisplayName, fsrTableName, fsrFieldName, fsrFieldType, fsrListOrder, fsrMMExclude, fsrMainExclude, fsrValueList, fsrFieldID, fsrNonDbField}
            rowacardaFieldSourceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowacardaFieldSourceRow)
            Return rowacardaFieldSourceRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByfsrRID(ByVal fsrRID As Integer) As zenveraFieldSourceRow
            Return CType(Me.Rows.Find(New Object() {fsrRID}), zenveraFieldSourceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As zenveraFieldSourceDataTable = CType(MyBase.Clone, zenveraFieldSourceDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New zenveraFieldSourceDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnfsrRID = MyBase.Columns("fsrRID")
            Me.columnfsrDisplayName = MyBase.Columns("fsrDisplayName")
            Me.columnfsrTableName = MyBase.Columns("fsrTableName")
            Me.columnfsrFieldName = MyBase.Columns("fsrFieldName")
            Me.columnfsrFieldType = MyBase.Columns("fsrFieldType")
            Me.columnfsrListOrder = MyBase.Columns("fsrListOrder")
            Me.columnfsrMMExclude = MyBase.Columns("fsrMMExclude")
            Me.columnfsrMainExclude = MyBase.Columns("fsrMainExclude")
            Me.columnfsrValueList = MyBase.Columns("fsrValueList")
            Me.columnfsrFieldID = MyBase.Columns("fsrFieldID")
            Me.columnfsrNonDbField = MyBase.Columns("fsrNonDbField")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnfsrRID = New Global.System.Data.DataColumn("fsrRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrRID)
            Me.columnfsrDisplayName = New Global.System.Data.DataColumn("fsrDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrDisplayName)
            Me.columnfsrTableName = New Global.System.Data.DataColumn("fsrTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrTableName)
            Me.columnfsrFieldName = New Global.System.Data.DataColumn("fsrFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrFieldName)
            Me.columnfsrFieldType = New Global.System.Data.DataColumn("fsrFieldType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrFieldType)
            Me.columnfsrListOrder = New Global.System.Data.DataColumn("fsrListOrder", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrListOrder)
            Me.columnfsrMMExclude = New Global.System.Data.DataColumn("fsrMMExclude", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrMMExclude)
            Me.columnfsrMainExclude = New Global.System.Data.DataColumn("fsrMainExclude", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrMainExclude)
            Me.columnfsrValueList = New Global.System.Data.DataColumn("fsrValueList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrValueList)
            Me.columnfsrFieldID = New Global.System.Data.DataColumn("fsrFieldID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrFieldID)
            Me.columnfsrNonDbField = New Global.System.Data.DataColumn("fsrNonDbField", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrNonDbField)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfsrRID}, True))
            Me.columnfsrRID.AutoIncrement = True
            Me.columnfsrRID.AutoIncrementSeed = -1
            Me.columnfsrRID.AutoIncrementStep = -1
            Me.columnfsrRID.AllowDBNull = False
            Me.columnfsrRID.Unique = True
            Me.columnfsrDisplayName.MaxLength = 50
            Me.columnfsrTableName.MaxLength = 50
            Me.columnfsrFieldName.MaxLength = 255
            Me.columnfsrFieldType.MaxLength = 50
            Me.columnfsrValueList.MaxLength = 536870910
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewacardaFieldSourceRow() As zenveraFieldSourceRow
            Return CType(Me.NewRow, zenveraFieldSourceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New zenveraFieldSourceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(zenveraFieldSourceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.zenveraFieldSourceRowChangedEvent) Is Nothing) Then
                RaiseEvent zenveraFieldSourceRowChanged(Me, New zenveraFieldSourceRowChangeEvent(CType(e.Row, zenveraFieldSourceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.zenveraFieldSourceRowChangingEvent) Is Nothing) Then
                RaiseEvent zenveraFieldSourceRowChanging(Me, New zenveraFieldSourceRowChangeEvent(CType(e.Row, zenveraFieldSourceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.zenveraFieldSourceRowDeletedEvent) Is Nothing) Then
                RaiseEvent zenveraFieldSourceRowDeleted(Me, New zenveraFieldSourceRowChangeEvent(CType(e.Row, zenveraFieldSourceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.zenveraFieldSourceRowDeletingEvent) Is Nothing) Then
                RaiseEvent zenveraFieldSourceRowDeleting(Me, New zenveraFieldSourceRowChangeEvent(CType(e.Row, zenveraFieldSourceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveacardaFieldSourceRow(ByVal row As zenveraFieldSourceRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "zenveraFieldSourceDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class zenveraSupportTablesDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraSupportTablesRow)

        Private columnsupSupportRID As Global.System.Data.DataColumn

        Private columnsupSupportDisplayName As Global.System.Data.DataColumn

        Private columnsupListOrder As Global.System.Data.DataColumn

        Private columnsupTableName As Global.System.Data.DataColumn

        Private columnsupOrderByName As Global.System.Data.DataColumn

        Private columnsupShow As Global.System.Data.DataColumn

        Private columnsupHideFirstCol As Global.System.Data.DataColumn

        Private columnsupRowHeight As Global.System.Data.DataColumn

        Private columnsupAllowAddNew As Global.System.Data.DataColumn

        Private columnsupColWidths As Global.System.Data.DataColumn

        Private columnsupColTitles As Global.System.Data.DataColumn

        Private columnsupColValueLists As Global.System.Data.DataColumn

        Private columnsupAllowDelete As Global.System.Data.DataColumn

        Private columnsupColEditType As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "zenveraSupportTables"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supSupportRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupSupportRID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supSupportDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupSupportDisplayName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supListOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupListOrder
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupTableName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supOrderByNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupOrderByName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupShow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supHideFirstColColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupHideFirstCol
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supRowHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupRowHeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supAllowAddNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupAllowAddNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supColWidthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupColWidths
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supColTitlesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupColTitles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supColValueListsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupColValueLists
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supAllowDeleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupAllowDelete
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property supColEditTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupColEditType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As zenveraSupportTablesRow
            Get
                Return CType(Me.Rows(index), zenveraSupportTablesRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event zenveraSupportTablesRowChanging As zenveraSupportTablesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event zenveraSupportTablesRowChanged As zenveraSupportTablesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event zenveraSupportTablesRowDeleting As zenveraSupportTablesRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event zenveraSupportTablesRowDeleted As zenveraSupportTablesRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddacardaSupportTablesRow(ByVal row As zenveraSupportTablesRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddacardaSupportTablesRow( _
                    ByVal supSupportDisplayName As String, _
                    ByVal supListOrder As Integer, _
                    ByVal supTableName As String, _
                    ByVal supOrderByName As String, _
                    ByVal supShow As Boolean, _
                    ByVal supHideFirstCol As Boolean, _
                    ByVal supRowHeight As Integer, _
                    ByVal supAllowAddNew As Boolean, _
                    ByVal supColWidths As String, _
                    ByVal supColTitles As String, _
                    ByVal supColValueLists As String, _
                    ByVal supAllowDelete As Boolean, _
                    ByVal supColEditType As String) As zenveraSupportTablesRow
            Dim rowacardaSupportTablesRow As zenveraSupportTablesRow = CType(Me.NewRow, zenveraSupportTablesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, supSupportDisplayName, supListOrder, supTableName, supOrderByName, supShow, supHideFirstCol, supRowHeight, supAllowAddNew, supColWidths, supColTitles, supColValueLists, supAllowDelete, supColEditType}
            rowacardaSupportTablesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowacardaSupportTablesRow)
            Return rowacardaSupportTablesRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindBysupSupportRID(ByVal supSupportRID As Integer) As zenveraSupportTablesRow
            Return CType(Me.Rows.Find(New Object() {supSupportRID}), zenveraSupportTablesRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As zenveraSupportTablesDataTable = CType(MyBase.Clone, zenveraSupportTablesDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New zenveraSupportTablesDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnsupSupportRID = MyBase.Columns("supSupportRID")
            Me.columnsupSupportDisplayName = MyBase.Columns("supSupportDisplayName")
            Me.columnsupListOrder = MyBase.Columns("supListOrder")
            Me.columnsupTableName = MyBase.Columns("supTableName")
            Me.columnsupOrderByName = MyBase.Columns("supOrderByName")
            Me.columnsupShow = MyBase.Columns("supShow")
            Me.columnsupHideFirstCol = MyBase.Columns("supHideFirstCol")
            Me.columnsupRowHeight = MyBase.Columns("supRowHeight")
            Me.columnsupAllowAddNew = MyBase.Columns("supAllowAddNew")
            Me.columnsupColWidths = MyBase.Columns("supColWidths")
            Me.columnsupColTitles = MyBase.Columns("supColTitles")
            Me.columnsupColValueLists = MyBase.Columns("supColValueLists")
            Me.columnsupAllowDelete = MyBase.Columns("supAllowDelete")
            Me.columnsupColEditType = MyBase.Columns("supColEditType")
        End Sub

    End Class

End Class
