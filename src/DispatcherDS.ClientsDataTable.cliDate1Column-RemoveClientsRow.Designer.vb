Option Strict Off
Option Explicit On

Partial Public Class DispatcherDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliCustomIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCustomID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliDefaultVehicleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDefaultVehicle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliSuburb1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSuburb1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliSuburb2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSuburb2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliDefaultVehicle2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDefaultVehicle2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliSendEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSendEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cliDispatchCentreRIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDispatchCentreRID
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As ClientsRow
            Get
                Return CType(Me.Rows(index),ClientsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClientsRowChanging As ClientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClientsRowChanged As ClientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClientsRowDeleting As ClientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ClientsRowDeleted As ClientsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddClientsRow(ByVal row As ClientsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddClientsRow( _
                    ByVal cliContact As String,  _
                    ByVal cliCompany As String,  _
                    ByVal cliContactTel As String,  _
                    ByVal cliContactFax As String,  _
                    ByVal cliPhysicalAddress1 As String,  _
                    ByVal cliPhysicalAddress2 As String,  _
                    ByVal cliPhysicalCity As String,  _
                    ByVal cliState1 As String,  _
                    ByVal cliPostCode1 As String,  _
                    ByVal cliCountry1 As String,  _
                    ByVal cliInvoiceAddress1 As String,  _
                    ByVal cliInvoiceAddress2 As String,  _
                    ByVal cliInvoiceCity As String,  _
                    ByVal cliState2 As String,  _
                    ByVal cliPostCode2 As String,  _
                    ByVal cliCountry2 As String,  _
                    ByVal cliClientStatus As String,  _
                    ByVal cliCreditRating As String,  _
                    ByVal cliClientRating As String,  _
                    ByVal cliSpecialRate1 As Decimal,  _
                    ByVal cliSpecialRate2 As Decimal,  _
                    ByVal cliSpecialRate3 As Decimal,  _
                    ByVal cliAccountNumber As String,  _
                    ByVal cliLastInvoiceNumber As String,  _
                    ByVal cliZonRID As Integer,  _
                    ByVal cliContactMobile As String,  _
                    ByVal cliMemo As String,  _
                    ByVal cliYesNo1 As Boolean,  _
                    ByVal cliYesNo2 As Boolean,  _
                    ByVal cliYesNo3 As Boolean,  _
                    ByVal cliText1 As String,  _
                    ByVal cliText2 As String,  _
                    ByVal cliText3 As String,  _
                    ByVal cliCurrency1 As Decimal,  _
                    ByVal cliCurrency2 As Decimal,  _
                    ByVal cliCurrency3 As Decimal,  _
                    ByVal cliDate1 As Date,  _
                    ByVal cliDate2 As Date,  _
                    ByVal cliDate3 As Date,  _
                    ByVal cliCustomID As String,  _
                    ByVal cliDefaultVehicle As String,  _
                    ByVal cliSuburb1 As String,  _
                    ByVal cliSuburb2 As String,  _
                    ByVal cliDefaultVehicle2 As String,  _
                    ByVal cliSendEmail As Boolean,  _
                    ByVal cliEmail As String,  _
                    ByVal parentDispatchCentreRowByClientsDispatchCentre As DispatchCentreRow) As ClientsRow
            Dim rowClientsRow As ClientsRow = CType(Me.NewRow,ClientsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cliContact, cliCompany, cliContactTel, cliContactFax, cliPhysicalAddress1, cliPhysicalAddress2, cliPhysicalCity, cliState1, cliPostCode1, cliCountry1, cliInvoiceAddress1, cliInvoiceAddress2, cliInvoiceCity, cliState2, cliPostCode2, cliCountry2, cliClientStatus, cliCreditRating, cliClientRating, cliSpecialRate1, cliSpecialRate2, cliSpecialRate3, cliAccountNumber, cliLastInvoiceNumber, cliZonRID, cliContactMobile, cliMemo, cliYesNo1, cliYesNo2, cliYesNo3, cliText1, cliText2, cliText3, cliCurrency1, cliCurrency2, cliCurrency3, cliDate1, cliDate2, cliDate3, cliCustomID, cliDefaultVehicle, cliSuburb1, cliSuburb2, cliDefaultVehicle2, cliSendEmail, cliEmail, Nothing}
            If (Not (parentDispatchCentreRowByClientsDispatchCentre) Is Nothing) Then
                columnValuesArray(47) = parentDispatchCentreRowByClientsDispatchCentre(0)
            End If
            rowClientsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientsRow)
            Return rowClientsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBycliClientRID(ByVal cliClientRID As Integer) As ClientsRow
            Return CType(Me.Rows.Find(New Object() {cliClientRID}),ClientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientsDataTable = CType(MyBase.Clone,ClientsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncliClientRID = MyBase.Columns("cliClientRID")
            Me.columncliContact = MyBase.Columns("cliContact")
            Me.columncliCompany = MyBase.Columns("cliCompany")
            Me.columncliContactTel = MyBase.Columns("cliContactTel")
            Me.columncliContactFax = MyBase.Columns("cliContactFax")
            Me.columncliPhysicalAddress1 = MyBase.Columns("cliPhysicalAddress1")
            Me.columncliPhysicalAddress2 = MyBase.Columns("cliPhysicalAddress2")
            Me.columncliPhysicalCity = MyBase.Columns("cliPhysicalCity")
            Me.columncliState1 = MyBase.Columns("cliState1")
            Me.columncliPostCode1 = MyBase.Columns("cliPostCode1")
            Me.columncliCountry1 = MyBase.Columns("cliCountry1")
            Me.columncliInvoiceAddress1 = MyBase.Columns("cliInvoiceAddress1")
            Me.columncliInvoiceAddress2 = MyBase.Columns("cliInvoiceAddress2")
            Me.columncliInvoiceCity = MyBase.Columns("cliInvoiceCity")
            Me.columncliState2 = MyBase.Columns("cliState2")
            Me.columncliPostCode2 = MyBase.Columns("cliPostCode2")
            Me.columncliCountry2 = MyBase.Columns("cliCountry2")
            Me.columncliClientStatus = MyBase.Columns("cliClientStatus")
            Me.columncliCreditRating = MyBase.Columns("cliCreditRating")
            Me.columncliClientRating = MyBase.Columns("cliClientRating")
            Me.columncliSpecialRate1 = MyBase.Columns("cliSpecialRate1")
            Me.columncliSpecialRate2 = MyBase.Columns("cliSpecialRate2")
            Me.columncliSpecialRate3 = MyBase.Columns("cliSpecialRate3")
            Me.columncliAccountNumber = MyBase.Columns("cliAccountNumber")
            Me.columncliLastInvoiceNumber = MyBase.Columns("cliLastInvoiceNumber")
            Me.columncliZonRID = MyBase.Columns("cliZonRID")
            Me.columncliContactMobile = MyBase.Columns("cliContactMobile")
            Me.columncliMemo = MyBase.Columns("cliMemo")
            Me.columncliYesNo1 = MyBase.Columns("cliYesNo1")
            Me.columncliYesNo2 = MyBase.Columns("cliYesNo2")
            Me.columncliYesNo3 = MyBase.Columns("cliYesNo3")
            Me.columncliText1 = MyBase.Columns("cliText1")
            Me.columncliText2 = MyBase.Columns("cliText2")
            Me.columncliText3 = MyBase.Columns("cliText3")
            Me.columncliCurrency1 = MyBase.Columns("cliCurrency1")
            Me.columncliCurrency2 = MyBase.Columns("cliCurrency2")
            Me.columncliCurrency3 = MyBase.Columns("cliCurrency3")
            Me.columncliDate1 = MyBase.Columns("cliDate1")
            Me.columncliDate2 = MyBase.Columns("cliDate2")
            Me.columncliDate3 = MyBase.Columns("cliDate3")
            Me.columncliCustomID = MyBase.Columns("cliCustomID")
            Me.columncliDefaultVehicle = MyBase.Columns("cliDefaultVehicle")
            Me.columncliSuburb1 = MyBase.Columns("cliSuburb1")
            Me.columncliSuburb2 = MyBase.Columns("cliSuburb2")
            Me.columncliDefaultVehicle2 = MyBase.Columns("cliDefaultVehicle2")
            Me.columncliSendEmail = MyBase.Columns("cliSendEmail")
            Me.columncliEmail = MyBase.Columns("cliEmail")
            Me.columncliDispatchCentreRID = MyBase.Columns("cliDispatchCentreRID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncliClientRID = New Global.System.Data.DataColumn("cliClientRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientRID)
            Me.columncliContact = New Global.System.Data.DataColumn("cliContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliContact)
            Me.columncliCompany = New Global.System.Data.DataColumn("cliCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCompany)
            Me.columncliContactTel = New Global.System.Data.DataColumn("cliContactTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliContactTel)
            Me.columncliContactFax = New Global.System.Data.DataColumn("cliContactFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliContactFax)
            Me.columncliPhysicalAddress1 = New Global.System.Data.DataColumn("cliPhysicalAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliPhysicalAddress1)
            Me.columncliPhysicalAddress2 = New Global.System.Data.DataColumn("cliPhysicalAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliPhysicalAddress2)
            Me.columncliPhysicalCity = New Global.System.Data.DataColumn("cliPhysicalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliPhysicalCity)
            Me.columncliState1 = New Global.System.Data.DataColumn("cliState1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliState1)
            Me.columncliPostCode1 = New Global.System.Data.DataColumn("cliPostCode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliPostCode1)
            Me.columncliCountry1 = New Global.System.Data.DataColumn("cliCountry1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCountry1)
            Me.columncliInvoiceAddress1 = New Global.System.Data.DataColumn("cliInvoiceAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliInvoiceAddress1)
            Me.columncliInvoiceAddress2 = New Global.System.Data.DataColumn("cliInvoiceAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliInvoiceAddress2)
            Me.columncliInvoiceCity = New Global.System.Data.DataColumn("cliInvoiceCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliInvoiceCity)
            Me.columncliState2 = New Global.System.Data.DataColumn("cliState2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliState2)
            Me.columncliPostCode2 = New Global.System.Data.DataColumn("cliPostCode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliPostCode2)
            Me.columncliCountry2 = New Global.System.Data.DataColumn("cliCountry2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCountry2)
            Me.columncliClientStatus = New Global.System.Data.DataColumn("cliClientStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientStatus)
            Me.columncliCreditRating = New Global.System.Data.DataColumn("cliCreditRating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCreditRating)
            Me.columncliClientRating = New Global.System.Data.DataColumn("cliClientRating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientRating)
            Me.columncliSpecialRate1 = New Global.System.Data.DataColumn("cliSpecialRate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSpecialRate1)
            Me.columncliSpecialRate2 = New Global.System.Data.DataColumn("cliSpecialRate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSpecialRate2)
            Me.columncliSpecialRate3 = New Global.System.Data.DataColumn("cliSpecialRate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSpecialRate3)
            Me.columncliAccountNumber = New Global.System.Data.DataColumn("cliAccountNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliAccountNumber)
            Me.columncliLastInvoiceNumber = New Global.System.Data.DataColumn("cliLastInvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliLastInvoiceNumber)
            Me.columncliZonRID = New Global.System.Data.DataColumn("cliZonRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliZonRID)
            Me.columncliContactMobile = New Global.System.Data.DataColumn("cliContactMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliContactMobile)
            Me.columncliMemo = New Global.System.Data.DataColumn("cliMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliMemo)
            Me.columncliYesNo1 = New Global.System.Data.DataColumn("cliYesNo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliYesNo1)
            Me.columncliYesNo2 = New Global.System.Data.DataColumn("cliYesNo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliYesNo2)
            Me.columncliYesNo3 = New Global.System.Data.DataColumn("cliYesNo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliYesNo3)
            Me.columncliText1 = New Global.System.Data.DataColumn("cliText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliText1)
            Me.columncliText2 = New Global.System.Data.DataColumn("cliText2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliText2)
            Me.columncliText3 = New Global.System.Data.DataColumn("cliText3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliText3)
            Me.columncliCurrency1 = New Global.System.Data.DataColumn("cliCurrency1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCurrency1)
            Me.columncliCurrency2 = New Global.System.Data.DataColumn("cliCurrency2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCurrency2)
            Me.columncliCurrency3 = New Global.System.Data.DataColumn("cliCurrency3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCurrency3)
            Me.columncliDate1 = New Global.System.Data.DataColumn("cliDate1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDate1)
            Me.columncliDate2 = New Global.System.Data.DataColumn("cliDate2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDate2)
            Me.columncliDate3 = New Global.System.Data.DataColumn("cliDate3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDate3)
            Me.columncliCustomID = New Global.System.Data.DataColumn("cliCustomID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCustomID)
            Me.columncliDefaultVehicle = New Global.System.Data.DataColumn("cliDefaultVehicle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDefaultVehicle)
            Me.columncliSuburb1 = New Global.System.Data.DataColumn("cliSuburb1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSuburb1)
            Me.columncliSuburb2 = New Global.System.Data.DataColumn("cliSuburb2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSuburb2)
            Me.columncliDefaultVehicle2 = New Global.System.Data.DataColumn("cliDefaultVehicle2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDefaultVehicle2)
            Me.columncliSendEmail = New Global.System.Data.DataColumn("cliSendEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSendEmail)
            Me.columncliEmail = New Global.System.Data.DataColumn("cliEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliEmail)
            Me.columncliDispatchCentreRID = New Global.System.Data.DataColumn("cliDispatchCentreRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDispatchCentreRID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncliClientRID}, true))
            Me.columncliClientRID.AutoIncrement = true
            Me.columncliClientRID.AutoIncrementSeed = -1
            Me.columncliClientRID.AutoIncrementStep = -1
            Me.columncliClientRID.AllowDBNull = false
            Me.columncliClientRID.Unique = true
            Me.columncliContact.MaxLength = 50
            Me.columncliCompany.MaxLength = 50
            Me.columncliContactTel.MaxLength = 50
            Me.columncliContactFax.MaxLength = 50
            Me.columncliPhysicalAddress1.MaxLength = 50
            Me.columncliPhysicalAddress2.MaxLength = 50
            Me.columncliPhysicalCity.MaxLength = 50
            Me.columncliState1.MaxLength = 50
            Me.columncliPostCode1.MaxLength = 50
            Me.columncliCountry1.MaxLength = 50
            Me.columncliInvoiceAddress1.MaxLength = 50
            Me.columncliInvoiceAddress2.MaxLength = 50
            Me.columncliInvoiceCity.MaxLength = 50
            Me.columncliState2.MaxLength = 50
            Me.columncliPostCode2.MaxLength = 50
            Me.columncliCountry2.MaxLength = 50
            Me.columncliClientStatus.MaxLength = 10
            Me.columncliCreditRating.MaxLength = 10
            Me.columncliClientRating.MaxLength = 10
            Me.columncliAccountNumber.MaxLength = 20
            Me.columncliLastInvoiceNumber.MaxLength = 20
            Me.columncliContactMobile.MaxLength = 50
            Me.columncliMemo.MaxLength = 536870910
            Me.columncliText1.MaxLength = 50
            Me.columncliText2.MaxLength = 50
            Me.columncliText3.MaxLength = 50
            Me.columncliCustomID.MaxLength = 20
            Me.columncliDefaultVehicle.MaxLength = 50
            Me.columncliSuburb1.MaxLength = 50
            Me.columncliSuburb2.MaxLength = 50
            Me.columncliDefaultVehicle2.MaxLength = 50
            Me.columncliEmail.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewClientsRow() As ClientsRow
            Return CType(Me.NewRow,ClientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientsRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientsRowChanged(Me, New ClientsRowChangeEvent(CType(e.Row,ClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientsRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientsRowChanging(Me, New ClientsRowChangeEvent(CType(e.Row,ClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientsRowDeleted(Me, New ClientsRowChangeEvent(CType(e.Row,ClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientsRowDeleting(Me, New ClientsRowChangeEvent(CType(e.Row,ClientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveClientsRow(ByVal row As ClientsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
