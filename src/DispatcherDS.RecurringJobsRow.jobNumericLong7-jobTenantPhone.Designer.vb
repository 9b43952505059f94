Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurringJobsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong7' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong8' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericLong9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericLong9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericLong9' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericLong9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng4' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng5' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng6' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng7() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng7Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng7' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng8() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng8Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng8' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobNumericSng9() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobNumericSng9Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobNumericSng9' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobNumericSng9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCurrency1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCurrency1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCurrency2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCurrency2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCurrency3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCurrency3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCurrency4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency4' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCurrency4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCurrency5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency5' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCurrency5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCurrency6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCurrency6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCurrency6' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCurrency6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDate2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDate3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDate3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDateTime1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDateTime1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDateTime2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime2' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDateTime2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDateTime3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobDateTime3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDateTime3' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobDateTime3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobMemo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobMemo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobMemo1' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobMemo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobProducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobProductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobProducts' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobProductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactName' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToContactTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactTel' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToContactTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToContactMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobToContactMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToContactMob' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobToContactMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobAccountNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobAccountNumber' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobAccountNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobCustomID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobCustomIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobCustomID' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobCustomIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobLog() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobLogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobLog' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobAccAction() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobAccActionColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobAccAction' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobAccActionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPS' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobPO' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobTenantName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobTenantNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobTenantName' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobTenantNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobTenantPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecurringJobs.jobTenantPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobTenantPhone' in table 'RecurringJobs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurringJobs.jobTenantPhoneColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
