Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optHostAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optHostAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optHostAddress' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optHostAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optPort() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPort' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optAutoStart() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optAutoStartColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optAutoStart' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optAutoStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optVersionGTE120() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optVersionGTE120Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optVersionGTE120' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optVersionGTE120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optCustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optCustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optCustomerName' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optCustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optLastNonJobTranID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optLastNonJobTranIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optLastNonJobTranID' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optLastNonJobTranIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optProcessJobs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optProcessJobsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optProcessJobs' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optProcessJobsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optProcessMemos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optProcessMemosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optProcessMemos' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optProcessMemosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optProcessTimerInterval() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optProcessTimerIntervalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optProcessTimerInterval' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optProcessTimerIntervalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optClientDetails() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optClientDetailsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optClientDetails' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optClientDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optFullAddress() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optFullAddressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFullAddress' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optFullAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optUserName' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optPassword' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optDispatchTimeEscaln() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optDispatchTimeEscalnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optDispatchTimeEscaln' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optDispatchTimeEscalnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optRequiredTimeEscaln() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optRequiredTimeEscalnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optRequiredTimeEscaln' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optRequiredTimeEscalnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optShowJobsAlert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optShowJobsAlertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optShowJobsAlert' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optShowJobsAlertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optCalcLeadTime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optCalcLeadTimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optCalcLeadTime' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optCalcLeadTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optCalcResponseTime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optCalcResponseTimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optCalcResponseTime' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optCalcResponseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optCalcJobResponseTime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optCalcJobResponseTimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optCalcJobResponseTime' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optCalcJobResponseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optClientsDetailsToNotes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optClientsDetailsToNotesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optClientsDetailsToNotes' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optClientsDetailsToNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optResponseStatus() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optResponseStatusColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optResponseStatus' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optResponseStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optFirstWarning() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optFirstWarningColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFirstWarning' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optFirstWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optSecondWarning() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optSecondWarningColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optSecondWarning' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optSecondWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optThirdWarning() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optThirdWarningColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optThirdWarning' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optThirdWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optFinalWarning() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optFinalWarningColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optFinalWarning' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optFinalWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optSuburbLeadtime() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optSuburbLeadtimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optSuburbLeadtime' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optSuburbLeadtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optZoneDetails() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optZoneDetailsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optZoneDetails' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optZoneDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optAccNumWarning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optAccNumWarningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optAccNumWarning' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optAccNumWarningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optIntlPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optIntlPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optIntlPrefix' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optIntlPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optJobDuration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optJobDurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optJobDuration' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optJobDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optUseWarnings() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optUseWarningsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optUseWarnings' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optUseWarningsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWarningsSearchPrecision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optWarningsSearchPrecisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWarningsSearchPrecision' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optWarningsSearchPrecisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWarningsExpiryTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optWarningsExpiryTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWarningsExpiryTime' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optWarningsExpiryTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWarningsTargetField() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optWarningsTargetFieldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWarningsTargetField' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optWarningsTargetFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWarningsSearchField() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optWarningsSearchFieldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWarningsSearchField' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optWarningsSearchFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optWarningsFromField() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optWarningsFromFieldColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optWarningsFromField' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optWarningsFromFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optProtectClients() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optProtectClientsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optProtectClients' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optProtectClientsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property optClientEmailAddress() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOptions.optClientEmailAddressColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'optClientEmailAddress' in table 'Options' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOptions.optClientEmailAddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
