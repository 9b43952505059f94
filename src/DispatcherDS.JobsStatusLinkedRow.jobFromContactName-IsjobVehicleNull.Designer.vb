Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JobsStatusLinkedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactName' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromContactTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactTel' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromContactTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromContactMob() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromContactMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromContactMob' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromContactMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList3() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList4() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList4' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList5() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList5' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList6() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList6' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList7() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList7' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList8() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList8' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobList9() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobList9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobList9' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobList9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDTEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDTEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDTEndTime' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDTEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobClientRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobClientRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobClientRID' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobClientRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobExportStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobExportStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobExportStatus' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobExportStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susRID' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susDisplayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susDisplayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susDisplayName' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susDisplayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susOfficialName() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susOfficialNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susOfficialName' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susOfficialNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susGP1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susGP1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susGP1' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susGP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susGP2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susGP2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susGP2' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susGP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susShowInList() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susShowInListColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susShowInList' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susShowInListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susStatusOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susStatusOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susStatusOrder' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susStatusOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property susGP3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.susGP3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'susGP3' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.susGP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobVehicleOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobVehicleOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobVehicleOrder' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobVehicleOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobEmailAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobEmailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobEmailAddress' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobEmailAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToPostCode' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToState() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToState' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobToCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobToCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobToCountry' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobToCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromPostCode' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromState() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromState' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobFromCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobFromCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobFromCountry' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobFromCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property jobDispatchCentreRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJobsStatusLinked.jobDispatchCentreRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jobDispatchCentreRID' in table 'JobsStatusLinked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJobsStatusLinked.jobDispatchCentreRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobJobNumberNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobJobNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobJobNumberNull()
            Me(Me.tableJobsStatusLinked.jobJobNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobClientRefNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobClientRefNull()
            Me(Me.tableJobsStatusLinked.jobClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobFromClientNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobFromClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobFromClientNull()
            Me(Me.tableJobsStatusLinked.jobFromClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobToClientNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobToClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobToClientNull()
            Me(Me.tableJobsStatusLinked.jobToClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobPaymentByNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobPaymentByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobPaymentByNull()
            Me(Me.tableJobsStatusLinked.jobPaymentByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobCostNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjobCostNull()
            Me(Me.tableJobsStatusLinked.jobCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjobVehicleNull() As Boolean
            Return Me.IsNull(Me.tableJobsStatusLinked.jobVehicleColumn)
        End Function
        
    End Class
    
End Class
