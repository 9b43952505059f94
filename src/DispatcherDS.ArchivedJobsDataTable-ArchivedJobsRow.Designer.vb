Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivedJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArchivedJobsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobNumericSng4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobNumericSng4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobNumericSng5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobNumericSng5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobNumericSng6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobNumericSng6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobNumericSng7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobNumericSng7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobNumericSng8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobNumericSng8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobNumericSng9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobNumericSng9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCurrency1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCurrency1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCurrency2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCurrency2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCurrency3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCurrency3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCurrency4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCurrency4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCurrency5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCurrency5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobCurrency6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobCurrency6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDateTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDateTime1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDateTime2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDateTime2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDateTime3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDateTime3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobMemo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobMemo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobProductsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobProducts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobToContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobToContactName
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArchivedJobsRow
            Get
                Return CType(Me.Rows(index),ArchivedJobsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedJobsRowChanging As ArchivedJobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedJobsRowChanged As ArchivedJobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedJobsRowDeleting As ArchivedJobsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArchivedJobsRowDeleted As ArchivedJobsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddArchivedJobsRow(ByVal row As ArchivedJobsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddArchivedJobsRow(ByVal jobJobNumber As Integer, ByVal jobClientRef As String, ByVal jobFromClient As String, ByVal jobToClient As String, ByVal jobPaymentBy As String, ByVal jobCost As Decimal, ByVal jobVehicle As String, ByVal jobType As String, ByVal jobNotes As String, ByVal jobRep As String, ByVal jobSusRID As Integer, ByVal jobZonRID As Integer, ByVal jobDTScheduledTime As Date, ByVal jobDTNewJob As Date, ByVal jobDTPendingDispatch As Date, ByVal jobDTJobReceived As Date, ByVal jobDTJobStarted As Date, ByVal jobDTJobComplete As Date, ByVal jobDTJobClosed As Date, ByVal jobDTLatestStatus As Date, ByVal jobGroup As String, ByVal jobText1 As String, ByVal jobText2 As String, ByVal jobText3 As String, ByVal jobText4 As String, ByVal jobText5 As String, ByVal jobText6 As String, ByVal jobText7 As String, ByVal jobText8 As String, ByVal jobText9 As String, ByVal jobYesNo1 As Boolean, ByVal jobYesNo2 As Boolean, ByVal jobYesNo3 As Boolean, ByVal jobYesNo4 As Boolean, ByVal jobYesNo5 As Boolean, ByVal jobYesNo6 As Boolean, ByVal jobNumericLong1 As Integer, ByVal jobNumericLong2 As Integer, ByVal jobNumericLong3 As Integer, ByVal jobNumericLong4 As Integer, ByVal jobNumericLong5 As Integer, ByVal jobNumericLong6 As Integer, ByVal jobNumericLong7 As Integer, ByVal jobNumericLong8 As Integer, ByVal jobNumericLong9 As Integer, ByVal jobNumericSng1 As Single, ByVal jobNumericSng2 As Single, ByVal jobNumericSng3 As Single, ByVal jobNumericSng4 As Single, ByVal jobNumericSng5 As Single, ByVal jobNumericSng6 As Single, ByVal jobNumericSng7 As Single, ByVal jobNumericSng8 As Single, ByVal jobNumericSng9 As Single, ByVal jobCurrency1 As Decimal, ByVal jobCurrency2 As Decimal, ByVal jobCurrency3 As Decimal, ByVal jobCurrency4 As Decimal, ByVal jobCurrency5 As Decimal, ByVal jobCurrency6 As Decimal, ByVal jobDate1 As Date, ByVal jobDate2 As Date, ByVal jobDate3 As Date, ByVal jobDateTime1 As Date, ByVal jobDateTime2 As Date, ByVal jobDateTime3 As Date, ByVal jobMemo1 As String, ByVal jobProducts As String, ByVal jobToContactName As String, ByVal jobToContactTel As String, ByVal jobToContactMob As String, ByVal jobAccountNumber As String, ByVal jobCustomID As String, ByVal jobLog As String, ByVal jobAccAction As Short, ByVal jobPS As String, ByVal jobPO As String, ByVal jobTenantName As String, ByVal jobTenantPhone As String, ByVal jobDTDispatch As Date, ByVal jobDTRequired As Date, ByVal jobToAddressLine1 As String, ByVal jobToAddressLine2 As String, ByVal jobToSuburb As String, ByVal jobToCity As String, ByVal jobSiteAddress As String, ByVal jobInvoiceRef As String, ByVal jobEmailStatus As Short, ByVal jobResponseTime As String, ByVal jobDTJobAccepted As Date, ByVal jobFromAddressLine1 As String, ByVal jobFromAddressLine2 As String, ByVal jobFromSuburb As String, ByVal jobFromCity As String, ByVal jobFromContactName As String, ByVal jobFromContactTel As String, ByVal jobFromContactMob As String, ByVal jobList1 As String, ByVal jobList2 As String, ByVal jobList3 As String, ByVal jobList4 As String, ByVal jobList5 As String, ByVal jobList6 As String, ByVal jobList7 As String, ByVal jobList8 As String, ByVal jobList9 As String, ByVal jobDTEndTime As Date, ByVal jobClientRID As Integer, ByVal jobExportStatus As Integer, ByVal jobVehicleOrder As Integer, ByVal jobEmailAddress As String, ByVal jobToPostCode As String, ByVal jobToState As String, ByVal jobToCountry As String, ByVal jobFromPostCode As String, ByVal jobFromState As String, ByVal jobFromCountry As String, ByVal parentDispatchCentreRowByArchivedJobsDispatchCentre As DispatchCentreRow) As ArchivedJobsRow
            Dim rowArchivedJobsRow As ArchivedJobsRow = CType(Me.NewRow,ArchivedJobsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, jobJobNumber, jobClientRef, jobFromClient, jobToClient, jobPaymentBy, jobCost, jobVehicle, jobType, jobNotes, jobRep, jobSusRID, jobZonRID, jobDTScheduledTime, jobDTNewJob, jobDTPendingDispatch, jobDTJobReceived, jobDTJobStarted, jobDTJobComplete, jobDTJobClosed, jobDTLatestStatus, jobGroup, jobText1, jobText2, jobText3, jobText4, jobText5, jobText6, jobText7, jobText8, jobText9, jobYesNo1, jobYesNo2, jobYesNo3, jobYesNo4, jobYesNo5, jobYesNo6, jobNumericLong1, jobNumericLong2, jobNumericLong3, jobNumericLong4, jobNumericLong5, jobNumericLong6, jobNumericLong7, jobNumericLong8, jobNumericLong9, jobNumericSng1, jobNumericSng2, jobNumericSng3, jobNumericSng4, jobNumericSng5, jobNumericSng6, jobNumericSng7, jobNumericSng8, jobNumericSng9, jobCurrency1, jobCurrency2, jobCurrency3, jobCurrency4, jobCurrency5, jobCurrency6, jobDate1, jobDate2, jobDate3, jobDateTime1, jobDateTime2, jobDateTime3, jobMemo1, jobProducts, jobToContactName, jobToContactTel, jobToContactMob, jobAccountNumber, jobCustomID, jobLog, jobAccAction, jobPS, jobPO, jobTenantName, jobTenantPhone, jobDTDispatch, jobDTRequired, jobToAddressLine1, jobToAddressLine2, jobToSuburb, jobToCity, jobSiteAddress, jobInvoiceRef, jobEmailStatus, jobResponseTime, jobDTJobAccepted, jobFromAddressLine1, jobFromAddressLine2, jobFromSuburb, jobFromCity, jobFromContactName, jobFromContactTel, jobFromContactMob, jobList1, jobList2, jobList3, jobList4, jobList5, jobList6, jobList7, jobList8, jobList9, jobDTEndTime, jobClientRID, jobExportStatus, jobVehicleOrder, jobEmailAddress, jobToPostCode, jobToState, jobToCountry, jobFromPostCode, jobFromState, jobFromCountry, Nothing}
            If (Not (parentDispatchCentreRowByArchivedJobsDispatchCentre) Is Nothing) Then
                columnValuesArray(118) = parentDispatchCentreRowByArchivedJobsDispatchCentre(0)
            End If
            rowArchivedJobsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArchivedJobsRow)
            Return rowArchivedJobsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByjobJobRID(ByVal jobJobRID As Integer) As ArchivedJobsRow
            Return CType(Me.Rows.Find(New Object() {jobJobRID}),ArchivedJobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArchivedJobsDataTable = CType(MyBase.Clone,ArchivedJobsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArchivedJobsDataTable()
        End Function
    End Class
    
    Partial Public Class ArchivedJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList5() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList5' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList6() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList6' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList7() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList7' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList8() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList8' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList9() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList9' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList9Column) = value
            End Set
        End Property
    End Class
    
End Class
