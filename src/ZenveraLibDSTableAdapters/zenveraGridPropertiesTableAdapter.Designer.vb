Namespace ZenveraLibDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class zenveraGridPropertiesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "zenveraGridProperties"
            tableMapping.ColumnMappings.Add("grdRID", "grdRID")
            tableMapping.ColumnMappings.Add("grdDisplayName", "grdDisplayName")
            tableMapping.ColumnMappings.Add("grdListOrder", "grdListOrder")
            tableMapping.ColumnMappings.Add("grdColIndex", "grdColIndex")
            tableMapping.ColumnMappings.Add("grdGridName", "grdGridName")
            tableMapping.ColumnMappings.Add("grdFormName", "grdFormName")
            tableMapping.ColumnMappings.Add("grdColVisible", "grdColVisible")
            tableMapping.ColumnMappings.Add("grdColWidth", "grdColWidth")
            tableMapping.ColumnMappings.Add("grdVisibleList", "grdVisibleList")
            tableMapping.ColumnMappings.Add("grdCustomLabel", "grdCustomLabel")
            tableMapping.ColumnMappings.Add("grdColPosition", "grdColPosition")
            tableMapping.ColumnMappings.Add("grdAggFunction", "grdAggFunction")
            tableMapping.ColumnMappings.Add("grdReadOnly", "grdReadOnly")
            tableMapping.ColumnMappings.Add("grdControlName", "grdControlName")
            tableMapping.ColumnMappings.Add("grdFieldTip", "grdFieldTip")
            tableMapping.ColumnMappings.Add("grdLayRID", "grdLayRID")
            tableMapping.ColumnMappings.Add("grdCalcList", "grdCalcList")
            tableMapping.ColumnMappings.Add("grdCalcFormula", "grdCalcFormula")
            tableMapping.ColumnMappings.Add("grdCalcDisplay", "grdCalcDisplay")
            tableMapping.ColumnMappings.Add("grdCalcErrorMsg", "grdCalcErrorMsg")
            tableMapping.ColumnMappings.Add("grdFieldID", "grdFieldID")
            tableMapping.ColumnMappings.Add("fsrRID", "fsrRID")
            tableMapping.ColumnMappings.Add("fsrDisplayName", "fsrDisplayName")
            tableMapping.ColumnMappings.Add("fsrTableName", "fsrTableName")
            tableMapping.ColumnMappings.Add("fsrFieldName", "fsrFieldName")
            tableMapping.ColumnMappings.Add("fsrFieldType", "fsrFieldType")
            tableMapping.ColumnMappings.Add("fsrListOrder", "fsrListOrder")
            tableMapping.ColumnMappings.Add("fsrMMExclude", "fsrMMExclude")
            tableMapping.ColumnMappings.Add("fsrMainExclude", "fsrMainExclude")
            tableMapping.ColumnMappings.Add("fsrValueList", "fsrValueList")
            tableMapping.ColumnMappings.Add("fsrFieldID", "fsrFieldID")
            tableMapping.ColumnMappings.Add("fsrNonDbField", "fsrNonDbField")
            tableMapping.ColumnMappings.Add("flbRID", "flbRID")
            tableMapping.ColumnMappings.Add("flbFieldID", "flbFieldID")
            tableMapping.ColumnMappings.Add("flbFieldLabel", "flbFieldLabel")
            tableMapping.ColumnMappings.Add("flbFieldTip", "flbFieldTip")
            tableMapping.ColumnMappings.Add("flbFieldReadOnly", "flbFieldReadOnly")
            tableMapping.ColumnMappings.Add("flbLayRID", "flbLayRID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ZenveraLibConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        zenveraGridOptions.*, zenveraFieldSource.*, zenveraFieldLabels.*"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((zenveraFieldLabels INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFieldSource ON zenveraFiel"& _ 
                "dLabels.flbFieldID = zenveraFieldSource.fsrFieldID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         zenveraGridOptions ON zenveraFieldLabels.flbFieldID = zenv"& _ 
                "eraGridOptions.grdFieldID AND zenveraFieldLabels.flbLayRID = zenveraGridOptions.g"& _ 
                "rdLayRID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        zenveraGridOptions.*, zenveraFieldSource.*, zenveraFieldLabels.*"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((zenveraFieldLabels INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFieldSource ON zenveraFiel"& _ 
                "dLabels.flbFieldID = zenveraFieldSource.fsrFieldID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         zenveraGridOptions ON zenveraFieldLabels.flbFieldID = zenv"& _ 
                "eraGridOptions.grdFieldID AND zenveraFieldLabels.flbLayRID = zenveraGridOptions.g"& _ 
                "rdLayRID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (zenveraGridOptions.grdVisibleList <> 0) AND "& _ 
                "(zenveraFieldLabels.flbLayRID = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY zenveraFieldSource.fsrTableNa"& _ 
                "me DESC, zenveraFieldSource.fsrDisplayName, zenveraGridOptions.grdGridName"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        zenveraGridOptions.grdRID, zenveraGridOptions.grdDisplayName, zenv"& _ 
                "eraGridOptions.grdListOrder, zenveraGridOptions.grdColIndex, zenveraGridOptions.g"& _ 
                "rdGridName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdFormNa"& _ 
                "me, zenveraGridOptions.grdColVisible, zenveraGridOptions.grdColWidth, zenveraGridOp"& _ 
                "tions.grdVisibleList, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdCustomLa"& _ 
                "bel, zenveraGridOptions.grdColPosition, zenveraGridOptions.grdAggFunction, zenveraG"& _ 
                "ridOptions.grdReadOnly, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdControlN"& _ 
                "ame, zenveraGridOptions.grdFieldTip, zenveraGridOptions.grdLayRID, zenveraGridOptio"& _ 
                "ns.grdCalcList, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdCalcFormul"& _ 
                "a, zenveraGridOptions.grdCalcDisplay, zenveraGridOptions.grdCalcErrorMsg, zenveraGri"& _ 
                "dOptions.grdFieldID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFieldSource.fsrRID, zenv"& _ 
                "eraFieldSource.fsrDisplayName, zenveraFieldSource.fsrTableName, zenveraFieldSourc"& _ 
                "e.fsrFieldName, zenveraFieldSource.fsrFieldType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " zenveraFieldSource.fsrListOrder, zenveraFieldSource.fsrMMExclude, zenveraFieldSourc"& _ 
                "e.fsrMainExclude, zenveraFieldSource.fsrValueList, zenveraFieldSource.fsrFieldID,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          zenveraFieldSource.fsrNonDbField,"& _ 
                " zenveraFieldLabels.flbRID, zenveraFieldLabels.flbFieldID, zenveraFieldLabels.flbFie"& _ 
                "ldLabel, zenveraFieldLabels.flbFieldTip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFi"& _ 
                "eldLabels.flbFieldReadOnly, zenveraFieldLabels.flbLayRID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            ((zenveraFieldLabels INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFiel"& _ 
                "dSource ON zenveraFieldLabels.flbFieldID = zenveraFieldSource.fsrFieldID) INNER JO"& _ 
                "IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions ON zenveraFieldLabels.flbFi"& _ 
                "eldID = zenveraGridOptions.grdFieldID AND zenveraFieldLabels.flbLayRID = zenveraGri"& _ 
                "dOptions.grdLayRID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (zenveraGridOptions.grdGridName = ?) AND"& _ 
                " (zenveraGridOptions.grdFormName = ?) AND (zenveraGridOptions.grdLayRID = ?)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"O"& _ 
                "RDER BY zenveraGridOptions.grdColPosition"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("grdGridName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "grdGridName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("grdFormName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "grdFormName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("grdLayRID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "grdLayRID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        zenveraGridOptions.grdRID, zenveraGridOptions.grdDisplayName, zenv"& _ 
                "eraGridOptions.grdListOrder, zenveraGridOptions.grdColIndex, zenveraGridOptions.g"& _ 
                "rdGridName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdFormNa"& _ 
                "me, zenveraGridOptions.grdColVisible, zenveraGridOptions.grdColWidth, zenveraGridOp"& _ 
                "tions.grdVisibleList, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdCustomLa"& _ 
                "bel, zenveraGridOptions.grdColPosition, zenveraGridOptions.grdAggFunction, zenveraG"& _ 
                "ridOptions.grdReadOnly, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdControlN"& _ 
                "ame, zenveraGridOptions.grdFieldTip, zenveraGridOptions.grdLayRID, zenveraGridOptio"& _ 
                "ns.grdCalcList, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions.grdCalcError"& _ 
                "Msg, zenveraGridOptions.grdCalcFormula, zenveraGridOptions.grdCalcDisplay, zenveraGr"& _ 
                "idOptions.grdFieldID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFieldSource.fsrRID, zenv"& _ 
                "eraFieldSource.fsrDisplayName, zenveraFieldSource.fsrTableName, zenveraFieldSourc"& _ 
                "e.fsrFieldName, zenveraFieldSource.fsrFieldType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " zenveraFieldSource.fsrListOrder, zenveraFieldSource.fsrMMExclude, zenveraFieldSourc"& _ 
                "e.fsrMainExclude, zenveraFieldSource.fsrValueList, zenveraFieldSource.fsrFieldID,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          zenveraFieldSource.fsrNonDbField,"& _ 
                " zenveraFieldLabels.flbRID, zenveraFieldLabels.flbFieldID, zenveraFieldLabels.flbFie"& _ 
                "ldLabel, zenveraFieldLabels.flbFieldTip, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFi"& _ 
                "eldLabels.flbFieldReadOnly, zenveraFieldLabels.flbLayRID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            ((zenveraFieldLabels INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFiel"& _ 
                "dSource ON zenveraFieldLabels.flbFieldID = zenveraFieldSource.fsrFieldID) INNER JO"& _ 
                "IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraGridOptions ON zenveraFieldLabels.flbFi"& _ 
                "eldID = zenveraGridOptions.grdFieldID AND zenveraFieldLabels.flbLayRID = zenveraGri"& _ 
                "dOptions.grdLayRID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (zenveraGridOptions.grdGridName = ?) AND"& _ 
                " (zenveraGridOptions.grdVisibleList <> 0) AND (zenveraFieldLabels.flbLayRID = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORD"& _ 
                "ER BY zenveraFieldSource.fsrTableName DESC, zenveraFieldSource.fsrDisplayName, zenver"& _ 
                "aGridOptions.grdGridName"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("grdGridName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "grdGridName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        zenveraGridOptions.*, zenveraFieldSource.*, zenveraFieldLabels.*"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ((zenveraFieldLabels INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         zenveraFieldSource ON zenveraFiel"& _ 
                "dLabels.flbFieldID = zenveraFieldSource.fsrFieldID) INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         zenveraGridOptions ON zenveraFieldLabels.flbFieldID = zenv"& _ 
                "eraGridOptions.grdFieldID AND zenveraFieldLabels.flbLayRID = zenveraGridOptions.g"& _ 
                "rdLayRID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (zenveraGridOptions.grdGridName = ?)  AND"& _ 
                " (zenveraFieldLabels.flbLayRID = 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY zenveraFieldSource.fsrTable"& _ 
                "Name DESC, zenveraFieldSource.fsrDisplayName, zenveraGridOptions.grdGridName"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("grdGridName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "grdGridName", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ZenveraLibDS.zenveraGridPropertiesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable = New ZenveraLibDS.zenveraGridPropertiesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByGridAll(ByVal dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByGridAll() As ZenveraLibDS.zenveraGridPropertiesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable = New ZenveraLibDS.zenveraGridPropertiesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByGridFormLayout(ByVal dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable, ByVal grdGridName As String, ByVal grdFormName As String, ByVal grdLayRID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (grdGridName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(grdGridName,String)
            End If
            If (grdFormName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(grdFormName,String)
            End If
            If (grdLayRID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(grdLayRID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByGridFormLayout(ByVal grdGridName As String, ByVal grdFormName As String, ByVal grdLayRID As Global.System.Nullable(Of Integer)) As ZenveraLibDS.zenveraGridPropertiesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (grdGridName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(grdGridName,String)
            End If
            If (grdFormName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(grdFormName,String)
            End If
            If (grdLayRID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(grdLayRID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable = New ZenveraLibDS.zenveraGridPropertiesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByGridName(ByVal dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable, ByVal grdGridName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (grdGridName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(grdGridName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByGridName(ByVal grdGridName As String) As ZenveraLibDS.zenveraGridPropertiesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (grdGridName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(grdGridName,String)
            End If
            Dim dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable = New ZenveraLibDS.zenveraGridPropertiesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByGridNameAllFields(ByVal dataTable As ZenveraLibDS.zenveraGridPropertiesDataTable, ByVal grdGridName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (grdGridName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(grdGridName,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
