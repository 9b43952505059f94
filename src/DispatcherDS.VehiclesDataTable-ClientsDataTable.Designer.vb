Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VehiclesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VehiclesRow)
        
        Private columnvehRID As Global.System.Data.DataColumn
        
        Private columnvehDisplayName As Global.System.Data.DataColumn
        
        Private columnvehPassword As Global.System.Data.DataColumn
        
        Private columnvehDriverName As Global.System.Data.DataColumn
        
        Private columnvehArea As Global.System.Data.DataColumn
        
        Private columnvehMobile As Global.System.Data.DataColumn
        
        Private columnvehTerminalID As Global.System.Data.DataColumn
        
        Private columnvehEmail As Global.System.Data.DataColumn
        
        Private columnvehScannerID As Global.System.Data.DataColumn
        
        Private columnvehZonRID As Global.System.Data.DataColumn
        
        Private columnvehBcgRID As Global.System.Data.DataColumn
        
        Private columnvehEngineType As Global.System.Data.DataColumn
        
        Private columnvehDTLogin As Global.System.Data.DataColumn
        
        Private columnvehDTLogout As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VehiclesRowDeleted As VehiclesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVehiclesRow(ByVal row As VehiclesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVehiclesRow(ByVal vehDisplayName As String, ByVal vehPassword As String, ByVal vehDriverName As String, ByVal vehArea As String, ByVal vehMobile As String, ByVal vehTerminalID As Integer, ByVal vehEmail As String, ByVal vehScannerID As String, ByVal vehZonRID As Integer, ByVal vehBcgRID As Integer, ByVal vehEngineType As Integer, ByVal vehDTLogin As Date, ByVal vehDTLogout As Date) As VehiclesRow
            Dim rowVehiclesRow As VehiclesRow = CType(Me.NewRow,VehiclesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vehDisplayName, vehPassword, vehDriverName, vehArea, vehMobile, vehTerminalID, vehEmail, vehScannerID, vehZonRID, vehBcgRID, vehEngineType, vehDTLogin, vehDTLogout}
            rowVehiclesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVehiclesRow)
            Return rowVehiclesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByvehRID(ByVal vehRID As Integer) As VehiclesRow
            Return CType(Me.Rows.Find(New Object() {vehRID}),VehiclesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VehiclesDataTable = CType(MyBase.Clone,VehiclesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VehiclesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnvehRID = MyBase.Columns("vehRID")
            Me.columnvehDisplayName = MyBase.Columns("vehDisplayName")
            Me.columnvehPassword = MyBase.Columns("vehPassword")
            Me.columnvehDriverName = MyBase.Columns("vehDriverName")
            Me.columnvehArea = MyBase.Columns("vehArea")
            Me.columnvehMobile = MyBase.Columns("vehMobile")
            Me.columnvehTerminalID = MyBase.Columns("vehTerminalID")
            Me.columnvehEmail = MyBase.Columns("vehEmail")
            Me.columnvehScannerID = MyBase.Columns("vehScannerID")
            Me.columnvehZonRID = MyBase.Columns("vehZonRID")
            Me.columnvehBcgRID = MyBase.Columns("vehBcgRID")
            Me.columnvehEngineType = MyBase.Columns("vehEngineType")
            Me.columnvehDTLogin = MyBase.Columns("vehDTLogin")
            Me.columnvehDTLogout = MyBase.Columns("vehDTLogout")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnvehRID = New Global.System.Data.DataColumn("vehRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehRID)
            Me.columnvehDisplayName = New Global.System.Data.DataColumn("vehDisplayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehDisplayName)
            Me.columnvehPassword = New Global.System.Data.DataColumn("vehPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehPassword)
            Me.columnvehDriverName = New Global.System.Data.DataColumn("vehDriverName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehDriverName)
            Me.columnvehArea = New Global.System.Data.DataColumn("vehArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehArea)
            Me.columnvehMobile = New Global.System.Data.DataColumn("vehMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehMobile)
            Me.columnvehTerminalID = New Global.System.Data.DataColumn("vehTerminalID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehTerminalID)
            Me.columnvehEmail = New Global.System.Data.DataColumn("vehEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehEmail)
            Me.columnvehScannerID = New Global.System.Data.DataColumn("vehScannerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehScannerID)
            Me.columnvehZonRID = New Global.System.Data.DataColumn("vehZonRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehZonRID)
            Me.columnvehBcgRID = New Global.System.Data.DataColumn("vehBcgRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehBcgRID)
            Me.columnvehEngineType = New Global.System.Data.DataColumn("vehEngineType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehEngineType)
            Me.columnvehDTLogin = New Global.System.Data.DataColumn("vehDTLogin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehDTLogin)
            Me.columnvehDTLogout = New Global.System.Data.DataColumn("vehDTLogout", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehDTLogout)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvehRID}, true))
            Me.columnvehRID.AutoIncrement = true
            Me.columnvehRID.AutoIncrementSeed = -1
            Me.columnvehRID.AutoIncrementStep = -1
            Me.columnvehRID.AllowDBNull = false
            Me.columnvehRID.Unique = true
            Me.columnvehDisplayName.MaxLength = 50
            Me.columnvehPassword.MaxLength = 20
            Me.columnvehDriverName.MaxLength = 50
            Me.columnvehArea.MaxLength = 50
            Me.columnvehMobile.MaxLength = 50
            Me.columnvehEmail.MaxLength = 255
            Me.columnvehScannerID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVehiclesRow() As VehiclesRow
            Return CType(Me.NewRow,VehiclesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VehiclesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VehiclesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VehiclesRowChangedEvent) Is Nothing) Then
                RaiseEvent VehiclesRowChanged(Me, New VehiclesRowChangeEvent(CType(e.Row,VehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VehiclesRowChangingEvent) Is Nothing) Then
                RaiseEvent VehiclesRowChanging(Me, New VehiclesRowChangeEvent(CType(e.Row,VehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VehiclesRowDeletedEvent) Is Nothing) Then
                RaiseEvent VehiclesRowDeleted(Me, New VehiclesRowChangeEvent(CType(e.Row,VehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VehiclesRowDeletingEvent) Is Nothing) Then
                RaiseEvent VehiclesRowDeleting(Me, New VehiclesRowChangeEvent(CType(e.Row,VehiclesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVehiclesRow(ByVal row As VehiclesRow)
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
            attribute2.FixedValue = "VehiclesDataTable"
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
    Partial Public Class ClientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientsRow)
        
        Private columncliClientRID As Global.System.Data.DataColumn
        
        Private columncliContact As Global.System.Data.DataColumn
        
        Private columncliCompany As Global.System.Data.DataColumn
        
        Private columncliContactTel As Global.System.Data.DataColumn
        
        Private columncliContactFax As Global.System.Data.DataColumn
        
        Private columncliPhysicalAddress1 As Global.System.Data.DataColumn
        
        Private columncliPhysicalAddress2 As Global.System.Data.DataColumn
        
        Private columncliPhysicalCity As Global.System.Data.DataColumn
        
        Private columncliState1 As Global.System.Data.DataColumn
        
        Private columncliPostCode1 As Global.System.Data.DataColumn
        
        Private columncliCountry1 As Global.System.Data.DataColumn
        
        Private columncliInvoiceAddress1 As Global.System.Data.DataColumn
        
        Private columncliInvoiceAddress2 As Global.System.Data.DataColumn
        
        Private columncliInvoiceCity As Global.System.Data.DataColumn
        
        Private columncliState2 As Global.System.Data.DataColumn
        
        Private columncliPostCode2 As Global.System.Data.DataColumn
        
        Private columncliCountry2 As Global.System.Data.DataColumn
        
        Private columncliClientStatus As Global.System.Data.DataColumn
        
        Private columncliCreditRating As Global.System.Data.DataColumn
        
        Private columncliClientRating As Global.System.Data.DataColumn
        
        Private columncliSpecialRate1 As Global.System.Data.DataColumn
        
        Private columncliSpecialRate2 As Global.System.Data.DataColumn
        
        Private columncliSpecialRate3 As Global.System.Data.DataColumn
        
        Private columncliAccountNumber As Global.System.Data.DataColumn
        
        Private columncliLastInvoiceNumber As Global.System.Data.DataColumn
        
        Private columncliZonRID As Global.System.Data.DataColumn
        
        Private columncliContactMobile As Global.System.Data.DataColumn
        
        Private columncliMemo As Global.System.Data.DataColumn
        
        Private columncliYesNo1 As Global.System.Data.DataColumn
        
        Private columncliYesNo2 As Global.System.Data.DataColumn
        
        Private columncliYesNo3 As Global.System.Data.DataColumn
        
        Private columncliText1 As Global.System.Data.DataColumn
        
        Private columncliText2 As Global.System.Data.DataColumn
        
        Private columncliText3 As Global.System.Data.DataColumn
        
        Private columncliCurrency1 As Global.System.Data.DataColumn
        
        Private columncliCurrency2 As Global.System.Data.DataColumn
        
        Private columncliCurrency3 As Global.System.Data.DataColumn
        
        Private columncliDate1 As Global.System.Data.DataColumn
        
        Private columncliDate2 As Global.System.Data.DataColumn
        
        Private columncliDate3 As Global.System.Data.DataColumn
        
        Private columncliCustomID As Global.System.Data.DataColumn
        
        Private columncliDefaultVehicle As Global.System.Data.DataColumn
        
        Private columncliSuburb1 As Global.System.Data.DataColumn
        
        Private columncliSuburb2 As Global.System.Data.DataColumn
        
        Private columncliDefaultVehicle2 As Global.System.Data.DataColumn
        
        Private columncliSendEmail As Global.System.Data.DataColumn
        
        Private columncliEmail As Global.System.Data.DataColumn
        
        Private columncliDispatchCentreRID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Clients"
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
        Public ReadOnly Property cliClientRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliContactTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliContactTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliContactFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliContactFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliPhysicalAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliPhysicalAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliPhysicalAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliPhysicalAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliPhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliPhysicalCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliState1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliState1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliPostCode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliPostCode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCountry1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCountry1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliInvoiceAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliInvoiceAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliInvoiceAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliInvoiceAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliInvoiceCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliInvoiceCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliState2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliState2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliPostCode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliPostCode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCountry2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCountry2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliClientStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCreditRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCreditRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliClientRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliSpecialRate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSpecialRate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliSpecialRate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSpecialRate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliSpecialRate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSpecialRate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliAccountNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliAccountNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliLastInvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliLastInvoiceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliZonRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliZonRID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliContactMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliContactMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliYesNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliYesNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliYesNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliYesNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliYesNo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliYesNo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliText1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliText1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliText2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliText2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliText3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliText3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCurrency1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCurrency1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCurrency2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCurrency2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCurrency3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCurrency3
            End Get
        End Property
        
    End Class
    
End Class
