Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of JobsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToContactTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToContactTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToContactMobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToContactMob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobAccountNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCustomIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCustomID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobLog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobAccActionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobAccAction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobTenantNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobTenantName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobTenantPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobTenantPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDTDispatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDTDispatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDTRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDTRequired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToAddressLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToAddressLine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToSuburbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToSuburb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobSiteAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobSiteAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobInvoiceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobInvoiceRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobEmailStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobEmailStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobResponseTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobResponseTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDTJobAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDTJobAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromAddressLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromAddressLine1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromAddressLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromAddressLine2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromSuburbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromSuburb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromContactTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromContactTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromContactMobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromContactMob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDTEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDTEndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobClientRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobClientRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobExportStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobExportStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobVehicleOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobVehicleOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobEmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobEmailAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobFromCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobFromCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDispatchCentreRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDispatchCentreRID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JobsRow
            Get
                Return CType(Me.Rows(index),JobsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobsRowChanging As JobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobsRowChanged As JobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobsRowDeleting As JobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JobsRowDeleted As JobsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJobsRow(ByVal row As JobsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJobsRow(ByVal jobJobNumber As Integer, ByVal jobClientRef As String, ByVal jobFromClient As String, ByVal jobToClient As String, ByVal jobPaymentBy As String, ByVal jobCost As Decimal, ByVal jobVehicle As String, ByVal jobType As String, ByVal jobNotes As String, ByVal jobRep As String, ByVal jobSusRID As Integer, ByVal jobZonRID As Integer, ByVal jobDTScheduledTime As Date, ByVal jobDTNewJob As Date, ByVal jobDTPendingDispatch As Date, ByVal jobDTJobReceived As Date, ByVal jobDTJobStarted As Date, ByVal jobDTJobComplete As Date, ByVal jobDTJobClosed As Date, ByVal jobDTLatestStatus As Date, ByVal jobGroup As String, ByVal jobText1 As String, ByVal jobText2 As String, ByVal jobText3 As String, ByVal jobText4 As String, ByVal jobText5 As String, ByVal jobText6 As String, ByVal jobText7 As String, ByVal jobText8 As String, ByVal jobText9 As String, ByVal jobYesNo1 As Boolean, ByVal jobYesNo2 As Boolean, ByVal jobYesNo3 As Boolean, ByVal jobYesNo4 As Boolean, ByVal jobYesNo5 As Boolean, ByVal jobYesNo6 As Boolean, ByVal jobNumericLong1 As Integer, ByVal jobNumericLong2 As Integer, ByVal jobNumericLong3 As Integer, ByVal jobNumericLong4 As Integer, ByVal jobNumericLong5 As Integer, ByVal jobNumericLong6 As Integer, ByVal jobNumericLong7 As Integer, ByVal jobNumericLong8 As Integer, ByVal jobNumericLong9 As Integer, ByVal jobNumericSng1 As Single, ByVal jobNumericSng2 As Single, ByVal jobNumericSng3 As Single, ByVal jobNumericSng4 As Single, ByVal jobNumericSng5 As Single, ByVal jobNumericSng6 As Single, ByVal jobNumericSng7 As Single, ByVal jobNumericSng8 As Single, ByVal jobNumericSng9 As Single, ByVal jobCurrency1 As Decimal, ByVal jobCurrency2 As Decimal, ByVal jobCurrency3 As Decimal, ByVal jobCurrency4 As Decimal, ByVal jobCurrency5 As Decimal, ByVal jobCurrency6 As Decimal, ByVal jobDate1 As Date, ByVal jobDate2 As Date, ByVal jobDate3 As Date, ByVal jobDateTime1 As Date, ByVal jobDateTime2 As Date, ByVal jobDateTime3 As Date, ByVal jobMemo1 As String, ByVal jobProducts As String, ByVal jobToContactName As String, ByVal jobToContactTel As String, ByVal jobToContactMob As String, ByVal jobAccountNumber As String, ByVal jobCustomID As String, ByVal jobLog As String, ByVal jobAccAction As Short, ByVal jobPS As String, ByVal jobPO As String, ByVal jobTenantName As String, ByVal jobTenantPhone As String, ByVal jobDTDispatch As Date, ByVal jobDTRequired As Date, ByVal jobToAddressLine1 As String, ByVal jobToAddressLine2 As String, ByVal jobToSuburb As String, ByVal jobToCity As String, ByVal jobSiteAddress As String, ByVal jobInvoiceRef As String, ByVal jobEmailStatus As Short, ByVal jobResponseTime As String, ByVal jobDTJobAccepted As Date, ByVal jobFromAddressLine1 As String, ByVal jobFromAddressLine2 As String, ByVal jobFromSuburb As String, ByVal jobFromCity As String, ByVal jobFromContactName As String, ByVal jobFromContactTel As String, ByVal jobFromContactMob As String, ByVal jobList1 As String, ByVal jobList2 As String, ByVal jobList3 As String, ByVal jobList4 As String, ByVal jobList5 As String, ByVal jobList6 As String, ByVal jobList7 As String, ByVal jobList8 As String, ByVal jobList9 As String, ByVal jobDTEndTime As Date, ByVal jobClientRID As Integer, ByVal jobExportStatus As Integer, ByVal jobVehicleOrder As Integer, ByVal jobEmailAddress As String, ByVal jobToPostCode As String, ByVal jobToState As String, ByVal jobToCountry As String, ByVal jobFromPostCode As String, ByVal jobFromState As String, ByVal jobFromCountry As String, ByVal parentDispatchCentreRowByJobsDispatchCentre As DispatchCentreRow) As JobsRow
            Dim rowJobsRow As JobsRow = CType(Me.NewRow,JobsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, jobJobNumber, jobClientRef, jobFromClient, jobToClient, jobPaymentBy, jobCost, jobVehicle, jobType, jobNotes, jobRep, jobSusRID, jobZonRID, jobDTScheduledTime, jobDTNewJob, jobDTPendingDispatch, jobDTJobReceived, jobDTJobStarted, jobDTJobComplete, jobDTJobClosed, jobDTLatestStatus, jobGroup, jobText1, jobText2, jobText3, jobText4, jobText5, jobText6, jobText7, jobText8, jobText9, jobYesNo1, jobYesNo2, jobYesNo3, jobYesNo4, jobYesNo5, jobYesNo6, jobNumericLong1, jobNumericLong2, jobNumericLong3, jobNumericLong4, jobNumericLong5, jobNumericLong6, jobNumericLong7, jobNumericLong8, jobNumericLong9, jobNumericSng1, jobNumericSng2, jobNumericSng3, jobNumericSng4, jobNumericSng5, jobNumericSng6, jobNumericSng7, jobNumericSng8, jobNumericSng9, jobCurrency1, jobCurrency2, jobCurrency3, jobCurrency4, jobCurrency5, jobCurrency6, jobDate1, jobDate2, jobDate3, jobDateTime1, jobDateTime2, jobDateTime3, jobMemo1, jobProducts, jobToContactName, jobToContactTel, jobToContactMob, jobAccountNumber, jobCustomID, jobLog, jobAccAction, jobPS, jobPO, jobTenantName, jobTenantPhone, jobDTDispatch, jobDTRequired, jobToAddressLine1, jobToAddressLine2, jobToSuburb, jobToCity, jobSiteAddress, jobInvoiceRef, jobEmailStatus, jobResponseTime, jobDTJobAccepted, jobFromAddressLine1, jobFromAddressLine2, jobFromSuburb, jobFromCity, jobFromContactName, jobFromContactTel, jobFromContactMob, jobList1, jobList2, jobList3, jobList4, jobList5, jobList6, jobList7, jobList8, jobList9, jobDTEndTime, jobClientRID, jobExportStatus, jobVehicleOrder, jobEmailAddress, jobToPostCode, jobToState, jobToCountry, jobFromPostCode, jobFromState, jobFromCountry, Nothing}
            If (Not (parentDispatchCentreRowByJobsDispatchCentre) Is Nothing) Then
                columnValuesArray(118) = parentDispatchCentreRowByJobsDispatchCentre(0)
            End If
            rowJobsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJobsRow)
            Return rowJobsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByjobJobRID(ByVal jobJobRID As Integer) As JobsRow
            Return CType(Me.Rows.Find(New Object() {jobJobRID}),JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobsDataTable = CType(MyBase.Clone,JobsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobsDataTable()
        End Function
        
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
            attribute2.FixedValue = "JobsDataTable"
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
    
    Partial Public Class JobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobTypeNull()
            Me(Me.tableJobs.jobTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobNotesNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobNotesNull()
            Me(Me.tableJobs.jobNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobRepNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobRepNull()
            Me(Me.tableJobs.jobRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobSusRIDNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobSusRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobSusRIDNull()
            Me(Me.tableJobs.jobSusRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobZonRIDNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobZonRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobZonRIDNull()
            Me(Me.tableJobs.jobZonRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTScheduledTimeNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTScheduledTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTScheduledTimeNull()
            Me(Me.tableJobs.jobDTScheduledTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTNewJobNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTNewJobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTNewJobNull()
            Me(Me.tableJobs.jobDTNewJobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTPendingDispatchNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTPendingDispatchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTPendingDispatchNull()
            Me(Me.tableJobs.jobDTPendingDispatchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTJobReceivedNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTJobReceivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTJobReceivedNull()
            Me(Me.tableJobs.jobDTJobReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTJobStartedNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTJobStartedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTJobStartedNull()
            Me(Me.tableJobs.jobDTJobStartedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTJobCompleteNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTJobCompleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTJobCompleteNull()
            Me(Me.tableJobs.jobDTJobCompleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTJobClosedNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTJobClosedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTJobClosedNull()
            Me(Me.tableJobs.jobDTJobClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDTLatestStatusNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobDTLatestStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDTLatestStatusNull()
            Me(Me.tableJobs.jobDTLatestStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobGroupNull() As Boolean
            Return Me.IsNull(Me.tableJobs.jobGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobGroupNull()
            Me(Me.tableJobs.jobGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobText1Null() As Boolean
            Return Me.IsNull(Me.tableJobs.jobText1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobText1Null()
            Me(Me.tableJobs.jobText1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
