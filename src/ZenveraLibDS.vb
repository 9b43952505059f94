' Holds a typed DataSet with two typed tables. Each table keeps its columns in private fields, and
' callers use them by name through the ...Column properties. InitClass builds those columns for a
' new table, and InitVars finds them again by name after Clone or deserialization.
' NewRowFromBuilder makes every row the typed row class, which lets Item, the Add and New row
' methods and the row-event overrides cast without checks. The typed Add method fills ItemArray in
' the same column order that InitClass uses. GetTypedTableSchema gives XML serialization a table
' type and puts the data set schema into the caller's schema set only once.
Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class zenveraCustomLabelsDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraCustomLabelsRow)
        
        ''' <summary>
        ''' Each ...Column property returns the field that InitClass creates or InitVars looks up by
        ''' name. The field is Nothing until one of them has run, and after that it is the same
        ''' object as Columns with that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrNonDbFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrNonDbField
            End Get
        End Property
        
        ''' <summary>
        ''' flbRID is the second auto-numbered column. InitClass gives it the same negative
        ''' numbering as fsrRID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbFieldIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbFieldID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbFieldLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbFieldLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbFieldTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbFieldTip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbFieldReadOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbFieldReadOnly
            End Get
        End Property
        
        ''' <summary>
        ''' flbLayRID is the last of the 17 columns, so it sits at index 16 in ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbLayRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbLayRID
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. The value still comes
        ''' straight from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows still holds rows marked Deleted until AcceptChanges, so they are counted
                ' here.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As zenveraCustomLabelsRow
            Get
                ' The cast holds because of NewRowFromBuilder. An index outside 0 to Count minus 1
                ' raises IndexOutOfRangeException from Rows.
                Return CType(Me.Rows(index),zenveraCustomLabelsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddacardaCustomLabelsRow(ByVal row As zenveraCustomLabelsRow)
            ' The row must be detached and made by this table's NewRow. Adding a row that already
            ' belongs to a table raises ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddacardaCustomLabelsRow( _
                    ByVal fsrDisplayName As String,  _
                    ByVal fsrTableName As String,  _
                    ByVal fsrFieldName As String,  _
                    ByVal fsrFieldType As String,  _
                    ByVal fsrListOrder As Short,  _
                    ByVal fsrMMExclude As Boolean,  _
                    ByVal fsrMainExclude As Boolean,  _
                    ByVal fsrValueList As String,  _
                    ByVal fsrFieldID As Integer,  _
                    ByVal fsrNonDbField As Boolean,  _
                    ByVal flbFieldID As Integer,  _
                    ByVal flbFieldLabel As String,  _
                    ByVal flbFieldTip As String,  _
                    ByVal flbFieldReadOnly As Boolean,  _
                    ByVal flbLayRID As Integer) As zenveraCustomLabelsRow
            Dim rowacardaCustomLabelsRow As zenveraCustomLabelsRow = CType(Me.NewRow,zenveraCustomLabelsRow)
            ' The positions match the column order in InitClass. Nothing at positions 0 and 11
            ' leaves fsrRID and flbRID to auto-increment, so in a fresh table the first row gets
            ' -1 in both and the next row gets -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, fsrDisplayName, fsrTableName, fsrFieldName, fsrFieldType, fsrListOrder, fsrMMExclude, fsrMainExclude, fsrValueList, fsrFieldID, fsrNonDbField, Nothing, flbFieldID, flbFieldLabel, flbFieldTip, flbFieldReadOnly, flbLayRID}
            ' Assigning ItemArray checks types and MaxLength. A 51-character fsrDisplayName throws
            ' here, before Rows.Add, so the table is left unchanged.
            rowacardaCustomLabelsRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with DataRowAction.Add, which
            ' passes through the overrides below.
            Me.Rows.Add(rowacardaCustomLabelsRow)
            Return rowacardaCustomLabelsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies only the schema, never the rows. Through CreateInstance it
            ' returns this typed table.
            Dim cln As zenveraCustomLabelsDataTable = CType(MyBase.Clone,zenveraCustomLabelsDataTable)
            ' The clone's column fields start empty. Without InitVars every ...Column property on
            ' the copy would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy call this, so a copy stays an zenveraCustomLabelsDataTable
            ' and is not turned into a plain DataTable.
            Return New zenveraCustomLabelsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup by name returns Nothing instead of throwing when a column is absent, so a
            ' schema missing one of these names leaves that field Nothing.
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
            Me.columnflbRID = MyBase.Columns("flbRID")
            Me.columnflbFieldID = MyBase.Columns("flbFieldID")
            Me.columnflbFieldLabel = MyBase.Columns("flbFieldLabel")
            Me.columnflbFieldTip = MyBase.Columns("flbFieldTip")
            Me.columnflbFieldReadOnly = MyBase.Columns("flbFieldReadOnly")
            Me.columnflbLayRID = MyBase.Columns("flbLayRID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes their ItemArray positions: fsrRID is
            ' 0, flbRID is 11 and flbLayRID is 16. Reordering these lines breaks the array in the
            ' typed Add method.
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
            Me.columnflbRID = New Global.System.Data.DataColumn("flbRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflbRID)
            Me.columnflbFieldID = New Global.System.Data.DataColumn("flbFieldID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflbFieldID)
            Me.columnflbFieldLabel = New Global.System.Data.DataColumn("flbFieldLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflbFieldLabel)
            Me.columnflbFieldTip = New Global.System.Data.DataColumn("flbFieldTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflbFieldTip)
            Me.columnflbFieldReadOnly = New Global.System.Data.DataColumn("flbFieldReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflbFieldReadOnly)
            Me.columnflbLayRID = New Global.System.Data.DataColumn("flbLayRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflbLayRID)
            ' A seed and step of -1 number new rows -1, -2, -3 in turn. These values cannot
            ' collide with a zero or positive key already in the column.
            Me.columnfsrRID.AutoIncrement = true
            Me.columnfsrRID.AutoIncrementSeed = -1
            Me.columnfsrRID.AutoIncrementStep = -1
            ' MaxLength applies only to string columns. Assigning a longer value raises
            ' ArgumentException rather than truncating it.
            Me.columnfsrDisplayName.MaxLength = 50
            Me.columnfsrTableName.MaxLength = 50
            Me.columnfsrFieldName.MaxLength = 255
            Me.columnfsrFieldType.MaxLength = 50
            Me.columnfsrValueList.MaxLength = 536870910
            ' flbRID follows the same negative numbering, with its own counter that runs apart
            ' from fsrRID.
            Me.columnflbRID.AutoIncrement = true
            Me.columnflbRID.AutoIncrementSeed = -1
            Me.columnflbRID.AutoIncrementStep = -1
            Me.columnflbFieldLabel.MaxLength = 50
            ' flbFieldTip allows 255 characters, while flbFieldLabel allows 50, matching
            ' fsrFieldName and fsrDisplayName.
            Me.columnflbFieldTip.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewacardaCustomLabelsRow() As zenveraCustomLabelsRow
            ' The row is detached and holds the column defaults. It is not in Rows, and Count does
            ' not change until it is passed to the Add method.
            Return CType(Me.NewRow,zenveraCustomLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes every row the table creates an zenveraCustomLabelsRow. The casts in Item,
            ' NewacardaCustomLabelsRow and the event overrides rely on it.
            Return New zenveraCustomLabelsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable the row class, which is the same class that
            ' NewRowFromBuilder builds.
            Return GetType(zenveraCustomLabelsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the plain RowChanged event run before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The check skips building event arguments when no typed handler is attached.
            If (Not (Me.zenveraCustomLabelsRowChangedEvent) Is Nothing) Then
                RaiseEvent zenveraCustomLabelsRowChanged(Me, New zenveraCustomLabelsRowChangeEvent(CType(e.Row,zenveraCustomLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown from a handler during RowChanging stops the pending change from
            ' being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.zenveraCustomLabelsRowChangingEvent) Is Nothing) Then
                RaiseEvent zenveraCustomLabelsRowChanging(Me, New zenveraCustomLabelsRowChangeEvent(CType(e.Row,zenveraCustomLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time RowDeleted fires, the row is in the Deleted state. Handlers that read
            ' its current values get DeletedRowInaccessibleException, so they must ask for
            ' DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.zenveraCustomLabelsRowDeletedEvent) Is Nothing) Then
                RaiseEvent zenveraCustomLabelsRowDeleted(Me, New zenveraCustomLabelsRowChangeEvent(CType(e.Row,zenveraCustomLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting runs before the row state changes, so handlers can still read current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.zenveraCustomLabelsRowDeletingEvent) Is Nothing) Then
                RaiseEvent zenveraCustomLabelsRowDeleting(Me, New zenveraCustomLabelsRowChangeEvent(CType(e.Row,zenveraCustomLabelsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveacardaCustomLabelsRow(ByVal row As zenveraCustomLabelsRow)
            ' Rows.Remove takes the row out at once, with no Deleted state left for change
            ' tracking. Row.Delete is the call that keeps a pending delete.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type describes the table only as open content. Its real columns come
            ' from the data set schema added to xs further down.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenveraLibDS = New ZenveraLibDS()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' is where an inline schema is carried.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard needs one element from the diffgram namespace, which holds the
            ' row data with its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute is taken from a fresh data set, so it follows whatever
            ' namespace ZenveraLibDS declares.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' tableTypeName is fixed to the class name, so a reader can map the element back to
            ' this table type.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "zenveraCustomLabelsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole data set schema is used, not a per-table schema, so both tables share one
            ' target namespace in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already has a schema for that namespace must the code check for an
            ' identical copy before adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written to a byte stream once, then compared against
                    ' each stored schema written the same way.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every stored schema. Clearing it keeps bytes from the
                        ' previous schema from mixing into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop reads byte pairs and stops at the end of s1 or at the first
                            ' pair that differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the read reaches the end of s1, the method returns without
                            ' adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, including when the Return inside the
                    ' loop leaves early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line is reached when no stored schema matched, or when the namespace was not in
            ' xs at all. The schema is then added so the type's references can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class zenveraFieldSourceDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraFieldSourceRow)
        
        ''' <summary>
        ''' Builds an empty table named zenveraFieldSource with its columns in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "zenveraFieldSource"
            ' BeginInit and EndInit around InitClass hold back column validation until all columns
            ' are added.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the data
            ' set's. When they match, the new table keeps inheriting them from its own data set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, "en-US" on both the table and the
            ' data set means the locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the data set's values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' fsrRID uses the auto-numbered key name from the sibling table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrFieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrFieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrFieldTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrFieldType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrListOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrListOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrMMExcludeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrMMExclude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrMainExcludeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrMainExclude
            End Get
        End Property
        
        ''' <summary>
        ''' fsrValueList is the long-text column in the sibling table's layout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrValueListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrValueList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrFieldIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrFieldID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrNonDbFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrNonDbField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' As in the sibling table, rows marked Deleted but not yet accepted are included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As zenveraFieldSourceRow
            Get
                ' An index outside 0 to Count minus 1 raises IndexOutOfRangeException from Rows
                ' before the cast runs.
                Return CType(Me.Rows(index),zenveraFieldSourceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers for these events are of type zenveraFieldSourceRowChangeEventHandler rather
        ''' than the plain DataRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraFieldSourceRowChanging As zenveraFieldSourceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraFieldSourceRowChanged As zenveraFieldSourceRowChangeEventHandler
        
        ''' <summary>
        ''' The Deleting and Deleted pair comes after the Changing and Changed pair. Together these
        ''' four events cover the same actions as the base DataTable row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraFieldSourceRowDeleting As zenveraFieldSourceRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraFieldSourceRowDeleted As zenveraFieldSourceRowChangeEventHandler
        
    End Class
    
End Class
