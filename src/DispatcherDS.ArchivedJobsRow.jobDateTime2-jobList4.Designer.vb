Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivedJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDateTime2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDateTime2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDateTime3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDateTime3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobMemo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobMemo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobMemo1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobMemo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobProducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobProductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobProducts' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactName' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToContactTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactTel' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToContactTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToContactMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactMob' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToContactMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobAccountNumber' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCustomID() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobCustomIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCustomID' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobCustomIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobLog' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobAccAction() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobAccActionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobAccAction' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobAccActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPS' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPO' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobTenantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobTenantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobTenantName' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobTenantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobTenantPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobTenantPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobTenantPhone' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobTenantPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTDispatch' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTRequired() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTRequiredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTRequired' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToAddressLine1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToAddressLine2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToSuburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToSuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToSuburb' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToSuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToCity' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSiteAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobSiteAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSiteAddress' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobSiteAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobInvoiceRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobInvoiceRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobInvoiceRef' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobInvoiceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobEmailStatus() As Short
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobEmailStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobEmailStatus' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobEmailStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobResponseTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobResponseTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobResponseTime' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobResponseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobAccepted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobDTJobAcceptedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobAccepted' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobDTJobAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromAddressLine1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromAddressLine2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromSuburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromSuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromSuburb' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromSuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromCity' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactName' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromContactTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactTel' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromContactTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobFromContactMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactMob' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobFromContactMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList1() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList1' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList2() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList2' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList3() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList3' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList4() As String
            Get
                Try 
                    Return CType(Me(Me.tableArchivedJobs.jobList4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList4' in table 'ArchivedJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArchivedJobs.jobList4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
