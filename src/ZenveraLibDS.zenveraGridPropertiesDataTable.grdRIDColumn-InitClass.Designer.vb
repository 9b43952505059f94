Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class zenveraGridPropertiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of zenveraGridPropertiesRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flbLayRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflbLayRID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As zenveraGridPropertiesRow
            Get
                Return CType(Me.Rows(index),zenveraGridPropertiesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridPropertiesRowChanging As zenveraGridPropertiesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridPropertiesRowChanged As zenveraGridPropertiesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridPropertiesRowDeleting As zenveraGridPropertiesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event zenveraGridPropertiesRowDeleted As zenveraGridPropertiesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddacardaGridPropertiesRow(ByVal row As zenveraGridPropertiesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddacardaGridPropertiesRow(ByVal grdDisplayName As String, ByVal grdListOrder As Integer, ByVal grdColIndex As Integer, ByVal grdGridName As String, ByVal grdFormName As String, ByVal grdColVisible As Boolean, ByVal grdColWidth As Integer, ByVal grdVisibleList As Boolean, ByVal grdCustomLabel As String, ByVal grdColPosition As Integer, ByVal grdAggFunction As Integer, ByVal grdReadOnly As Boolean, ByVal grdControlName As String, ByVal grdFieldTip As String, ByVal grdLayRID As Integer, ByVal grdCalcList As Boolean, ByVal grdCalcFormula As String, ByVal grdCalcDisplay As String, ByVal grdCalcErrorMsg As String, ByVal grdFieldID As Integer, ByVal fsrDisplayName As String, ByVal fsrTableName As String, ByVal fsrFieldName As String, ByVal fsrFieldType As String, ByVal fsrListOrder As Short, ByVal fsrMMExclude As Boolean, ByVal fsrMainExclude As Boolean, ByVal fsrValueList As String, ByVal fsrFieldID As Integer, ByVal fsrNonDbField As Boolean, ByVal flbFieldID As Integer, ByVal flbFieldLabel As String, ByVal flbFieldTip As String, ByVal flbFieldReadOnly As Boolean, ByVal flbLayRID As Integer) As zenveraGridPropertiesRow
            Dim zenveraGridPropertiesRowBeingAdded As zenveraGridPropertiesRow = CType(Me.NewRow,zenveraGridPropertiesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, grdDisplayName, grdListOrder, grdColIndex, grdGridName, grdFormName, grdColVisible, grdColWidth, grdVisibleList, grdCustomLabel, grdColPosition, grdAggFunction, grdReadOnly, grdControlName, grdFieldTip, grdLayRID, grdCalcList, grdCalcFormula, grdCalcDisplay, grdCalcErrorMsg, grdFieldID, Nothing, fsrDisplayName, fsrTableName, fsrFieldName, fsrFieldType, fsrListOrder, fsrMMExclude, fsrMainExclude, fsrValueList, fsrFieldID, fsrNonDbField, Nothing, flbFieldID, flbFieldLabel, flbFieldTip, flbFieldReadOnly, flbLayRID}
            zenveraGridPropertiesRowBeingAdded.ItemArray = columnValuesArray
            Me.Rows.Add(zenveraGridPropertiesRowBeingAdded)
            Return zenveraGridPropertiesRowBeingAdded
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As zenveraGridPropertiesDataTable = CType(MyBase.Clone,zenveraGridPropertiesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New zenveraGridPropertiesDataTable()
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
            Me.columngrdRID.AutoIncrement = true
            Me.columngrdRID.AutoIncrementSeed = -1
            Me.columngrdRID.AutoIncrementStep = -1
            Me.columngrdDisplayName.MaxLength = 50
            Me.columngrdGridName.MaxLength = 20
            Me.columngrdFormName.MaxLength = 50
            Me.columngrdCustomLabel.MaxLength = 20
            Me.columngrdControlName.MaxLength = 20
            Me.columngrdFieldTip.MaxLength = 255
            Me.columngrdCalcFormula.MaxLength = 255
            Me.columngrdCalcDisplay.MaxLength = 536870910
            Me.columngrdCalcErrorMsg.MaxLength = 255
            Me.columnfsrRID.AutoIncrement = true
            Me.columnfsrRID.AutoIncrementSeed = -1
            Me.columnfsrRID.AutoIncrementStep = -1
            Me.columnfsrDisplayName.MaxLength = 50
            Me.columnfsrTableName.MaxLength = 50
            Me.columnfsrFieldName.MaxLength = 255
            Me.columnfsrFieldType.MaxLength = 50
            Me.columnfsrValueList.MaxLength = 536870910
            Me.columnflbRID.AutoIncrement = true
            Me.columnflbRID.AutoIncrementSeed = -1
            Me.columnflbRID.AutoIncrementStep = -1
            Me.columnflbFieldLabel.MaxLength = 50
            Me.columnflbFieldTip.MaxLength = 255
        End Sub
        
    End Class
    
End Class
