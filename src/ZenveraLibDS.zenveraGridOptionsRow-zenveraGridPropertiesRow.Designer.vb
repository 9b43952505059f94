Option Strict Off
Option Explicit On

Partial Public Class ZenveraLibDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class zenveraGridOptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdFieldTipNull()
            Me(Me.tableacardaGridOptions.grdFieldTipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrdLayRIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridOptions.grdLayRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdLayRIDNull()
            Me(Me.tableacardaGridOptions.grdLayRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrdCalcListNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridOptions.grdCalcListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdCalcListNull()
            Me(Me.tableacardaGridOptions.grdCalcListColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrdCalcFormulaNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridOptions.grdCalcFormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdCalcFormulaNull()
            Me(Me.tableacardaGridOptions.grdCalcFormulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrdCalcDisplayNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridOptions.grdCalcDisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdCalcDisplayNull()
            Me(Me.tableacardaGridOptions.grdCalcDisplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrdCalcErrorMsgNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridOptions.grdCalcErrorMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdCalcErrorMsgNull()
            Me(Me.tableacardaGridOptions.grdCalcErrorMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgrdFieldIDNull() As Boolean
            Return Me.IsNull(Me.tableacardaGridOptions.grdFieldIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgrdFieldIDNull()
            Me(Me.tableacardaGridOptions.grdFieldIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class zenveraGridPropertiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableacardaGridProperties As zenveraGridPropertiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacardaGridProperties = CType(Me.Table,zenveraGridPropertiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdRID' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdDisplayName' in table 'zenveraGridProperties' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdListOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdListOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdListOrder' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdListOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdColIndex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdColIndexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdColIndex' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdColIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdGridName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdGridNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdGridName' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdGridNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdFormName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdFormNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdFormName' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdFormNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdColVisible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdColVisibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdColVisible' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdColVisibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdColWidth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdColWidthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdColWidth' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdColWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdVisibleList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdVisibleListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdVisibleList' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdVisibleListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdCustomLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdCustomLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdCustomLabel' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdCustomLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdColPosition() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdColPositionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdColPosition' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdColPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdAggFunction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdAggFunctionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdAggFunction' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdAggFunctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdReadOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdReadOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdReadOnly' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdReadOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdControlName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdControlNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdControlName' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdControlNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdFieldTip() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdFieldTipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdFieldTip' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdFieldTipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdLayRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdLayRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdLayRID' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdLayRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdCalcList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdCalcListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdCalcList' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdCalcListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdCalcFormula() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdCalcFormulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdCalcFormula' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdCalcFormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdCalcDisplay() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdCalcDisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdCalcDisplay' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdCalcDisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdCalcErrorMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdCalcErrorMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdCalcErrorMsg' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdCalcErrorMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property grdFieldID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.grdFieldIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'grdFieldID' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.grdFieldIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrRID' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrDisplayName' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrTableName' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrFieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldName' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldType() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrFieldTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldType' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrFieldTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrListOrder() As Short
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrListOrderColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrListOrder' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrListOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrMMExclude() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrMMExcludeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrMMExclude' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrMMExcludeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrMainExclude() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrMainExcludeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrMainExclude' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrMainExcludeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrValueList() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrValueListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrValueList' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrValueListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableacardaGridProperties.fsrFieldIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldID' in table 'zenveraGridProperties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaGridProperties.fsrFieldIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
