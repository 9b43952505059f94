Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurringJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCost' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobVehicle() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobVehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobVehicle' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobVehicleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobType() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobType' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNotes' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobRep() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobRep' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSusRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobSusRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSusRID' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobSusRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobZonRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobZonRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobZonRID' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobZonRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTScheduledTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTScheduledTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTScheduledTime' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTScheduledTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTNewJob() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTNewJobColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTNewJob' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTNewJobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTPendingDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTPendingDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTPendingDispatch' in table 'RecurringJobs' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTPendingDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobReceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTJobReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobReceived' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTJobReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobStarted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTJobStartedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobStarted' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTJobStartedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobComplete() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTJobCompleteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobComplete' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTJobCompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobClosed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTJobClosedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobClosed' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTJobClosedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTLatestStatus() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTLatestStatusColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTLatestStatus' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTLatestStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobGroup' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText4' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText5' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText6' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText7' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText8' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobText9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobText9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobText9' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobText9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobYesNo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobYesNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobYesNo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobYesNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobYesNo3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobYesNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobYesNo4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo4' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobYesNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobYesNo5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo5' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobYesNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobYesNo6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobYesNo6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobYesNo6' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobYesNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong4' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong5' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong6' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
