Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RecurrencePatternDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecurrencePatternRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RecurrencePattern"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repJobRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepJobRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repRequiredTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepRequiredTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repJobDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepJobDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repInitiateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepInitiateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepPattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repDailyPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepDailyPattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repDailyNumOfDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepDailyNumOfDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repDaysOfWeekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepDaysOfWeek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repWeeklyNumOfWeeksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepWeeklyNumOfWeeks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repMonthlyPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepMonthlyPattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repMonthlyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepMonthlyDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repMonthlyNumOfMonthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepMonthlyNumOfMonths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repMonthlyDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepMonthlyDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repMonthlyWeekDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepMonthlyWeekDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repYearlyPatternColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepYearlyPattern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repYearlyMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepYearlyMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repNextOccurrenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepNextOccurrence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repLastOccurrenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepLastOccurrence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repDisabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepDisabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repRecurrenceRangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepRecurrenceRange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repRecurrenceOccurrenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepRecurrenceOccurrence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repRecurrenceCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepRecurrenceCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property repRecurrenceEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrepRecurrenceEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RecurrencePatternRow
            Get
                Return CType(Me.Rows(index),RecurrencePatternRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurrencePatternRowChanging As RecurrencePatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurrencePatternRowChanged As RecurrencePatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurrencePatternRowDeleting As RecurrencePatternRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RecurrencePatternRowDeleted As RecurrencePatternRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRecurrencePatternRow(ByVal row As RecurrencePatternRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class RecurrencePatternRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecurrencePattern = CType(Me.Table,RecurrencePatternDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repRID() As Integer
            Get
                Return CType(Me(Me.tableRecurrencePattern.repRIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecurrencePattern.repRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repJobRID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repJobRIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repJobRID' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repJobRIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repRequiredTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repRequiredTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repRequiredTime' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repRequiredTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repJobDuration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repJobDurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repJobDuration' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repJobDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property repInitiateTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecurrencePattern.repInitiateTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'repInitiateTime' in table 'RecurrencePattern' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecurrencePattern.repInitiateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepRecurrenceRangeNull()
            Me(Me.tableRecurrencePattern.repRecurrenceRangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepRecurrenceOccurrenceNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repRecurrenceOccurrenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepRecurrenceOccurrenceNull()
            Me(Me.tableRecurrencePattern.repRecurrenceOccurrenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepRecurrenceCountNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repRecurrenceCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepRecurrenceCountNull()
            Me(Me.tableRecurrencePattern.repRecurrenceCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrepRecurrenceEndDateNull() As Boolean
            Return Me.IsNull(Me.tableRecurrencePattern.repRecurrenceEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrepRecurrenceEndDateNull()
            Me(Me.tableRecurrencePattern.repRecurrenceEndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnusrRID = MyBase.Columns("usrRID")
            Me.columnusrName = MyBase.Columns("usrName")
            Me.columnusrPassword = MyBase.Columns("usrPassword")
            Me.columnusrAccLvUsers = MyBase.Columns("usrAccLvUsers")
            Me.columnusrLoggedIn = MyBase.Columns("usrLoggedIn")
            Me.columnusrLoginDateTime = MyBase.Columns("usrLoginDateTime")
            Me.columnusrLogoutDateTime = MyBase.Columns("usrLogoutDateTime")
            Me.columnusrDesktopAccLv = MyBase.Columns("usrDesktopAccLv")
            Me.columnusrWebAccLv = MyBase.Columns("usrWebAccLv")
            Me.columnusrDispatchCentreRID = MyBase.Columns("usrDispatchCentreRID")
            Me.columnusrViewAllDispatchCentres = MyBase.Columns("usrViewAllDispatchCentres")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnusrRID = New Global.System.Data.DataColumn("usrRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrRID)
            Me.columnusrName = New Global.System.Data.DataColumn("usrName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrName)
            Me.columnusrPassword = New Global.System.Data.DataColumn("usrPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrPassword)
            Me.columnusrAccLvUsers = New Global.System.Data.DataColumn("usrAccLvUsers", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrAccLvUsers)
            Me.columnusrLoggedIn = New Global.System.Data.DataColumn("usrLoggedIn", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrLoggedIn)
            Me.columnusrLoginDateTime = New Global.System.Data.DataColumn("usrLoginDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrLoginDateTime)
            Me.columnusrLogoutDateTime = New Global.System.Data.DataColumn("usrLogoutDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrLogoutDateTime)
            Me.columnusrDesktopAccLv = New Global.System.Data.DataColumn("usrDesktopAccLv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrDesktopAccLv)
            Me.columnusrWebAccLv = New Global.System.Data.DataColumn("usrWebAccLv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrWebAccLv)
            Me.columnusrDispatchCentreRID = New Global.System.Data.DataColumn("usrDispatchCentreRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrDispatchCentreRID)
            Me.columnusrViewAllDispatchCentres = New Global.System.Data.DataColumn("usrViewAllDispatchCentres", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusrViewAllDispatchCentres)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnusrRID}, true))
            Me.columnusrRID.AutoIncrement = true
            Me.columnusrRID.AutoIncrementSeed = -1
            Me.columnusrRID.AutoIncrementStep = -1
            Me.columnusrRID.AllowDBNull = false
            Me.columnusrRID.Unique = true
            Me.columnusrName.MaxLength = 50
            Me.columnusrPassword.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow,UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DispatcherDS = New DispatcherDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OptionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of OptionsRow)
        
        Private columnoptRID As Global.System.Data.DataColumn
        
        Private columnoptSendJobTimer As Global.System.Data.DataColumn
        
        Private columnoptAutoPurgeComLog As Global.System.Data.DataColumn
        
        Private columnoptSendJobPolling As Global.System.Data.DataColumn
        
        Private columnoptShowJRVehicles As Global.System.Data.DataColumn
        
        Private columnoptShowJRTypes As Global.System.Data.DataColumn
        
        Private columnoptJRAutoCost As Global.System.Data.DataColumn
        
        Private columnoptUseFromDDL As Global.System.Data.DataColumn
        
        Private columnoptUseToDDL As Global.System.Data.DataColumn
        
        Private columnoptUsePaymentByDDL As Global.System.Data.DataColumn
        
        Private columnoptAllowFromFreeText As Global.System.Data.DataColumn
        
        Private columnoptAllowToFreeText As Global.System.Data.DataColumn
        
        Private columnoptAllowPaymentByFreeText As Global.System.Data.DataColumn
        
        Private columnoptHostAddress As Global.System.Data.DataColumn
        
        Private columnoptPort As Global.System.Data.DataColumn
        
        Private columnoptAutoStart As Global.System.Data.DataColumn
        
        Private columnoptVersionGTE120 As Global.System.Data.DataColumn
        
        Private columnoptCustomerName As Global.System.Data.DataColumn
        
        Private columnoptLastNonJobTranID As Global.System.Data.DataColumn
        
        Private columnoptProcessJobs As Global.System.Data.DataColumn
        
        Private columnoptProcessMemos As Global.System.Data.DataColumn
        
        Private columnoptProcessTimerInterval As Global.System.Data.DataColumn
        
        Private columnoptClientDetails As Global.System.Data.DataColumn
        
        Private columnoptFullAddress As Global.System.Data.DataColumn
        
        Private columnoptUserName As Global.System.Data.DataColumn
        
        Private columnoptPassword As Global.System.Data.DataColumn
        
        Private columnoptDispatchTimeEscaln As Global.System.Data.DataColumn
        
        Private columnoptRequiredTimeEscaln As Global.System.Data.DataColumn
        
        Private columnoptShowJobsAlert As Global.System.Data.DataColumn
        
        Private columnoptCalcLeadTime As Global.System.Data.DataColumn
        
        Private columnoptCalcResponseTime As Global.System.Data.DataColumn
        
        Private columnoptCalcJobResponseTime As Global.System.Data.DataColumn
        
        Private columnoptClientsDetailsToNotes As Global.System.Data.DataColumn
        
        Private columnoptResponseStatus As Global.System.Data.DataColumn
        
        Private columnoptFirstWarning As Global.System.Data.DataColumn
        
        Private columnoptSecondWarning As Global.System.Data.DataColumn
        
        Private columnoptThirdWarning As Global.System.Data.DataColumn
        
        Private columnoptFinalWarning As Global.System.Data.DataColumn
        
        Private columnoptSuburbLeadtime As Global.System.Data.DataColumn
        
        Private columnoptZoneDetails As Global.System.Data.DataColumn
        
        Private columnoptAccNumWarning As Global.System.Data.DataColumn
        
        Private columnoptIntlPrefix As Global.System.Data.DataColumn
        
        Private columnoptJobDuration As Global.System.Data.DataColumn
        
        Private columnoptUseWarnings As Global.System.Data.DataColumn
        
        Private columnoptWarningsSearchPrecision As Global.System.Data.DataColumn
        
        Private columnoptWarningsExpiryTime As Global.System.Data.DataColumn
        
        Private columnoptWarningsTargetField As Global.System.Data.DataColumn
        
        Private columnoptWarningsSearchField As Global.System.Data.DataColumn
        
        Private columnoptWarningsFromField As Global.System.Data.DataColumn
        
        Private columnoptProtectClients As Global.System.Data.DataColumn
        
        Private columnoptClientEmailAddress As Global.System.Data.DataColumn
        
        Private columnoptUseDispatchCentre As Global.System.Data.DataColumn
        
        Private columnoptRequireUserLogin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Options"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class
    
End Class
