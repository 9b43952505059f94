Option Strict Off
Option Explicit On

Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class zenveraGridOptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraGridOptionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdDisplayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdDisplayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdListOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdListOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdColIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdColIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdGridNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdGridName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdFormNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdFormName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdColVisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdColVisible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdColWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdColWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdVisibleListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdVisibleList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdCustomLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdCustomLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdColPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdColPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdAggFunctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdAggFunction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdReadOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdReadOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdControlNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdControlName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdFieldTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdFieldTip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdLayRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdLayRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdCalcListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdCalcList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdCalcFormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdCalcFormula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdCalcDisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdCalcDisplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdCalcErrorMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdCalcErrorMsg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property grdFieldIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrdFieldID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As zenveraGridOptionsRow
            Get
                Return CType(Me.Rows(index),zenveraGridOptionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridOptionsRowChanging As zenveraGridOptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridOptionsRowChanged As zenveraGridOptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridOptionsRowDeleting As zenveraGridOptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridOptionsRowDeleted As zenveraGridOptionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddacardaGridOptionsRow(ByVal row As zenveraGridOptionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddacardaGridOptionsRow( _
                    ByVal grdDisplayName As String,  _
                    ByVal grdListOrder As Integer,  _
                    ByVal grdColIndex As Integer,  _
                    ByVal grdGridName As String,  _
                    ByVal grdFormName As String,  _
                    ByVal grdColVisible As Boolean,  _
                    ByVal grdColWidth As Integer,  _
                    ByVal grdVisibleList As Boolean,  _
                    ByVal grdCustomLabel As String,  _
                    ByVal grdColPosition As Integer,  _
                    ByVal grdAggFunction As Integer,  _
                    ByVal grdReadOnly As Boolean,  _
                    ByVal grdControlName As String,  _
                    ByVal grdFieldTip As String,  _
                    ByVal grdLayRID As Integer,  _
                    ByVal grdCalcList As Boolean,  _
                    ByVal grdCalcFormula As String,  _
                    ByVal grdCalcDisplay As String,  _
                    ByVal grdCalcErrorMsg As String,  _
                    ByVal grdFieldID As Integer) As zenveraGridOptionsRow
            Dim rowacardaGridOptionsRow As zenveraGridOptionsRow = CType(Me.NewRow,zenveraGridOptionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, grdDisplayName, grdListOrder, grdColIndex, grdGridName, grdFormName, grdColVisible, grdColWidth, grdVisibleList, grdCustomLabel, grdColPosition, grdAggFunction, grdReadOnly, grdControlName, grdFieldTip, grdLayRID, grdCalcList, grdCalcFormula, grdCalcDisplay, grdCalcErrorMsg, grdFieldID}
            rowacardaGridOptionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowacardaGridOptionsRow)
            Return rowacardaGridOptionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBygrdRID(ByVal grdRID As Integer) As zenveraGridOptionsRow
            Return CType(Me.Rows.Find(New Object() {grdRID}),zenveraGridOptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As zenveraGridOptionsDataTable = CType(MyBase.Clone,zenveraGridOptionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New zenveraGridOptionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columngrdRID = MyBase.Columns("grdRID")
            Me.columngrdDisplayName = MyBase.Columns("grdDisplayName")
            Me.columngrdListOrder = MyBase.Columns("grdListOrder")
            Me.columngrdColIndex = MyBase.Columns("grdColIndex")
            Me.columngrdGridName = MyBase.Columns("grdGridName")
            Me.columngrdFormName = MyBase.Columns("grdFormName")
            Me.columngrdColVisible = MyBase.Columns("grdColVisible")
            Me.columngrdColWidth = MyBase.Columns("grdColWidth")
            Me.columngrdVisibleList = MyBase.Columns("grdVisibleList")
            Me.columngrdCustomLabel = MyBase.Columns("grdCustomLabel")
            Me.columngrdColPosition = MyBase.Columns("grdColPosition")
            Me.columngrdAggFunction = MyBase.Columns("grdAggFunction")
            Me.columngrdReadOnly = MyBase.Columns("grdReadOnly")
            Me.columngrdControlName = MyBase.Columns("grdControlName")
            Me.columngrdFieldTip = MyBase.Columns("grdFieldTip")
            Me.columngrdLayRID = MyBase.Columns("grdLayRID")
            Me.columngrdCalcList = MyBase.Columns("grdCalcList")
            Me.columngrdCalcFormula = MyBase.Columns("grdCalcFormula")
            Me.columngrdCalcDisplay = MyBase.Columns("grdCalcDisplay")
            Me.columngrdCalcErrorMsg = MyBase.Columns("grdCalcErrorMsg")
            Me.columngrdFieldID = MyBase.Columns("grdFieldID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columngrdRID = New Global.System.Data.DataColumn("grdRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdRID)
            Me.columngrdDisplayName = New Global.System.Data.DataColumn("grdDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdDisplayName)
            Me.columngrdListOrder = New Global.System.Data.DataColumn("grdListOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdListOrder)
            Me.columngrdColIndex = New Global.System.Data.DataColumn("grdColIndex", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdColIndex)
            Me.columngrdGridName = New Global.System.Data.DataColumn("grdGridName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdGridName)
            Me.columngrdFormName = New Global.System.Data.DataColumn("grdFormName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdFormName)
            Me.columngrdColVisible = New Global.System.Data.DataColumn("grdColVisible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdColVisible)
            Me.columngrdColWidth = New Global.System.Data.DataColumn("grdColWidth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdColWidth)
            Me.columngrdVisibleList = New Global.System.Data.DataColumn("grdVisibleList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdVisibleList)
            Me.columngrdCustomLabel = New Global.System.Data.DataColumn("grdCustomLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdCustomLabel)
            Me.columngrdColPosition = New Global.System.Data.DataColumn("grdColPosition", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdColPosition)
            Me.columngrdAggFunction = New Global.System.Data.DataColumn("grdAggFunction", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdAggFunction)
            Me.columngrdReadOnly = New Global.System.Data.DataColumn("grdReadOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdReadOnly)
            Me.columngrdControlName = New Global.System.Data.DataColumn("grdControlName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdControlName)
            Me.columngrdFieldTip = New Global.System.Data.DataColumn("grdFieldTip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdFieldTip)
            Me.columngrdLayRID = New Global.System.Data.DataColumn("grdLayRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdLayRID)
            Me.columngrdCalcList = New Global.System.Data.DataColumn("grdCalcList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdCalcList)
            Me.columngrdCalcFormula = New Global.System.Data.DataColumn("grdCalcFormula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdCalcFormula)
            Me.columngrdCalcDisplay = New Global.System.Data.DataColumn("grdCalcDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdCalcDisplay)
            Me.columngrdCalcErrorMsg = New Global.System.Data.DataColumn("grdCalcErrorMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdCalcErrorMsg)
            Me.columngrdFieldID = New Global.System.Data.DataColumn("grdFieldID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrdFieldID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columngrdRID}, true))
            Me.columngrdRID.AutoIncrement = true
            Me.columngrdRID.AutoIncrementSeed = -1
            Me.columngrdRID.AutoIncrementStep = -1
            Me.columngrdRID.AllowDBNull = false
            Me.columngrdRID.Unique = true
            Me.columngrdDisplayName.MaxLength = 50
            Me.columngrdGridName.MaxLength = 20
            Me.columngrdFormName.MaxLength = 50
            Me.columngrdCustomLabel.MaxLength = 20
            Me.columngrdControlName.MaxLength = 20
            Me.columngrdFieldTip.MaxLength = 255
            Me.columngrdCalcFormula.MaxLength = 255
            Me.columngrdCalcDisplay.MaxLength = 536870910
            Me.columngrdCalcErrorMsg.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewacardaGridOptionsRow() As zenveraGridOptionsRow
            Return CType(Me.NewRow,zenveraGridOptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New zenveraGridOptionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(zenveraGridOptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.zenveraGridOptionsRowChangedEvent) Is Nothing) Then
                RaiseEvent zenveraGridOptionsRowChanged(Me, New zenveraGridOptionsRowChangeEvent(CType(e.Row,zenveraGridOptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.zenveraGridOptionsRowChangingEvent) Is Nothing) Then
                RaiseEvent zenveraGridOptionsRowChanging(Me, New zenveraGridOptionsRowChangeEvent(CType(e.Row,zenveraGridOptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.zenveraGridOptionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent zenveraGridOptionsRowDeleted(Me, New zenveraGridOptionsRowChangeEvent(CType(e.Row,zenveraGridOptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.zenveraGridOptionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent zenveraGridOptionsRowDeleting(Me, New zenveraGridOptionsRowChangeEvent(CType(e.Row,zenveraGridOptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveacardaGridOptionsRow(ByVal row As zenveraGridOptionsRow)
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
            attribute2.FixedValue = "zenveraGridOptionsDataTable"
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
    Partial Public Class zenveraGridPropertiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraGridPropertiesRow)
        
        Private columngrdRID As Global.System.Data.DataColumn
        
        Private columngrdDisplayName As Global.System.Data.DataColumn
        
        Private columngrdListOrder As Global.System.Data.DataColumn
        
        Private columngrdColIndex As Global.System.Data.DataColumn
        
        Private columngrdGridName As Global.System.Data.DataColumn
        
        Private columngrdFormName As Global.System.Data.DataColumn
        
        Private columngrdColVisible As Global.System.Data.DataColumn
        
        Private columngrdColWidth As Global.System.Data.DataColumn
        
        Private columngrdVisibleList As Global.System.Data.DataColumn
        
        Private columngrdCustomLabel As Global.System.Data.DataColumn
        
        Private columngrdColPosition As Global.System.Data.DataColumn
        
        Private columngrdAggFunction As Global.System.Data.DataColumn
        
        Private columngrdReadOnly As Global.System.Data.DataColumn
        
        Private columngrdControlName As Global.System.Data.DataColumn
        
        Private columngrdFieldTip As Global.System.Data.DataColumn
        
        Private columngrdLayRID As Global.System.Data.DataColumn
        
        Private columngrdCalcList As Global.System.Data.DataColumn
        
        Private columngrdCalcFormula As Global.System.Data.DataColumn
        
        Private columngrdCalcDisplay As Global.System.Data.DataColumn
        
        Private columngrdCalcErrorMsg As Global.System.Data.DataColumn
        
        Private columngrdFieldID As Global.System.Data.DataColumn
        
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
        
        Private columnflbRID As Global.System.Data.DataColumn
        
        Private columnflbFieldID As Global.System.Data.DataColumn
        
        Private columnflbFieldLabel As Global.System.Data.DataColumn
        
        Private columnflbFieldTip As Global.System.Data.DataColumn
        
        Private columnflbFieldReadOnly As Global.System.Data.DataColumn
        
        Private columnflbLayRID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "zenveraGridProperties"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
