Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurringJobsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecurringJobsRow)
        
        ''' <summary>
        ''' These accessors return the DataColumn objects, not row values. Each one holds whatever
        ''' InitVars last bound, and it is Nothing if the named column was not found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList1Column() As Global.System.Data.DataColumn
            Get
                ' A column got here belongs to this table instance only. After Clone, take the
                ' copy's columns from the copy's own accessor, because this one still returns the
                ' source table's column.
                Return Me.columnjobList1
            End Get
        End Property
        
        ''' <summary>
        ''' Pass the returned column to a row's indexer, as in row(table.jobList2Column), to read or
        ''' write jobList2 without a string lookup. The row must belong to this same table, or the
        ''' indexer throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList2Column() As Global.System.Data.DataColumn
            Get
                ' In AddRecurringJobsRow the jobList2 parameter fills slot 99 of the value array.
                ' Reordering that array changes which column this parameter's value reaches.
                Return Me.columnjobList2
            End Get
        End Property
        
        ''' <summary>
        ''' The jobList accessors follow one pattern: the parameter for jobListN sits in slot 97 + N
        ''' of AddRecurringJobsRow's array. So jobList3 is slot 100 and jobList9 is slot 106.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList3Column() As Global.System.Data.DataColumn
            Get
                ' The result is a plain DataColumn, so callers can read its DataType, AllowDBNull
                ' or MaxLength at run time. They need not assume these from the String parameter
                ' that AddRecurringJobsRow takes.
                Return Me.columnjobList3
            End Get
        End Property
        
        ''' <summary>
        ''' The column's ColumnName can be used to build Select filters or DataView sort strings.
        ''' Going through the accessor keeps those strings in step with the name that InitVars
        ''' bound.
        ''' </summary>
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
                ' InitVars reassigns the field on every call. A later call after a schema change
                ' makes this return the current column named jobList5, or Nothing if that column
                ' is gone.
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
        
        ''' <summary>
        ''' Two column references are the same column only when they come from the same table
        ''' instance. A jobList6 column from a clone is a different object from this one.
        ''' </summary>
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
        
        ''' <summary>
        ''' jobList9 is the last of the list fields. The next slot in AddRecurringJobsRow's array,
        ''' 107, holds jobDTEndTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobList9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobList9
            End Get
        End Property
        
        ''' <summary>
        ''' AddRecurringJobsRow takes jobDTEndTime as a Date, so that path never leaves this column
        ''' DBNull. Passing Nothing writes Date.MinValue, the default Date value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDTEndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDTEndTime
            End Get
        End Property
        
        ''' <summary>
        ''' jobClientRID fills slot 108 directly from its Integer parameter. Unlike the dispatch
        ''' centre link, no parent row is consulted for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobClientRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobClientRID
            End Get
        End Property
        
        ''' <summary>
        ''' jobExportStatus is slot 109 and is passed as Integer. Nothing given for it becomes 0 in
        ''' the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobExportStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobExportStatus
            End Get
        End Property
        
        ''' <summary>
        ''' jobVehicleOrder is slot 110, again an Integer written straight from its parameter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobVehicleOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobVehicleOrder
            End Get
        End Property
        
        ''' <summary>
        ''' jobEmailAddress is slot 111 and is passed as a String, unlike the three Integer fields
        ''' just before it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobEmailAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobEmailAddress
            End Get
        End Property
        
        ''' <summary>
        ''' The To address fields fall into two groups in AddRecurringJobsRow. Lines, suburb and
        ''' city use slots 82 to 85, and post code, state and country use slots 112 to 114.
        ''' </summary>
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
        
        ''' <summary>
        ''' The From address fields are split the same way. Lines, suburb and city use slots 91 to
        ''' 94, and post code, state and country use slots 115 to 117.
        ''' </summary>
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
        
        ''' <summary>
        ''' This is the column that the parent-row argument of AddRecurringJobsRow fills, taking the
        ''' parent's first column value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property jobDispatchCentreRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjobDispatchCentreRID
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) keeps Count out of designer property grids and has no effect at run
        ''' time. An empty table returns 0 here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every row in the collection, including rows marked Deleted that are
                ' still waiting for AcceptChanges. It can therefore be larger than the number of
                ' live jobs.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Item is the default property, so table(2) means Item(2): the third row in Rows order,
        ''' chosen by position. It is not the row whose jobJobRID is 2. Use FindByjobJobRID for
        ''' that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RecurringJobsRow
            Get
                ' The index must be from 0 to Count - 1, or Rows throws. A row fetched here may be
                ' in the Deleted state, and reading its fields then throws.
                Return CType(Me.Rows(index),RecurringJobsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This overload suits a row made by NewRow and filled field by field, which lets numeric,
        ''' Date and Boolean columns stay DBNull. It sets no values itself, so the dispatch centre
        ''' link is whatever the caller put on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRecurringJobsRow(ByVal row As RecurringJobsRow)
            ' The row must have been created by this table and must not already belong to a table,
            ' or Rows.Add throws. Adding a row a second time fails the same way.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes 117 column values plus the parent row and returns the added row. Value-type
        ''' parameters cannot mean "no value", so passing Nothing writes the type's default: Nothing
        ''' for jobCost becomes 0, and for jobYesNo1 it becomes False. Callers who need DBNull there
        ''' should use NewRow and the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRecurringJobsRow( _
                    ByVal jobJobNumber As Integer,  _
                    ByVal jobClientRef As String,  _
                    ByVal jobFromClient As String,  _
                    ByVal jobToClient As String,  _
                    ByVal jobPaymentBy As String,  _
                    ByVal jobCost As Decimal,  _
                    ByVal jobVehicle As String,  _
                    ByVal jobType As String,  _
                    ByVal jobNotes As String,  _
                    ByVal jobRep As String,  _
                    ByVal jobSusRID As Integer,  _
                    ByVal jobZonRID As Integer,  _
                    ByVal jobDTScheduledTime As Date,  _
                    ByVal jobDTNewJob As Date,  _
                    ByVal jobDTPendingDispatch As Date,  _
                    ByVal jobDTJobReceived As Date,  _
                    ByVal jobDTJobStarted As Date,  _
                    ByVal jobDTJobComplete As Date,  _
                    ByVal jobDTJobClosed As Date,  _
                    ByVal jobDTLatestStatus As Date,  _
                    ByVal jobGroup As String,  _
                    ByVal jobText1 As String,  _
                    ByVal jobText2 As String,  _
                    ByVal jobText3 As String,  _
                    ByVal jobText4 As String,  _
                    ByVal jobText5 As String,  _
                    ByVal jobText6 As String,  _
                    ByVal jobText7 As String,  _
                    ByVal jobText8 As String,  _
                    ByVal jobText9 As String,  _
                    ByVal jobYesNo1 As Boolean,  _
                    ByVal jobYesNo2 As Boolean,  _
                    ByVal jobYesNo3 As Boolean,  _
                    ByVal jobYesNo4 As Boolean,  _
                    ByVal jobYesNo5 As Boolean,  _
                    ByVal jobYesNo6 As Boolean,  _
                    ByVal jobNumericLong1 As Integer,  _
                    ByVal jobNumericLong2 As Integer,  _
                    ByVal jobNumericLong3 As Integer,  _
                    ByVal jobNumericLong4 As Integer,  _
                    ByVal jobNumericLong5 As Integer,  _
                    ByVal jobNumericLong6 As Integer,  _
                    ByVal jobNumericLong7 As Integer,  _
                    ByVal jobNumericLong8 As Integer,  _
                    ByVal jobNumericLong9 As Integer,  _
                    ByVal jobNumericSng1 As Single,  _
                    ByVal jobNumericSng2 As Single,  _
                    ByVal jobNumericSng3 As Single,  _
                    ByVal jobNumericSng4 As Single,  _
                    ByVal jobNumericSng5 As Single,  _
                    ByVal jobNumericSng6 As Single,  _
                    ByVal jobNumericSng7 As Single,  _
                    ByVal jobNumericSng8 As Single,  _
                    ByVal jobNumericSng9 As Single,  _
                    ByVal jobCurrency1 As Decimal,  _
                    ByVal jobCurrency2 As Decimal,  _
                    ByVal jobCurrency3 As Decimal,  _
                    ByVal jobCurrency4 As Decimal,  _
                    ByVal jobCurrency5 As Decimal,  _
                    ByVal jobCurrency6 As Decimal,  _
                    ByVal jobDate1 As Date,  _
                    ByVal jobDate2 As Date,  _
                    ByVal jobDate3 As Date,  _
                    ByVal jobDateTime1 As Date,  _
                    ByVal jobDateTime2 As Date,  _
                    ByVal jobDateTime3 As Date,  _
                    ByVal jobMemo1 As String,  _
                    ByVal jobProducts As String,  _
                    ByVal jobToContactName As String,  _
                    ByVal jobToContactTel As String,  _
                    ByVal jobToContactMob As String,  _
                    ByVal jobAccountNumber As String,  _
                    ByVal jobCustomID As String,  _
                    ByVal jobLog As String,  _
                    ByVal jobAccAction As Short,  _
                    ByVal jobPS As String,  _
                    ByVal jobPO As String,  _
                    ByVal jobTenantName As String,  _
                    ByVal jobTenantPhone As String,  _
                    ByVal jobDTDispatch As Date,  _
                    ByVal jobDTRequired As Date,  _
                    ByVal jobToAddressLine1 As String,  _
                    ByVal jobToAddressLine2 As String,  _
                    ByVal jobToSuburb As String,  _
                    ByVal jobToCity As String,  _
                    ByVal jobSiteAddress As String,  _
                    ByVal jobInvoiceRef As String,  _
                    ByVal jobEmailStatus As Short,  _
                    ByVal jobResponseTime As String,  _
                    ByVal jobDTJobAccepted As Date,  _
                    ByVal jobFromAddressLine1 As String,  _
                    ByVal jobFromAddressLine2 As String,  _
                    ByVal jobFromSuburb As String,  _
                    ByVal jobFromCity As String,  _
                    ByVal jobFromContactName As String,  _
                    ByVal jobFromContactTel As String,  _
                    ByVal jobFromContactMob As String,  _
                    ByVal jobList1 As String,  _
                    ByVal jobList2 As String,  _
                    ByVal jobList3 As String,  _
                    ByVal jobList4 As String,  _
                    ByVal jobList5 As String,  _
                    ByVal jobList6 As String,  _
                    ByVal jobList7 As String,  _
                    ByVal jobList8 As String,  _
                    ByVal jobList9 As String,  _
                    ByVal jobDTEndTime As Date,  _
                    ByVal jobClientRID As Integer,  _
                    ByVal jobExportStatus As Integer,  _
                    ByVal jobVehicleOrder As Integer,  _
                    ByVal jobEmailAddress As String,  _
                    ByVal jobToPostCode As String,  _
                    ByVal jobToState As String,  _
                    ByVal jobToCountry As String,  _
                    ByVal jobFromPostCode As String,  _
                    ByVal jobFromState As String,  _
                    ByVal jobFromCountry As String,  _
                    ByVal parentDispatchCentreRowByRecurringJobsDispatchCentre As DispatchCentreRow) As RecurringJobsRow
            ' The row must come from this table's NewRow so its columns match the array built
            ' below. It stays detached until Rows.Add.
            Dim rowRecurringJobsRow As RecurringJobsRow = CType(Me.NewRow,RecurringJobsRow)
            ' The array must follow the table's column order exactly, because ItemArray assigns by
            ' position. With 119 columns, slot 0 is jobJobRID, slots 1 to 117 are the parameters
            ' in their declared order (jobJobNumber through jobFromCountry), and slot 118 is the
            ' dispatch centre link. A Nothing entry counts as no value supplied, so that column
            ' keeps what NewRow gave it. This covers the Nothing in slots 0 and 118 and any String
            ' parameter passed as Nothing. Date, Integer, Decimal, Single, Short and Boolean
            ' parameters are value types and always write a value. A value whose type the column
            ' cannot take makes the ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {Nothing, jobJobNumber, jobClientRef, jobFromClient, jobToClient, jobPaymentBy, jobCost, jobVehicle, jobType, jobNotes, jobRep, jobSusRID, jobZonRID, jobDTScheduledTime, jobDTNewJob, jobDTPendingDispatch, jobDTJobReceived, jobDTJobStarted, jobDTJobComplete, jobDTJobClosed, jobDTLatestStatus, jobGroup, jobText1, jobText2, jobText3, jobText4, jobText5, jobText6, jobText7, jobText8, jobText9, jobYesNo1, jobYesNo2, jobYesNo3, jobYesNo4, jobYesNo5, jobYesNo6, jobNumericLong1, jobNumericLong2, jobNumericLong3, jobNumericLong4, jobNumericLong5, jobNumericLong6, jobNumericLong7, jobNumericLong8, jobNumericLong9, jobNumericSng1, jobNumericSng2, jobNumericSng3, jobNumericSng4, jobNumericSng5, jobNumericSng6, jobNumericSng7, jobNumericSng8, jobNumericSng9, jobCurrency1, jobCurrency2, jobCurrency3, jobCurrency4, jobCurrency5, jobCurrency6, jobDate1, jobDate2, jobDate3, jobDateTime1, jobDateTime2, jobDateTime3, jobMemo1, jobProducts, jobToContactName, jobToContactTel, jobToContactMob, jobAccountNumber, jobCustomID, jobLog, jobAccAction, jobPS, jobPO, jobTenantName, jobTenantPhone, jobDTDispatch, jobDTRequired, jobToAddressLine1, jobToAddressLine2, jobToSuburb, jobToCity, jobSiteAddress, jobInvoiceRef, jobEmailStatus, jobResponseTime, jobDTJobAccepted, jobFromAddressLine1, jobFromAddressLine2, jobFromSuburb, jobFromCity, jobFromContactName, jobFromContactTel, jobFromContactMob, jobList1, jobList2, jobList3, jobList4, jobList5, jobList6, jobList7, jobList8, jobList9, jobDTEndTime, jobClientRID, jobExportStatus, jobVehicleOrder, jobEmailAddress, jobToPostCode, jobToState, jobToCountry, jobFromPostCode, jobFromState, jobFromCountry, Nothing}
            ' With no parent row, slot 118 stays Nothing, so the dispatch centre column keeps its
            ' NewRow value instead of being linked.
            If (Not (parentDispatchCentreRowByRecurringJobsDispatchCentre) Is Nothing) Then
                ' The slot number 118 is tied to the position of jobDispatchCentreRID, the 119th
                ' and last column bound in InitVars. If a column is added, removed or reordered
                ' ahead of it, this write lands in the wrong column. The value taken is the parent
                ' row's first column, so that column has to be what this foreign key holds.
                columnValuesArray(118) = parentDispatchCentreRowByRecurringJobsDispatchCentre(0)
            End If
            ' Assigning ItemArray only sets values on the detached row, and no constraint is
            ' checked yet, so a duplicate key shows up at Rows.Add. An array longer than the
            ' table's column count makes this assignment throw, so the table needs at least 119
            ' columns.
            rowRecurringJobsRow.ItemArray = columnValuesArray
            ' Adding the row checks the table's constraints, such as key uniqueness and the
            ' dispatch centre relation. If it throws, the row is not in the table and is not
            ' returned. The row-change events fire as part of this add.
            Me.Rows.Add(rowRecurringJobsRow)
            ' The returned row is the same instance now held in Rows, with RowState Added until
            ' AcceptChanges. Slot 0 was Nothing, so its jobJobRID came from NewRow. Read the key
            ' from this row instead of assuming one.
            Return rowRecurringJobsRow
        End Function
        
        ''' <summary>
        ''' The argument is a key value, not a position. FindByjobJobRID(5) returns the row whose
        ''' jobJobRID is 5, while Item(5) returns the sixth row, and the two usually differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByjobJobRID(ByVal jobJobRID As Integer) As RecurringJobsRow
            ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException if
            ' none is set. The one-element array means the key must be the single column
            ' jobJobRID. When no row matches, Find returns Nothing, so this returns Nothing too
            ' and callers must check for it.
            Return CType(Me.Rows.Find(New Object() {jobJobRID}),RecurringJobsRow)
        End Function
        
        ''' <summary>
        ''' Clone copies only the table's structure and no rows. DataTable.Copy builds on Clone
        ''' before copying rows, so its result gets the same InitVars step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance, which is why the cast to
            ' RecurringJobsDataTable holds. The copy's schema is cloned, but its typed column
            ' fields still need binding to the copy's own columns.
            Dim cln As RecurringJobsDataTable = CType(MyBase.Clone,RecurringJobsDataTable)
            ' Without this, the column accessors on the clone would not refer to the clone's
            ' columns. Code that reads through jobList1Column and the other accessors would then
            ' fail or touch the wrong table.
            cln.InitVars
            ' The copy is returned outside any DataSet. Relations defined on DispatcherDS,
            ' including the dispatch centre one, are not part of it.
            Return cln
        End Function
        
        ''' <summary>
        ''' Each call must return a new, separate table. The base class copies the schema into it
        ''' after this returns, which is why Clone calls InitVars only afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and other base-class copying create the new table here. Returning anything but
            ' a RecurringJobsDataTable would make the cast in Clone throw InvalidCastException.
            Return New RecurringJobsDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each typed column field to the column of the same name. It must run after the
        ''' Columns collection is filled, as Clone does after the base copy. Calling it again only
        ''' reassigns fields. The lookups are by name, but the sequence below matches the slot order
        ''' of AddRecurringJobsRow's array, slot 0 first, and serves as a map from slot to column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. The Columns indexer returns Nothing for a
            ' name it does not find, so a renamed or missing column leaves its field Nothing
            ' without an error. The fault only shows up later, when that accessor is used.
            Me.columnjobJobRID = MyBase.Columns("jobJobRID")
            ' jobJobNumber is slot 1. It is a separate column from the jobJobRID key bound above,
            ' so FindByjobJobRID does not search it.
            Me.columnjobJobNumber = MyBase.Columns("jobJobNumber")
            Me.columnjobClientRef = MyBase.Columns("jobClientRef")
            Me.columnjobFromClient = MyBase.Columns("jobFromClient")
            Me.columnjobToClient = MyBase.Columns("jobToClient")
            Me.columnjobPaymentBy = MyBase.Columns("jobPaymentBy")
            ' jobCost is slot 6 and is passed as Decimal, the same type as jobCurrency1 to
            ' jobCurrency6 further down.
            Me.columnjobCost = MyBase.Columns("jobCost")
            Me.columnjobVehicle = MyBase.Columns("jobVehicle")
            Me.columnjobType = MyBase.Columns("jobType")
            Me.columnjobNotes = MyBase.Columns("jobNotes")
            Me.columnjobRep = MyBase.Columns("jobRep")
            ' jobSusRID and jobZonRID, slots 11 and 12, are written directly from Integer
            ' parameters. jobDispatchCentreRID is different, because its value can come from a
            ' parent row.
            Me.columnjobSusRID = MyBase.Columns("jobSusRID")
            Me.columnjobZonRID = MyBase.Columns("jobZonRID")
            ' The eight times from jobDTScheduledTime to jobDTLatestStatus take slots 13 to 20,
            ' and each is passed as Date.
            Me.columnjobDTScheduledTime = MyBase.Columns("jobDTScheduledTime")
            Me.columnjobDTNewJob = MyBase.Columns("jobDTNewJob")
            Me.columnjobDTPendingDispatch = MyBase.Columns("jobDTPendingDispatch")
            Me.columnjobDTJobReceived = MyBase.Columns("jobDTJobReceived")
            Me.columnjobDTJobStarted = MyBase.Columns("jobDTJobStarted")
            Me.columnjobDTJobComplete = MyBase.Columns("jobDTJobComplete")
            Me.columnjobDTJobClosed = MyBase.Columns("jobDTJobClosed")
            Me.columnjobDTLatestStatus = MyBase.Columns("jobDTLatestStatus")
            Me.columnjobGroup = MyBase.Columns("jobGroup")
            ' jobText1 to jobText9 take slots 22 to 30, all passed as String.
            Me.columnjobText1 = MyBase.Columns("jobText1")
            Me.columnjobText2 = MyBase.Columns("jobText2")
            Me.columnjobText3 = MyBase.Columns("jobText3")
            Me.columnjobText4 = MyBase.Columns("jobText4")
            Me.columnjobText5 = MyBase.Columns("jobText5")
            Me.columnjobText6 = MyBase.Columns("jobText6")
            Me.columnjobText7 = MyBase.Columns("jobText7")
            Me.columnjobText8 = MyBase.Columns("jobText8")
            Me.columnjobText9 = MyBase.Columns("jobText9")
            ' jobYesNo1 to jobYesNo6 take slots 31 to 36 and are passed as Boolean. The long
            ' overload therefore writes False, not DBNull, for any of them given Nothing.
            Me.columnjobYesNo1 = MyBase.Columns("jobYesNo1")
            Me.columnjobYesNo2 = MyBase.Columns("jobYesNo2")
            Me.columnjobYesNo3 = MyBase.Columns("jobYesNo3")
            Me.columnjobYesNo4 = MyBase.Columns("jobYesNo4")
            Me.columnjobYesNo5 = MyBase.Columns("jobYesNo5")
            Me.columnjobYesNo6 = MyBase.Columns("jobYesNo6")
            ' jobNumericLong1 to jobNumericLong9 take slots 37 to 45 and are passed as 32-bit
            ' Integer values.
            Me.columnjobNumericLong1 = MyBase.Columns("jobNumericLong1")
            Me.columnjobNumericLong2 = MyBase.Columns("jobNumericLong2")
            Me.columnjobNumericLong3 = MyBase.Columns("jobNumericLong3")
            Me.columnjobNumericLong4 = MyBase.Columns("jobNumericLong4")
            Me.columnjobNumericLong5 = MyBase.Columns("jobNumericLong5")
            Me.columnjobNumericLong6 = MyBase.Columns("jobNumericLong6")
            Me.columnjobNumericLong7 = MyBase.Columns("jobNumericLong7")
            Me.columnjobNumericLong8 = MyBase.Columns("jobNumericLong8")
            Me.columnjobNumericLong9 = MyBase.Columns("jobNumericLong9")
            ' jobNumericSng1 to jobNumericSng9 take slots 46 to 54 and are passed as Single, which
            ' keeps about seven significant digits. For example, 1234567.8 arrives as 1234567.75.
            Me.columnjobNumericSng1 = MyBase.Columns("jobNumericSng1")
            Me.columnjobNumericSng2 = MyBase.Columns("jobNumericSng2")
            Me.columnjobNumericSng3 = MyBase.Columns("jobNumericSng3")
            Me.columnjobNumericSng4 = MyBase.Columns("jobNumericSng4")
            Me.columnjobNumericSng5 = MyBase.Columns("jobNumericSng5")
            Me.columnjobNumericSng6 = MyBase.Columns("jobNumericSng6")
            Me.columnjobNumericSng7 = MyBase.Columns("jobNumericSng7")
            Me.columnjobNumericSng8 = MyBase.Columns("jobNumericSng8")
            Me.columnjobNumericSng9 = MyBase.Columns("jobNumericSng9")
            ' jobCurrency1 to jobCurrency6 take slots 55 to 60 and are passed as Decimal, so
            ' amounts such as 0.1 stay exact.
            Me.columnjobCurrency1 = MyBase.Columns("jobCurrency1")
            Me.columnjobCurrency2 = MyBase.Columns("jobCurrency2")
            Me.columnjobCurrency3 = MyBase.Columns("jobCurrency3")
            Me.columnjobCurrency4 = MyBase.Columns("jobCurrency4")
            Me.columnjobCurrency5 = MyBase.Columns("jobCurrency5")
            Me.columnjobCurrency6 = MyBase.Columns("jobCurrency6")
            ' jobDate1 to jobDate3 and jobDateTime1 to jobDateTime3 take slots 61 to 66. All six
            ' are passed as Date, so any date-only versus date-and-time distinction rests on the
            ' columns and on callers.
            Me.columnjobDate1 = MyBase.Columns("jobDate1")
            Me.columnjobDate2 = MyBase.Columns("jobDate2")
            Me.columnjobDate3 = MyBase.Columns("jobDate3")
            Me.columnjobDateTime1 = MyBase.Columns("jobDateTime1")
            Me.columnjobDateTime2 = MyBase.Columns("jobDateTime2")
            Me.columnjobDateTime3 = MyBase.Columns("jobDateTime3")
            ' jobMemo1 and jobProducts take slots 67 and 68. The three To contact fields follow in
            ' slots 69 to 71.
            Me.columnjobMemo1 = MyBase.Columns("jobMemo1")
            Me.columnjobProducts = MyBase.Columns("jobProducts")
            Me.columnjobToContactName = MyBase.Columns("jobToContactName")
            Me.columnjobToContactTel = MyBase.Columns("jobToContactTel")
            Me.columnjobToContactMob = MyBase.Columns("jobToContactMob")
            Me.columnjobAccountNumber = MyBase.Columns("jobAccountNumber")
            Me.columnjobCustomID = MyBase.Columns("jobCustomID")
            Me.columnjobLog = MyBase.Columns("jobLog")
            ' jobAccAction, slot 75, and jobEmailStatus, slot 88, are the two values passed as
            ' Short. A caller's value outside -32768 to 32767 fails in the conversion before it
            ' reaches the row.
            Me.columnjobAccAction = MyBase.Columns("jobAccAction")
            Me.columnjobPS = MyBase.Columns("jobPS")
            Me.columnjobPO = MyBase.Columns("jobPO")
            Me.columnjobTenantName = MyBase.Columns("jobTenantName")
            Me.columnjobTenantPhone = MyBase.Columns("jobTenantPhone")
            ' jobDTDispatch and jobDTRequired take slots 80 and 81.
            Me.columnjobDTDispatch = MyBase.Columns("jobDTDispatch")
            Me.columnjobDTRequired = MyBase.Columns("jobDTRequired")
            Me.columnjobToAddressLine1 = MyBase.Columns("jobToAddressLine1")
            Me.columnjobToAddressLine2 = MyBase.Columns("jobToAddressLine2")
            Me.columnjobToSuburb = MyBase.Columns("jobToSuburb")
            Me.columnjobToCity = MyBase.Columns("jobToCity")
            ' jobSiteAddress and jobInvoiceRef take slots 86 and 87, between the To address group
            ' and jobEmailStatus.
            Me.columnjobSiteAddress = MyBase.Columns("jobSiteAddress")
            Me.columnjobInvoiceRef = MyBase.Columns("jobInvoiceRef")
            Me.columnjobEmailStatus = MyBase.Columns("jobEmailStatus")
            Me.columnjobResponseTime = MyBase.Columns("jobResponseTime")
            ' jobDTJobAccepted is slot 90, apart from the status time group in slots 13 to 20.
            Me.columnjobDTJobAccepted = MyBase.Columns("jobDTJobAccepted")
            Me.columnjobFromAddressLine1 = MyBase.Columns("jobFromAddressLine1")
            Me.columnjobFromAddressLine2 = MyBase.Columns("jobFromAddressLine2")
            Me.columnjobFromSuburb = MyBase.Columns("jobFromSuburb")
            Me.columnjobFromCity = MyBase.Columns("jobFromCity")
            Me.columnjobFromContactName = MyBase.Columns("jobFromContactName")
            Me.columnjobFromContactTel = MyBase.Columns("jobFromContactTel")
            Me.columnjobFromContactMob = MyBase.Columns("jobFromContactMob")
            ' jobList1 to jobList9 fill the fields returned by the jobList accessors and match
            ' slots 98 to 106.
            Me.columnjobList1 = MyBase.Columns("jobList1")
            Me.columnjobList2 = MyBase.Columns("jobList2")
            Me.columnjobList3 = MyBase.Columns("jobList3")
            Me.columnjobList4 = MyBase.Columns("jobList4")
            Me.columnjobList5 = MyBase.Columns("jobList5")
            Me.columnjobList6 = MyBase.Columns("jobList6")
            Me.columnjobList7 = MyBase.Columns("jobList7")
            Me.columnjobList8 = MyBase.Columns("jobList8")
            Me.columnjobList9 = MyBase.Columns("jobList9")
            ' jobDTEndTime is slot 107, the last Date value in AddRecurringJobsRow's array.
            Me.columnjobDTEndTime = MyBase.Columns("jobDTEndTime")
            Me.columnjobClientRID = MyBase.Columns("jobClientRID")
            Me.columnjobExportStatus = MyBase.Columns("jobExportStatus")
            Me.columnjobVehicleOrder = MyBase.Columns("jobVehicleOrder")
            Me.columnjobEmailAddress = MyBase.Columns("jobEmailAddress")
            ' The To post code, state and country map to slots 112 to 114, and the From ones below
            ' map to 115 to 117.
            Me.columnjobToPostCode = MyBase.Columns("jobToPostCode")
            Me.columnjobToState = MyBase.Columns("jobToState")
            Me.columnjobToCountry = MyBase.Columns("jobToCountry")
            Me.columnjobFromPostCode = MyBase.Columns("jobFromPostCode")
            Me.columnjobFromState = MyBase.Columns("jobFromState")
            Me.columnjobFromCountry = MyBase.Columns("jobFromCountry")
            ' jobDispatchCentreRID is bound last and matches slot 118, the one slot
            ' AddRecurringJobsRow fills from a parent row. If this lookup fails,
            ' jobDispatchCentreRIDColumn returns Nothing, while the long overload still writes
            ' slot 118 by position.
            Me.columnjobDispatchCentreRID = MyBase.Columns("jobDispatchCentreRID")
        End Sub
        
    End Class
    
End Class
