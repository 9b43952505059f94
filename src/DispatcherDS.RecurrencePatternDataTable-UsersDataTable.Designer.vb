Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RecurrencePatternDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecurrencePatternRow)
        
        Private columnrepRID As Global.System.Data.DataColumn
        
        Private columnrepJobRID As Global.System.Data.DataColumn
        
        Private columnrepRequiredTime As Global.System.Data.DataColumn
        
        Private columnrepJobDuration As Global.System.Data.DataColumn
        
        Private columnrepInitiateTime As Global.System.Data.DataColumn
        
        Private columnrepPattern As Global.System.Data.DataColumn
        
        Private columnrepDailyPattern As Global.System.Data.DataColumn
        
        Private columnrepDailyNumOfDays As Global.System.Data.DataColumn
        
        Private columnrepDaysOfWeek As Global.System.Data.DataColumn
        
        Private columnrepWeeklyNumOfWeeks As Global.System.Data.DataColumn
        
        Private columnrepMonthlyPattern As Global.System.Data.DataColumn
        
        Private columnrepMonthlyDate As Global.System.Data.DataColumn
        
        Private columnrepMonthlyNumOfMonths As Global.System.Data.DataColumn
        
        Private columnrepMonthlyDay As Global.System.Data.DataColumn
        
        Private columnrepMonthlyWeekDay As Global.System.Data.DataColumn
        
        Private columnrepYearlyPattern As Global.System.Data.DataColumn
        
        Private columnrepYearlyMonth As Global.System.Data.DataColumn
        
        Private columnrepNextOccurrence As Global.System.Data.DataColumn
        
        Private columnrepLastOccurrence As Global.System.Data.DataColumn
        
        Private columnrepDisabled As Global.System.Data.DataColumn
        
        Private columnrepRecurrenceRange As Global.System.Data.DataColumn
        
        Private columnrepRecurrenceOccurrence As Global.System.Data.DataColumn
        
        Private columnrepRecurrenceCount As Global.System.Data.DataColumn
        
        Private columnrepRecurrenceEndDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRecurrencePatternRow(ByVal parentRecurringJobsRowByrel_RecurringJobsPattern As RecurringJobsRow, ByVal repRequiredTime As Date, ByVal repJobDuration As Integer, ByVal repInitiateTime As Integer, ByVal repPattern As Integer, ByVal repDailyPattern As Integer, ByVal repDailyNumOfDays As Integer, ByVal repDaysOfWeek As Integer, ByVal repWeeklyNumOfWeeks As Integer, ByVal repMonthlyPattern As Integer, ByVal repMonthlyDate As Integer, ByVal repMonthlyNumOfMonths As Integer, ByVal repMonthlyDay As Integer, ByVal repMonthlyWeekDay As Integer, ByVal repYearlyPattern As Integer, ByVal repYearlyMonth As Integer, ByVal repNextOccurrence As Date, ByVal repLastOccurrence As Date, ByVal repDisabled As Boolean, ByVal repRecurrenceRange As Integer, ByVal repRecurrenceOccurrence As Integer, ByVal repRecurrenceCount As Integer, ByVal repRecurrenceEndDate As Date) As RecurrencePatternRow
            Dim rowRecurrencePatternRow As RecurrencePatternRow = CType(Me.NewRow,RecurrencePatternRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, repRequiredTime, repJobDuration, repInitiateTime, repPattern, repDailyPattern, repDailyNumOfDays, repDaysOfWeek, repWeeklyNumOfWeeks, repMonthlyPattern, repMonthlyDate, repMonthlyNumOfMonths, repMonthlyDay, repMonthlyWeekDay, repYearlyPattern, repYearlyMonth, repNextOccurrence, repLastOccurrence, repDisabled, repRecurrenceRange, repRecurrenceOccurrence, repRecurrenceCount, repRecurrenceEndDate}
            If (Not (parentRecurringJobsRowByrel_RecurringJobsPattern) Is Nothing) Then
                columnValuesArray(1) = parentRecurringJobsRowByrel_RecurringJobsPattern(0)
            End If
            rowRecurrencePatternRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecurrencePatternRow)
            Return rowRecurrencePatternRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByrepRID(ByVal repRID As Integer) As RecurrencePatternRow
            Return CType(Me.Rows.Find(New Object() {repRID}),RecurrencePatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RecurrencePatternDataTable = CType(MyBase.Clone,RecurrencePatternDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RecurrencePatternDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnrepRID = MyBase.Columns("repRID")
            Me.columnrepJobRID = MyBase.Columns("repJobRID")
            Me.columnrepRequiredTime = MyBase.Columns("repRequiredTime")
            Me.columnrepJobDuration = MyBase.Columns("repJobDuration")
            Me.columnrepInitiateTime = MyBase.Columns("repInitiateTime")
            Me.columnrepPattern = MyBase.Columns("repPattern")
            Me.columnrepDailyPattern = MyBase.Columns("repDailyPattern")
            Me.columnrepDailyNumOfDays = MyBase.Columns("repDailyNumOfDays")
            Me.columnrepDaysOfWeek = MyBase.Columns("repDaysOfWeek")
            Me.columnrepWeeklyNumOfWeeks = MyBase.Columns("repWeeklyNumOfWeeks")
            Me.columnrepMonthlyPattern = MyBase.Columns("repMonthlyPattern")
            Me.columnrepMonthlyDate = MyBase.Columns("repMonthlyDate")
            Me.columnrepMonthlyNumOfMonths = MyBase.Columns("repMonthlyNumOfMonths")
            Me.columnrepMonthlyDay = MyBase.Columns("repMonthlyDay")
            Me.columnrepMonthlyWeekDay = MyBase.Columns("repMonthlyWeekDay")
            Me.columnrepYearlyPattern = MyBase.Columns("repYearlyPattern")
            Me.columnrepYearlyMonth = MyBase.Columns("repYearlyMonth")
            Me.columnrepNextOccurrence = MyBase.Columns("repNextOccurrence")
            Me.columnrepLastOccurrence = MyBase.Columns("repLastOccurrence")
            Me.columnrepDisabled = MyBase.Columns("repDisabled")
            Me.columnrepRecurrenceRange = MyBase.Columns("repRecurrenceRange")
            Me.columnrepRecurrenceOccurrence = MyBase.Columns("repRecurrenceOccurrence")
            Me.columnrepRecurrenceCount = MyBase.Columns("repRecurrenceCount")
            Me.columnrepRecurrenceEndDate = MyBase.Columns("repRecurrenceEndDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnrepRID = New Global.System.Data.DataColumn("repRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepRID)
            Me.columnrepJobRID = New Global.System.Data.DataColumn("repJobRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepJobRID)
            Me.columnrepRequiredTime = New Global.System.Data.DataColumn("repRequiredTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepRequiredTime)
            Me.columnrepJobDuration = New Global.System.Data.DataColumn("repJobDuration", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepJobDuration)
            Me.columnrepInitiateTime = New Global.System.Data.DataColumn("repInitiateTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepInitiateTime)
            Me.columnrepPattern = New Global.System.Data.DataColumn("repPattern", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepPattern)
            Me.columnrepDailyPattern = New Global.System.Data.DataColumn("repDailyPattern", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepDailyPattern)
            Me.columnrepDailyNumOfDays = New Global.System.Data.DataColumn("repDailyNumOfDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepDailyNumOfDays)
            Me.columnrepDaysOfWeek = New Global.System.Data.DataColumn("repDaysOfWeek", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepDaysOfWeek)
            Me.columnrepWeeklyNumOfWeeks = New Global.System.Data.DataColumn("repWeeklyNumOfWeeks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepWeeklyNumOfWeeks)
            Me.columnrepMonthlyPattern = New Global.System.Data.DataColumn("repMonthlyPattern", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepMonthlyPattern)
            Me.columnrepMonthlyDate = New Global.System.Data.DataColumn("repMonthlyDate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepMonthlyDate)
            Me.columnrepMonthlyNumOfMonths = New Global.System.Data.DataColumn("repMonthlyNumOfMonths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepMonthlyNumOfMonths)
            Me.columnrepMonthlyDay = New Global.System.Data.DataColumn("repMonthlyDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepMonthlyDay)
            Me.columnrepMonthlyWeekDay = New Global.System.Data.DataColumn("repMonthlyWeekDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepMonthlyWeekDay)
            Me.columnrepYearlyPattern = New Global.System.Data.DataColumn("repYearlyPattern", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepYearlyPattern)
            Me.columnrepYearlyMonth = New Global.System.Data.DataColumn("repYearlyMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepYearlyMonth)
            Me.columnrepNextOccurrence = New Global.System.Data.DataColumn("repNextOccurrence", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepNextOccurrence)
            Me.columnrepLastOccurrence = New Global.System.Data.DataColumn("repLastOccurrence", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepLastOccurrence)
            Me.columnrepDisabled = New Global.System.Data.DataColumn("repDisabled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepDisabled)
            Me.columnrepRecurrenceRange = New Global.System.Data.DataColumn("repRecurrenceRange", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepRecurrenceRange)
            Me.columnrepRecurrenceOccurrence = New Global.System.Data.DataColumn("repRecurrenceOccurrence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepRecurrenceOccurrence)
            Me.columnrepRecurrenceCount = New Global.System.Data.DataColumn("repRecurrenceCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepRecurrenceCount)
            Me.columnrepRecurrenceEndDate = New Global.System.Data.DataColumn("repRecurrenceEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrepRecurrenceEndDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrepRID}, true))
            Me.columnrepRID.AutoIncrement = true
            Me.columnrepRID.AutoIncrementSeed = -1
            Me.columnrepRID.AutoIncrementStep = -1
            Me.columnrepRID.AllowDBNull = false
            Me.columnrepRID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRecurrencePatternRow() As RecurrencePatternRow
            Return CType(Me.NewRow,RecurrencePatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecurrencePatternRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecurrencePatternRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RecurrencePatternRowChangedEvent) Is Nothing) Then
                RaiseEvent RecurrencePatternRowChanged(Me, New RecurrencePatternRowChangeEvent(CType(e.Row,RecurrencePatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RecurrencePatternRowChangingEvent) Is Nothing) Then
                RaiseEvent RecurrencePatternRowChanging(Me, New RecurrencePatternRowChangeEvent(CType(e.Row,RecurrencePatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RecurrencePatternRowDeletedEvent) Is Nothing) Then
                RaiseEvent RecurrencePatternRowDeleted(Me, New RecurrencePatternRowChangeEvent(CType(e.Row,RecurrencePatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RecurrencePatternRowDeletingEvent) Is Nothing) Then
                RaiseEvent RecurrencePatternRowDeleting(Me, New RecurrencePatternRowChangeEvent(CType(e.Row,RecurrencePatternRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRecurrencePatternRow(ByVal row As RecurrencePatternRow)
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
            attribute2.FixedValue = "RecurrencePatternDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)
        
        Private columnusrRID As Global.System.Data.DataColumn
        
        Private columnusrName As Global.System.Data.DataColumn
        
        Private columnusrPassword As Global.System.Data.DataColumn
        
        Private columnusrAccLvUsers As Global.System.Data.DataColumn
        
        Private columnusrLoggedIn As Global.System.Data.DataColumn
        
        Private columnusrLoginDateTime As Global.System.Data.DataColumn
        
        Private columnusrLogoutDateTime As Global.System.Data.DataColumn
        
        Private columnusrDesktopAccLv As Global.System.Data.DataColumn
        
        Private columnusrWebAccLv As Global.System.Data.DataColumn
        
        Private columnusrDispatchCentreRID As Global.System.Data.DataColumn
        
        Private columnusrViewAllDispatchCentres As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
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
        Public ReadOnly Property usrRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrAccLvUsersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrAccLvUsers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrLoggedInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrLoggedIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrLoginDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrLoginDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrLogoutDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrLogoutDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrDesktopAccLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrDesktopAccLv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrWebAccLvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrWebAccLv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrDispatchCentreRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrDispatchCentreRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usrViewAllDispatchCentresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusrViewAllDispatchCentres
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index),UsersRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UsersRowChanging As UsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UsersRowChanged As UsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UsersRowDeleting As UsersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UsersRowDeleted As UsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUsersRow(ByVal usrName As String, ByVal usrPassword As String, ByVal usrAccLvUsers As Short, ByVal usrLoggedIn As Short, ByVal usrLoginDateTime As Date, ByVal usrLogoutDateTime As Date, ByVal usrDesktopAccLv As Integer, ByVal usrWebAccLv As Integer, ByVal parentDispatchCentreRowByUsersDispatchCentre As DispatchCentreRow, ByVal usrViewAllDispatchCentres As Boolean) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow,UsersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, usrName, usrPassword, usrAccLvUsers, usrLoggedIn, usrLoginDateTime, usrLogoutDateTime, usrDesktopAccLv, usrWebAccLv, Nothing, usrViewAllDispatchCentres}
            If (Not (parentDispatchCentreRowByUsersDispatchCentre) Is Nothing) Then
                columnValuesArray(9) = parentDispatchCentreRowByUsersDispatchCentre(0)
            End If
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByusrRID(ByVal usrRID As Integer) As UsersRow
            Return CType(Me.Rows.Find(New Object() {usrRID}),UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable()
        End Function
        
    End Class
    
End Class
