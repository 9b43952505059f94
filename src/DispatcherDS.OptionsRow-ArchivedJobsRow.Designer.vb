Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptJobDurationNull()
            Me(Me.tableOptions.optJobDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptUseWarningsNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optUseWarningsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptUseWarningsNull()
            Me(Me.tableOptions.optUseWarningsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptWarningsSearchPrecisionNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optWarningsSearchPrecisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptWarningsSearchPrecisionNull()
            Me(Me.tableOptions.optWarningsSearchPrecisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptWarningsExpiryTimeNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optWarningsExpiryTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptWarningsExpiryTimeNull()
            Me(Me.tableOptions.optWarningsExpiryTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptWarningsTargetFieldNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optWarningsTargetFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptWarningsTargetFieldNull()
            Me(Me.tableOptions.optWarningsTargetFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptWarningsSearchFieldNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optWarningsSearchFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptWarningsSearchFieldNull()
            Me(Me.tableOptions.optWarningsSearchFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptWarningsFromFieldNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optWarningsFromFieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptWarningsFromFieldNull()
            Me(Me.tableOptions.optWarningsFromFieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptProtectClientsNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optProtectClientsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptProtectClientsNull()
            Me(Me.tableOptions.optProtectClientsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptClientEmailAddressNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optClientEmailAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptClientEmailAddressNull()
            Me(Me.tableOptions.optClientEmailAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptUseDispatchCentreNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optUseDispatchCentreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptUseDispatchCentreNull()
            Me(Me.tableOptions.optUseDispatchCentreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsoptRequireUserLoginNull() As Boolean
            Return Me.IsNull(Me.tableOptions.optRequireUserLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetoptRequireUserLoginNull()
            Me(Me.tableOptions.optRequireUserLoginColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ArchivedJobsRow
        Inherits Global.System.Data.DataRow
        
        Private tableArchivedJobs As ArchivedJobsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArchivedJobs = CType(Me.Table,ArchivedJobsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobRID() As Integer
            Get
                Return CType(Me(Me.tableArchivedJobs.jobJobRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableArchivedJobs.jobJobRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobJobNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobJobNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobJobNumber' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobJobNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobClientRef' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromClient' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToClient() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToClient' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPaymentBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobPaymentByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPaymentBy' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobPaymentByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCost' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobVehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobVehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobVehicle' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobVehicleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobType() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobType' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNotes' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobRep() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobRep' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSusRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobSusRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSusRID' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobSusRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobZonRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobZonRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobZonRID' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobZonRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTScheduledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTScheduledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTScheduledTime' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTScheduledTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTNewJob() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTNewJobColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTNewJob' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTNewJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTPendingDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTPendingDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTPendingDispatch' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTPendingDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobReceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTJobReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobReceived' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTJobReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobStarted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTJobStartedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobStarted' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTJobStartedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobComplete() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTJobCompleteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobComplete' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTJobCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobClosed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTJobClosedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobClosed' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTJobClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTLatestStatus() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTLatestStatusColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTLatestStatus' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTLatestStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobGroup' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText4' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText5() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText5' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText6() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText6' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobText6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
