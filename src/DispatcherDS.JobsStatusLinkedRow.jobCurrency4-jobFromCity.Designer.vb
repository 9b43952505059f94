Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsStatusLinkedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCurrency4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency4' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCurrency4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCurrency5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency5' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCurrency5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCurrency6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency6' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCurrency6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDateTime1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDateTime1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDateTime2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDateTime2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDateTime3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDateTime3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobMemo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobMemo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobMemo1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobMemo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobProducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobProductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobProducts' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactName' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToContactTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactTel' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToContactTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToContactMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactMob' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToContactMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobAccountNumber' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCustomID() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobCustomIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCustomID' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobCustomIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobLog' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobAccAction() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobAccActionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobAccAction' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobAccActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPS' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPO' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobTenantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobTenantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobTenantName' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobTenantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobTenantPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobTenantPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobTenantPhone' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobTenantPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTDispatch() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTDispatchColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTDispatch' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTDispatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTRequired() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTRequiredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTRequired' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTRequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToAddressLine1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToAddressLine2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToSuburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToSuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToSuburb' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToSuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToCity' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobSiteAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobSiteAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobSiteAddress' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobSiteAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobInvoiceRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobInvoiceRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobInvoiceRef' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobInvoiceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobEmailStatus() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobEmailStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobEmailStatus' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobEmailStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobResponseTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobResponseTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobResponseTime' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobResponseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTJobAccepted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTJobAcceptedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTJobAccepted' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTJobAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromAddressLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromAddressLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromAddressLine1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromAddressLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromAddressLine2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromAddressLine2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromAddressLine2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromAddressLine2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromSuburb() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromSuburbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromSuburb' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromSuburbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromCity' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromCityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
