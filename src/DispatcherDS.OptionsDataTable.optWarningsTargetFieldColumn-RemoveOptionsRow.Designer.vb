Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of OptionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optWarningsTargetFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWarningsTargetField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optWarningsSearchFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWarningsSearchField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optWarningsFromFieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptWarningsFromField
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optProtectClientsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptProtectClients
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optClientEmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptClientEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optUseDispatchCentreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptUseDispatchCentre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property optRequireUserLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoptRequireUserLogin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OptionsRow
            Get
                Return CType(Me.Rows(index),OptionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OptionsRowChanging As OptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OptionsRowChanged As OptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OptionsRowDeleting As OptionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OptionsRowDeleted As OptionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOptionsRow(ByVal row As OptionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOptionsRow( _
                    ByVal optSendJobTimer As Integer,  _
                    ByVal optAutoPurgeComLog As Boolean,  _
                    ByVal optSendJobPolling As Boolean,  _
                    ByVal optShowJRVehicles As Boolean,  _
                    ByVal optShowJRTypes As Boolean,  _
                    ByVal optJRAutoCost As Boolean,  _
                    ByVal optUseFromDDL As Boolean,  _
                    ByVal optUseToDDL As Boolean,  _
                    ByVal optUsePaymentByDDL As Boolean,  _
                    ByVal optAllowFromFreeText As Boolean,  _
                    ByVal optAllowToFreeText As Boolean,  _
                    ByVal optAllowPaymentByFreeText As Boolean,  _
                    ByVal optHostAddress As String,  _
                    ByVal optPort As String,  _
                    ByVal optAutoStart As Boolean,  _
                    ByVal optVersionGTE120 As Boolean,  _
                    ByVal optCustomerName As String,  _
                    ByVal optLastNonJobTranID As Integer,  _
                    ByVal optProcessJobs As Boolean,  _
                    ByVal optProcessMemos As Boolean,  _
                    ByVal optProcessTimerInterval As Integer,  _
                    ByVal optClientDetails As Integer,  _
                    ByVal optFullAddress As Integer,  _
                    ByVal optUserName As String,  _
                    ByVal optPassword As String,  _
                    ByVal optDispatchTimeEscaln As Boolean,  _
                    ByVal optRequiredTimeEscaln As Boolean,  _
                    ByVal optShowJobsAlert As Boolean,  _
                    ByVal optCalcLeadTime As Boolean,  _
                    ByVal optCalcResponseTime As Boolean,  _
                    ByVal optCalcJobResponseTime As Boolean,  _
                    ByVal optClientsDetailsToNotes As Boolean,  _
                    ByVal optResponseStatus As Short,  _
                    ByVal optFirstWarning As Short,  _
                    ByVal optSecondWarning As Short,  _
                    ByVal optThirdWarning As Short,  _
                    ByVal optFinalWarning As Short,  _
                    ByVal optSuburbLeadtime As Short,  _
                    ByVal optZoneDetails As Short,  _
                    ByVal optAccNumWarning As Boolean,  _
                    ByVal optIntlPrefix As String,  _
                    ByVal optJobDuration As Integer,  _
                    ByVal optUseWarnings As Boolean,  _
                    ByVal optWarningsSearchPrecision As Integer,  _
                    ByVal optWarningsExpiryTime As Integer,  _
                    ByVal optWarningsTargetField As Integer,  _
                    ByVal optWarningsSearchField As Integer,  _
                    ByVal optWarningsFromField As Integer,  _
                    ByVal optProtectClients As Boolean,  _
                    ByVal optClientEmailAddress As Integer,  _
                    ByVal optUseDispatchCentre As Boolean,  _
                    ByVal optRequireUserLogin As Boolean) As OptionsRow
            Dim rowOptionsRow As OptionsRow = CType(Me.NewRow,OptionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, optSendJobTimer, optAutoPurgeComLog, optSendJobPolling, optShowJRVehicles, optShowJRTypes, optJRAutoCost, optUseFromDDL, optUseToDDL, optUsePaymentByDDL, optAllowFromFreeText, optAllowToFreeText, optAllowPaymentByFreeText, optHostAddress, optPort, optAutoStart, optVersionGTE120, optCustomerName, optLastNonJobTranID, optProcessJobs, optProcessMemos, optProcessTimerInterval, optClientDetails, optFullAddress, optUserName, optPassword, optDispatchTimeEscaln, optRequiredTimeEscaln, optShowJobsAlert, optCalcLeadTime, optCalcResponseTime, optCalcJobResponseTime, optClientsDetailsToNotes, optResponseStatus, optFirstWarning, optSecondWarning, optThirdWarning, optFinalWarning, optSuburbLeadtime, optZoneDetails, optAccNumWarning, optIntlPrefix, optJobDuration, optUseWarnings, optWarningsSearchPrecision, optWarningsExpiryTime, optWarningsTargetField, optWarningsSearchField, optWarningsFromField, optProtectClients, optClientEmailAddress, optUseDispatchCentre, optRequireUserLogin}
            rowOptionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOptionsRow)
            Return rowOptionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByoptRID(ByVal optRID As Integer) As OptionsRow
            Return CType(Me.Rows.Find(New Object() {optRID}),OptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OptionsDataTable = CType(MyBase.Clone,OptionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OptionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnoptRID = MyBase.Columns("optRID")
            Me.columnoptSendJobTimer = MyBase.Columns("optSendJobTimer")
            Me.columnoptAutoPurgeComLog = MyBase.Columns("optAutoPurgeComLog")
            Me.columnoptSendJobPolling = MyBase.Columns("optSendJobPolling")
            Me.columnoptShowJRVehicles = MyBase.Columns("optShowJRVehicles")
            Me.columnoptShowJRTypes = MyBase.Columns("optShowJRTypes")
            Me.columnoptJRAutoCost = MyBase.Columns("optJRAutoCost")
            Me.columnoptUseFromDDL = MyBase.Columns("optUseFromDDL")
            Me.columnoptUseToDDL = MyBase.Columns("optUseToDDL")
            Me.columnoptUsePaymentByDDL = MyBase.Columns("optUsePaymentByDDL")
            Me.columnoptAllowFromFreeText = MyBase.Columns("optAllowFromFreeText")
            Me.columnoptAllowToFreeText = MyBase.Columns("optAllowToFreeText")
            Me.columnoptAllowPaymentByFreeText = MyBase.Columns("optAllowPaymentByFreeText")
            Me.columnoptHostAddress = MyBase.Columns("optHostAddress")
            Me.columnoptPort = MyBase.Columns("optPort")
            Me.columnoptAutoStart = MyBase.Columns("optAutoStart")
            Me.columnoptVersionGTE120 = MyBase.Columns("optVersionGTE120")
            Me.columnoptCustomerName = MyBase.Columns("optCustomerName")
            Me.columnoptLastNonJobTranID = MyBase.Columns("optLastNonJobTranID")
            Me.columnoptProcessJobs = MyBase.Columns("optProcessJobs")
            Me.columnoptProcessMemos = MyBase.Columns("optProcessMemos")
            Me.columnoptProcessTimerInterval = MyBase.Columns("optProcessTimerInterval")
            Me.columnoptClientDetails = MyBase.Columns("optClientDetails")
            Me.columnoptFullAddress = MyBase.Columns("optFullAddress")
            Me.columnoptUserName = MyBase.Columns("optUserName")
            Me.columnoptPassword = MyBase.Columns("optPassword")
            Me.columnoptDispatchTimeEscaln = MyBase.Columns("optDispatchTimeEscaln")
            Me.columnoptRequiredTimeEscaln = MyBase.Columns("optRequiredTimeEscaln")
            Me.columnoptShowJobsAlert = MyBase.Columns("optShowJobsAlert")
            Me.columnoptCalcLeadTime = MyBase.Columns("optCalcLeadTime")
            Me.columnoptCalcResponseTime = MyBase.Columns("optCalcResponseTime")
            Me.columnoptCalcJobResponseTime = MyBase.Columns("optCalcJobResponseTime")
            Me.columnoptClientsDetailsToNotes = MyBase.Columns("optClientsDetailsToNotes")
            Me.columnoptResponseStatus = MyBase.Columns("optResponseStatus")
            Me.columnoptFirstWarning = MyBase.Columns("optFirstWarning")
            Me.columnoptSecondWarning = MyBase.Columns("optSecondWarning")
            Me.columnoptThirdWarning = MyBase.Columns("optThirdWarning")
            Me.columnoptFinalWarning = MyBase.Columns("optFinalWarning")
            Me.columnoptSuburbLeadtime = MyBase.Columns("optSuburbLeadtime")
            Me.columnoptZoneDetails = MyBase.Columns("optZoneDetails")
            Me.columnoptAccNumWarning = MyBase.Columns("optAccNumWarning")
            Me.columnoptIntlPrefix = MyBase.Columns("optIntlPrefix")
            Me.columnoptJobDuration = MyBase.Columns("optJobDuration")
            Me.columnoptUseWarnings = MyBase.Columns("optUseWarnings")
            Me.columnoptWarningsSearchPrecision = MyBase.Columns("optWarningsSearchPrecision")
            Me.columnoptWarningsExpiryTime = MyBase.Columns("optWarningsExpiryTime")
            Me.columnoptWarningsTargetField = MyBase.Columns("optWarningsTargetField")
            Me.columnoptWarningsSearchField = MyBase.Columns("optWarningsSearchField")
            Me.columnoptWarningsFromField = MyBase.Columns("optWarningsFromField")
            Me.columnoptProtectClients = MyBase.Columns("optProtectClients")
            Me.columnoptClientEmailAddress = MyBase.Columns("optClientEmailAddress")
            Me.columnoptUseDispatchCentre = MyBase.Columns("optUseDispatchCentre")
            Me.columnoptRequireUserLogin = MyBase.Columns("optRequireUserLogin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnoptRID = New Global.System.Data.DataColumn("optRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptRID)
            Me.columnoptSendJobTimer = New Global.System.Data.DataColumn("optSendJobTimer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptSendJobTimer)
            Me.columnoptAutoPurgeComLog = New Global.System.Data.DataColumn("optAutoPurgeComLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptAutoPurgeComLog)
            Me.columnoptSendJobPolling = New Global.System.Data.DataColumn("optSendJobPolling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptSendJobPolling)
            Me.columnoptShowJRVehicles = New Global.System.Data.DataColumn("optShowJRVehicles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptShowJRVehicles)
            Me.columnoptShowJRTypes = New Global.System.Data.DataColumn("optShowJRTypes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptShowJRTypes)
            Me.columnoptJRAutoCost = New Global.System.Data.DataColumn("optJRAutoCost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptJRAutoCost)
            Me.columnoptUseFromDDL = New Global.System.Data.DataColumn("optUseFromDDL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptUseFromDDL)
            Me.columnoptUseToDDL = New Global.System.Data.DataColumn("optUseToDDL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptUseToDDL)
            Me.columnoptUsePaymentByDDL = New Global.System.Data.DataColumn("optUsePaymentByDDL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptUsePaymentByDDL)
            Me.columnoptAllowFromFreeText = New Global.System.Data.DataColumn("optAllowFromFreeText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptAllowFromFreeText)
            Me.columnoptAllowToFreeText = New Global.System.Data.DataColumn("optAllowToFreeText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptAllowToFreeText)
            Me.columnoptAllowPaymentByFreeText = New Global.System.Data.DataColumn("optAllowPaymentByFreeText", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptAllowPaymentByFreeText)
            Me.columnoptHostAddress = New Global.System.Data.DataColumn("optHostAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptHostAddress)
            Me.columnoptPort = New Global.System.Data.DataColumn("optPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPort)
            Me.columnoptAutoStart = New Global.System.Data.DataColumn("optAutoStart", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptAutoStart)
            Me.columnoptVersionGTE120 = New Global.System.Data.DataColumn("optVersionGTE120", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptVersionGTE120)
            Me.columnoptCustomerName = New Global.System.Data.DataColumn("optCustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptCustomerName)
            Me.columnoptLastNonJobTranID = New Global.System.Data.DataColumn("optLastNonJobTranID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptLastNonJobTranID)
            Me.columnoptProcessJobs = New Global.System.Data.DataColumn("optProcessJobs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptProcessJobs)
            Me.columnoptProcessMemos = New Global.System.Data.DataColumn("optProcessMemos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptProcessMemos)
            Me.columnoptProcessTimerInterval = New Global.System.Data.DataColumn("optProcessTimerInterval", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptProcessTimerInterval)
            Me.columnoptClientDetails = New Global.System.Data.DataColumn("optClientDetails", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptClientDetails)
            Me.columnoptFullAddress = New Global.System.Data.DataColumn("optFullAddress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFullAddress)
            Me.columnoptUserName = New Global.System.Data.DataColumn("optUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptUserName)
            Me.columnoptPassword = New Global.System.Data.DataColumn("optPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptPassword)
            Me.columnoptDispatchTimeEscaln = New Global.System.Data.DataColumn("optDispatchTimeEscaln", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptDispatchTimeEscaln)
            Me.columnoptRequiredTimeEscaln = New Global.System.Data.DataColumn("optRequiredTimeEscaln", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptRequiredTimeEscaln)
            Me.columnoptShowJobsAlert = New Global.System.Data.DataColumn("optShowJobsAlert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptShowJobsAlert)
            Me.columnoptCalcLeadTime = New Global.System.Data.DataColumn("optCalcLeadTime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptCalcLeadTime)
            Me.columnoptCalcResponseTime = New Global.System.Data.DataColumn("optCalcResponseTime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptCalcResponseTime)
            Me.columnoptCalcJobResponseTime = New Global.System.Data.DataColumn("optCalcJobResponseTime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptCalcJobResponseTime)
            Me.columnoptClientsDetailsToNotes = New Global.System.Data.DataColumn("optClientsDetailsToNotes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptClientsDetailsToNotes)
            Me.columnoptResponseStatus = New Global.System.Data.DataColumn("optResponseStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptResponseStatus)
            Me.columnoptFirstWarning = New Global.System.Data.DataColumn("optFirstWarning", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFirstWarning)
            Me.columnoptSecondWarning = New Global.System.Data.DataColumn("optSecondWarning", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptSecondWarning)
            Me.columnoptThirdWarning = New Global.System.Data.DataColumn("optThirdWarning", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptThirdWarning)
            Me.columnoptFinalWarning = New Global.System.Data.DataColumn("optFinalWarning", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptFinalWarning)
            Me.columnoptSuburbLeadtime = New Global.System.Data.DataColumn("optSuburbLeadtime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptSuburbLeadtime)
            Me.columnoptZoneDetails = New Global.System.Data.DataColumn("optZoneDetails", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptZoneDetails)
            Me.columnoptAccNumWarning = New Global.System.Data.DataColumn("optAccNumWarning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptAccNumWarning)
            Me.columnoptIntlPrefix = New Global.System.Data.DataColumn("optIntlPrefix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptIntlPrefix)
            Me.columnoptJobDuration = New Global.System.Data.DataColumn("optJobDuration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptJobDuration)
            Me.columnoptUseWarnings = New Global.System.Data.DataColumn("optUseWarnings", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptUseWarnings)
            Me.columnoptWarningsSearchPrecision = New Global.System.Data.DataColumn("optWarningsSearchPrecision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWarningsSearchPrecision)
            Me.columnoptWarningsExpiryTime = New Global.System.Data.DataColumn("optWarningsExpiryTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWarningsExpiryTime)
            Me.columnoptWarningsTargetField = New Global.System.Data.DataColumn("optWarningsTargetField", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWarningsTargetField)
            Me.columnoptWarningsSearchField = New Global.System.Data.DataColumn("optWarningsSearchField", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWarningsSearchField)
            Me.columnoptWarningsFromField = New Global.System.Data.DataColumn("optWarningsFromField", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptWarningsFromField)
            Me.columnoptProtectClients = New Global.System.Data.DataColumn("optProtectClients", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptProtectClients)
            Me.columnoptClientEmailAddress = New Global.System.Data.DataColumn("optClientEmailAddress", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptClientEmailAddress)
            Me.columnoptUseDispatchCentre = New Global.System.Data.DataColumn("optUseDispatchCentre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptUseDispatchCentre)
            Me.columnoptRequireUserLogin = New Global.System.Data.DataColumn("optRequireUserLogin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoptRequireUserLogin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnoptRID}, true))
            Me.columnoptRID.AutoIncrement = true
            Me.columnoptRID.AutoIncrementSeed = -1
            Me.columnoptRID.AutoIncrementStep = -1
            Me.columnoptRID.AllowDBNull = false
            Me.columnoptRID.Unique = true
            Me.columnoptHostAddress.MaxLength = 50
            Me.columnoptPort.MaxLength = 50
            Me.columnoptCustomerName.MaxLength = 50
            Me.columnoptUserName.MaxLength = 50
            Me.columnoptPassword.MaxLength = 50
            Me.columnoptIntlPrefix.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOptionsRow() As OptionsRow
            Return CType(Me.NewRow,OptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OptionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OptionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OptionsRowChangedEvent) Is Nothing) Then
                RaiseEvent OptionsRowChanged(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OptionsRowChangingEvent) Is Nothing) Then
                RaiseEvent OptionsRowChanging(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OptionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent OptionsRowDeleted(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OptionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent OptionsRowDeleting(Me, New OptionsRowChangeEvent(CType(e.Row,OptionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOptionsRow(ByVal row As OptionsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
