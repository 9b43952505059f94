Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivedJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobToStateNull()
            Me(Me.tableArchivedJobs.jobToStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobToCountryNull() As Boolean
            Return Me.IsNull(Me.tableArchivedJobs.jobToCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobToCountryNull()
            Me(Me.tableArchivedJobs.jobToCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobFromPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableArchivedJobs.jobFromPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobFromPostCodeNull()
            Me(Me.tableArchivedJobs.jobFromPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobFromStateNull() As Boolean
            Return Me.IsNull(Me.tableArchivedJobs.jobFromStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobFromStateNull()
            Me(Me.tableArchivedJobs.jobFromStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobFromCountryNull() As Boolean
            Return Me.IsNull(Me.tableArchivedJobs.jobFromCountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobFromCountryNull()
            Me(Me.tableArchivedJobs.jobFromCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobDispatchCentreRIDNull() As Boolean
            Return Me.IsNull(Me.tableArchivedJobs.jobDispatchCentreRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobDispatchCentreRIDNull()
            Me(Me.tableArchivedJobs.jobDispatchCentreRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetArchivedStatusHistoryRows() As ArchivedStatusHistoryRow()
            If (Me.Table.ChildRelations("rel_ArchivedJobsStatus") Is Nothing) Then
                Return New ArchivedStatusHistoryRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("rel_ArchivedJobsStatus")),ArchivedStatusHistoryRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ArchivedStatusHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableArchivedStatusHistory As ArchivedStatusHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArchivedStatusHistory = CType(Me.Table,ArchivedStatusHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sthRID() As Integer
            Get
                Return CType(Me(Me.tableArchivedStatusHistory.sthRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableArchivedStatusHistory.sthRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sthJobRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedStatusHistory.sthJobRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sthJobRID' in table 'ArchivedStatusHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedStatusHistory.sthJobRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sthSusRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedStatusHistory.sthSusRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sthSusRID' in table 'ArchivedStatusHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedStatusHistory.sthSusRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sthDTStatus() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedStatusHistory.sthDTStatusColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sthDTStatus' in table 'ArchivedStatusHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedStatusHistory.sthDTStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sthReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedStatusHistory.sthReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sthReason' in table 'ArchivedStatusHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedStatusHistory.sthReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArchivedJobsRow() As ArchivedJobsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("rel_ArchivedJobsStatus")),ArchivedJobsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("rel_ArchivedJobsStatus"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssthJobRIDNull() As Boolean
            Return Me.IsNull(Me.tableArchivedStatusHistory.sthJobRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsthJobRIDNull()
            Me(Me.tableArchivedStatusHistory.sthJobRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssthSusRIDNull() As Boolean
            Return Me.IsNull(Me.tableArchivedStatusHistory.sthSusRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsthSusRIDNull()
            Me(Me.tableArchivedStatusHistory.sthSusRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssthDTStatusNull() As Boolean
            Return Me.IsNull(Me.tableArchivedStatusHistory.sthDTStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsthDTStatusNull()
            Me(Me.tableArchivedStatusHistory.sthDTStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssthReasonNull() As Boolean
            Return Me.IsNull(Me.tableArchivedStatusHistory.sthReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsthReasonNull()
            Me(Me.tableArchivedStatusHistory.sthReasonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JobsStatusLinkedRow
        Inherits Global.System.Data.DataRow
        
        Private tableJobsStatusLinked As JobsStatusLinkedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJobsStatusLinked = CType(Me.Table,JobsStatusLinkedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobRID() As Integer
            Get
                Return CType(Me(Me.tableJobsStatusLinked.jobJobRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobJobRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobJobNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobJobNumber' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobJobNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobClientRef' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromClient' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToClient' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPaymentBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobPaymentByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPaymentBy' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobPaymentByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCost' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobVehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobVehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobVehicle' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobVehicleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobType() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobType' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNotes' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobRep() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobRep' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSusRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobSusRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSusRID' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobSusRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobZonRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobZonRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobZonRID' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobZonRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTScheduledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTScheduledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTScheduledTime' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTScheduledTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTNewJob() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTNewJobColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTNewJob' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTNewJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTPendingDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTPendingDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTPendingDispatch' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTPendingDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobReceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTJobReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobReceived' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTJobReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobStarted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTJobStartedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobStarted' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTJobStartedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobComplete() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTJobCompleteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobComplete' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTJobCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobClosed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTJobClosedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobClosed' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTJobClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTLatestStatus() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTLatestStatusColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTLatestStatus' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTLatestStatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
