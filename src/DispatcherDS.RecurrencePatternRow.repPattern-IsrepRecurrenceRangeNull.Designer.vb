Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurrencePatternRow
        Inherits Global.System.Data.DataRow
        
        Private tableRecurrencePattern As RecurrencePatternDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repPattern() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repPatternColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repPattern' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repPatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repDailyPattern() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repDailyPatternColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repDailyPattern' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repDailyPatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repDailyNumOfDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repDailyNumOfDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repDailyNumOfDays' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repDailyNumOfDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repDaysOfWeek() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repDaysOfWeekColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repDaysOfWeek' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repDaysOfWeekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repWeeklyNumOfWeeks() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repWeeklyNumOfWeeksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repWeeklyNumOfWeeks' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repWeeklyNumOfWeeksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repMonthlyPattern() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repMonthlyPatternColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repMonthlyPattern' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repMonthlyPatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repMonthlyDate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repMonthlyDateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repMonthlyDate' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repMonthlyDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repMonthlyNumOfMonths() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repMonthlyNumOfMonthsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repMonthlyNumOfMonths' in table 'RecurrencePattern' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repMonthlyNumOfMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repMonthlyDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repMonthlyDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repMonthlyDay' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repMonthlyDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repMonthlyWeekDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repMonthlyWeekDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repMonthlyWeekDay' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repMonthlyWeekDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repYearlyPattern() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repYearlyPatternColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repYearlyPattern' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repYearlyPatternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repYearlyMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repYearlyMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repYearlyMonth' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repYearlyMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repNextOccurrence() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repNextOccurrenceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repNextOccurrence' in table 'RecurrencePattern' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repNextOccurrenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repLastOccurrence() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repLastOccurrenceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repLastOccurrence' in table 'RecurrencePattern' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repLastOccurrenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repDisabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repDisabledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repDisabled' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repDisabledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repRecurrenceRange() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repRecurrenceRangeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repRecurrenceRange' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repRecurrenceRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repRecurrenceOccurrence() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repRecurrenceOccurrenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repRecurrenceOccurrence' in table 'RecurrencePattern' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repRecurrenceOccurrenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repRecurrenceCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repRecurrenceCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repRecurrenceCount' in table 'RecurrencePattern' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repRecurrenceCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repRecurrenceEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repRecurrenceEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repRecurrenceEndDate' in table 'RecurrencePattern' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repRecurrenceEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecurringJobsRow() As RecurringJobsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("rel_RecurringJobsPattern")),RecurringJobsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("rel_RecurringJobsPattern"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepJobRIDNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repJobRIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepJobRIDNull()
            Me(Me.tableRecurrencePattern.repJobRIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepRequiredTimeNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repRequiredTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepRequiredTimeNull()
            Me(Me.tableRecurrencePattern.repRequiredTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepJobDurationNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repJobDurationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepJobDurationNull()
            Me(Me.tableRecurrencePattern.repJobDurationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepInitiateTimeNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repInitiateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepInitiateTimeNull()
            Me(Me.tableRecurrencePattern.repInitiateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepPatternNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repPatternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepPatternNull()
            Me(Me.tableRecurrencePattern.repPatternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepDailyPatternNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repDailyPatternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepDailyPatternNull()
            Me(Me.tableRecurrencePattern.repDailyPatternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepDailyNumOfDaysNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repDailyNumOfDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepDailyNumOfDaysNull()
            Me(Me.tableRecurrencePattern.repDailyNumOfDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepDaysOfWeekNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repDaysOfWeekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepDaysOfWeekNull()
            Me(Me.tableRecurrencePattern.repDaysOfWeekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepWeeklyNumOfWeeksNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repWeeklyNumOfWeeksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepWeeklyNumOfWeeksNull()
            Me(Me.tableRecurrencePattern.repWeeklyNumOfWeeksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepMonthlyPatternNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repMonthlyPatternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepMonthlyPatternNull()
            Me(Me.tableRecurrencePattern.repMonthlyPatternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepMonthlyDateNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repMonthlyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepMonthlyDateNull()
            Me(Me.tableRecurrencePattern.repMonthlyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepMonthlyNumOfMonthsNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repMonthlyNumOfMonthsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepMonthlyNumOfMonthsNull()
            Me(Me.tableRecurrencePattern.repMonthlyNumOfMonthsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepMonthlyDayNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repMonthlyDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepMonthlyDayNull()
            Me(Me.tableRecurrencePattern.repMonthlyDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepMonthlyWeekDayNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repMonthlyWeekDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepMonthlyWeekDayNull()
            Me(Me.tableRecurrencePattern.repMonthlyWeekDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepYearlyPatternNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repYearlyPatternColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepYearlyPatternNull()
            Me(Me.tableRecurrencePattern.repYearlyPatternColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepYearlyMonthNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repYearlyMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepYearlyMonthNull()
            Me(Me.tableRecurrencePattern.repYearlyMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepNextOccurrenceNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repNextOccurrenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepNextOccurrenceNull()
            Me(Me.tableRecurrencePattern.repNextOccurrenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepLastOccurrenceNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repLastOccurrenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepLastOccurrenceNull()
            Me(Me.tableRecurrencePattern.repLastOccurrenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepDisabledNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repDisabledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepDisabledNull()
            Me(Me.tableRecurrencePattern.repDisabledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepRecurrenceRangeNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repRecurrenceRangeColumn)
        End Function
        
    End Class
    
End Class
