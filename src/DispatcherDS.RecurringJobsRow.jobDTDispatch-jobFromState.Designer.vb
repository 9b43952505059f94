Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurringJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTDispatch' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTRequired() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTRequiredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTRequired' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToAddressLine1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToAddressLine2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToSuburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToSuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToSuburb' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToSuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToCity' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSiteAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobSiteAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSiteAddress' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobSiteAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobInvoiceRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobInvoiceRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobInvoiceRef' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobInvoiceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobEmailStatus() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobEmailStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobEmailStatus' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobEmailStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobResponseTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobResponseTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobResponseTime' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobResponseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobAccepted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTJobAcceptedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobAccepted' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTJobAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromAddressLine1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromAddressLine2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromSuburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromSuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromSuburb' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromSuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromCity' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactName' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromContactTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactTel' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromContactTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromContactMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactMob' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromContactMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList4' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList5' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList6' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList7() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList7' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList8() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList8' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList9() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobList9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList9' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobList9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDTEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTEndTime' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDTEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobClientRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobClientRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobClientRID' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobClientRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobExportStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobExportStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobExportStatus' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobExportStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobVehicleOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobVehicleOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobVehicleOrder' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobVehicleOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobEmailAddress' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToPostCode' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToState' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToCountry' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromPostCode' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromState() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobFromStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromState' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobFromStateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
