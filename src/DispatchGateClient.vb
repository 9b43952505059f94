' Holds one client record as a serializable object. It is filled either from a
' DispatcherDS.ClientsRow through the Friend constructor, or property by property through the
' public setters, which is how XmlSerializer fills it. Most string setters pass the incoming
' value, a field name and a length limit to dgv.ValidateLength and store whatever it returns.
' ValidationErrors then reports dgv's ToString text. The row constructor writes the backing fields
' directly, so row values never pass through ValidateLength. Address and FullAddress are built on
' each read from the physical-address fields and are left out of XML output.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Text

''' <summary>
''' Binary serialization copies every field except dgv, which is marked NonSerialized, so
''' RestoreValidator has to run before any length-checked setter is used on a deserialized copy.
''' </summary>
<Serializable()> _
Public Class DispatchGateClient

    ''' <summary>
    ''' Binary deserialization runs neither field initializers nor constructors, so dgv is recreated
    ''' after binary deserialization and earlier validation messages are not carried over. XmlSerializer
    ''' does call the parameterless constructor, so an XML copy gets a new, empty validator.
    ''' </summary>
    <NonSerialized()> _
    Private dgv As New DispatchGateValidation

    <XmlIgnore()> _
    ReadOnly Property ValidationErrors() As String
        Get
            ' The Nothing check covers a binary copy before RestoreValidator has run. A ToString
            ' result that is Nothing or empty is returned as String.Empty, so callers only need an
            ' emptiness test to see whether anything was reported.
            If Not dgv Is Nothing AndAlso Not String.IsNullOrEmpty(dgv.ToString) Then Return dgv.ToString
            Return String.Empty
        End Get
    End Property

    ''' <summary>
    ''' Leaves every field at its initializer: strings String.Empty, numbers zero, dates Nothing,
    ''' flags False, and the dispatch centre 1. XmlSerializer needs this public parameterless
    ''' constructor to create instances before it calls the setters.
    ''' </summary>
    Sub New()

    End Sub

    <Runtime.Serialization.OnDeserialized()> _
    Private Sub RestoreValidator(ByVal context As Runtime.Serialization.StreamingContext)
        ' At this point dgv is Nothing because the field initializer was skipped. Without this
        ' step, the first length-checked setter called on the copy would throw
        ' NullReferenceException.
        If dgv Is Nothing Then dgv = New DispatchGateValidation
    End Sub

#Region " Fields "

    'Fields
    Private m_cliClientRID As Integer
    ''' <summary>
    ''' String fields start as String.Empty rather than Nothing. Address and FullAddress call Trim
    ''' on several of them and depend on each holding a string.
    ''' </summary>
    Private m_cliContact As String = String.Empty
    Private m_cliCompany As String = String.Empty
    Private m_cliContactTel As String = String.Empty
    Private m_cliContactFax As String = String.Empty
    Private m_cliPhysicalAddress1 As String = String.Empty
    Private m_cliPhysicalAddress2 As String = String.Empty
    Private m_cliPhysicalCity As String = String.Empty
    Private m_cliState1 As String = String.Empty
    Private m_cliPostCode1 As String = String.Empty
    Private m_cliCountry1 As String = String.Empty
    Private m_cliInvoiceAddress1 As String = String.Empty
    Private m_cliInvoiceAddress2 As String = String.Empty
    Private m_cliInvoiceCity As String = String.Empty
    Private m_cliState2 As String = String.Empty
    Private m_cliPostCode2 As String = String.Empty
    Private m_cliCountry2 As String = String.Empty
    Private m_cliClientStatus As String = String.Empty
    Private m_cliCreditRating As String = String.Empty
    Private m_cliClientRating As String = String.Empty
    ''' <summary>
    ''' Decimal fields start at zero. The row constructor leaves them at zero when the matching
    ''' column is null, so zero and "no value" cannot be told apart.
    ''' </summary>
    Private m_cliSpecialRate1 As Decimal
    Private m_cliSpecialRate2 As Decimal
    Private m_cliSpecialRate3 As Decimal
    Private m_cliAccountNumber As String = String.Empty
    ' Obsolete in V2
    Private m_cliLastInvoiceNumber As String = String.Empty
    ' Obsolete in V2
    Private m_cliZonRID As Integer
    Private m_cliContactMobile As String = String.Empty
    Private m_cliMemo As String = String.Empty
    ' Extra fields
    Private m_cliYesNo1 As Boolean
    Private m_cliYesNo2 As Boolean
    Private m_cliYesNo3 As Boolean
    Private m_cliText1 As String = String.Empty
    Private m_cliText2 As String = String.Empty
    Private m_cliText3 As String = String.Empty
    Private m_cliCurrency1 As Decimal
    Private m_cliCurrency2 As Decimal
    Private m_cliCurrency3 As Decimal
    ''' <summary>
    ''' A Nullable date set to Nothing means no date. It stays Nothing for a new instance and for a
    ''' row whose column is null.
    ''' </summary>
    Private m_cliDate1 As Nullable(Of Date)
    Private m_cliDate2 As Nullable(Of Date)
    Private m_cliDate3 As Nullable(Of Date)
    Private m_cliCustomID As String = String.Empty
    Private m_cliDefaultVehicle As String = String.Empty
    Private m_cliSuburb1 As String = String.Empty
    Private m_cliSuburb2 As String = String.Empty
    Private m_cliDefaultVehicle2 As String = String.Empty
    Private m_cliSendEmail As Boolean
    Private m_cliEmail As String = String.Empty
    ''' <summary>
    ''' Defaults to 1 rather than 0. The row constructor keeps this default when the row's column is
    ''' null.
    ''' </summary>
    Private m_cliDispatchCentreRID As Integer = 1
#End Region


#Region " Properties "

    'Properties
    <XmlElement(ElementName:="cliClientRID")>
Public Property cliClientRID() As Integer
        Get
            Return m_cliClientRID
        End Get
        Set(ByVal value As Integer)
            ' Stored unchanged with no range check. A row load fills it from the key column.
            m_cliClientRID = value
        End Set
    End Property

    <XmlElement(ElementName:="cliContact")>
Public Property cliContact() As String
        Get
            Return m_cliContact
        End Get
        Set(ByVal value As String)
            ' Stores the value returned by ValidateLength for the name "cliContact" and a limit of
            ' 50. Every length-checked setter below follows the same pattern with its own property
            ' name as a string literal, so renaming a property means updating that literal too, or
            ' the name passed to dgv will differ from the property.
            m_cliContact = dgv.ValidateLength("cliContact", value, 50)
        End Set
    End Property

    ''' <summary>
    ''' Company is the first part of FullAddress, which trims it, so spaces stored here do not
    ''' appear there.
    ''' </summary>
    <XmlElement(ElementName:="cliCompany")>
Public Property cliCompany() As String
        Get
            Return m_cliCompany
        End Get
        Set(ByVal value As String)
            m_cliCompany = dgv.ValidateLength("cliCompany", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliContactTel")>
Public Property cliContactTel() As String
        Get
            Return m_cliContactTel
        End Get
        Set(ByVal value As String)
            m_cliContactTel = dgv.ValidateLength("cliContactTel", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliContactFax")>
Public Property cliContactFax() As String
        Get
            Return m_cliContactFax
        End Get
        Set(ByVal value As String)
            m_cliContactFax = dgv.ValidateLength("cliContactFax", value, 50)
        End Set
    End Property

    ''' <summary>
    ''' Both physical address lines feed Address and FullAddress. The invoice address fields further
    ''' down feed neither.
    ''' </summary>
    <XmlElement(ElementName:="cliPhysicalAddress1")>
Public Property cliPhysicalAddress1() As String
        Get
            Return m_cliPhysicalAddress1
        End Get
        Set(ByVal value As String)
            m_cliPhysicalAddress1 = dgv.ValidateLength("cliPhysicalAddress1", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliPhysicalAddress2")>
Public Property cliPhysicalAddress2() As String
        Get
            Return m_cliPhysicalAddress2
        End Get
        Set(ByVal value As String)
            m_cliPhysicalAddress2 = dgv.ValidateLength("cliPhysicalAddress2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliPhysicalCity")>
Public Property cliPhysicalCity() As String
        Get
            Return m_cliPhysicalCity
        End Get
        Set(ByVal value As String)
            m_cliPhysicalCity = dgv.ValidateLength("cliPhysicalCity", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliState1")>
Public Property cliState1() As String
        Get
            Return m_cliState1
        End Get
        Set(ByVal value As String)
            m_cliState1 = dgv.ValidateLength("cliState1", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliPostCode1")>
Public Property cliPostCode1() As String
        Get
            Return m_cliPostCode1
        End Get
        Set(ByVal value As String)
            m_cliPostCode1 = dgv.ValidateLength("cliPostCode1", value, 50)
        End Set
    End Property

    ''' <summary>
    ''' Country, like both state fields, is stored and validated but never used by Address or
    ''' FullAddress.
    ''' </summary>
    <XmlElement(ElementName:="cliCountry1")>
Public Property cliCountry1() As String
        Get
            Return m_cliCountry1
        End Get
        Set(ByVal value As String)
            m_cliCountry1 = dgv.ValidateLength("cliCountry1", value, 50)
        End Set
    End Property

    ''' <summary>
    ''' The invoice address set mirrors the physical one and uses the same limit of 50. It is only
    ''' stored and serialized here.
    ''' </summary>
    <XmlElement(ElementName:="cliInvoiceAddress1")>
Public Property cliInvoiceAddress1() As String
        Get
            Return m_cliInvoiceAddress1
        End Get
        Set(ByVal value As String)
            m_cliInvoiceAddress1 = dgv.ValidateLength("cliInvoiceAddress1", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliInvoiceAddress2")>
Public Property cliInvoiceAddress2() As String
        Get
            Return m_cliInvoiceAddress2
        End Get
        Set(ByVal value As String)
            m_cliInvoiceAddress2 = dgv.ValidateLength("cliInvoiceAddress2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliInvoiceCity")>
Public Property cliInvoiceCity() As String
        Get
            Return m_cliInvoiceCity
        End Get
        Set(ByVal value As String)
            m_cliInvoiceCity = dgv.ValidateLength("cliInvoiceCity", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliState2")>
Public Property cliState2() As String
        Get
            Return m_cliState2
        End Get
        Set(ByVal value As String)
            m_cliState2 = dgv.ValidateLength("cliState2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliPostCode2")>
Public Property cliPostCode2() As String
        Get
            Return m_cliPostCode2
        End Get
        Set(ByVal value As String)
            m_cliPostCode2 = dgv.ValidateLength("cliPostCode2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliCountry2")>
Public Property cliCountry2() As String
        Get
            Return m_cliCountry2
        End Get
        Set(ByVal value As String)
            m_cliCountry2 = dgv.ValidateLength("cliCountry2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliClientStatus")>
Public Property cliClientStatus() As String
        Get
            Return m_cliClientStatus
        End Get
        Set(ByVal value As String)
            ' Client status and the two rating fields use a limit of 10, the narrowest in the
            ' class.
            m_cliClientStatus = dgv.ValidateLength("cliClientStatus", value, 10)
        End Set
    End Property

    <XmlElement(ElementName:="cliCreditRating")>
Public Property cliCreditRating() As String
        Get
            Return m_cliCreditRating
        End Get
        Set(ByVal value As String)
            m_cliCreditRating = dgv.ValidateLength("cliCreditRating", value, 10)
        End Set
    End Property

    <XmlElement(ElementName:="cliClientRating")>
Public Property cliClientRating() As String
        Get
            Return m_cliClientRating
        End Get
        Set(ByVal value As String)
            m_cliClientRating = dgv.ValidateLength("cliClientRating", value, 10)
        End Set
    End Property

    ''' <summary>
    ''' Decimal, Boolean, Integer and Date setters store the value as given, so negative or zero
    ''' rates are accepted and never reach dgv.
    ''' </summary>
    <XmlElement(ElementName:="cliSpecialRate1")>
Public Property cliSpecialRate1() As Decimal
        Get
            Return m_cliSpecialRate1
        End Get
        Set(ByVal value As Decimal)
            m_cliSpecialRate1 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliSpecialRate2")>
Public Property cliSpecialRate2() As Decimal
        Get
            Return m_cliSpecialRate2
        End Get
        Set(ByVal value As Decimal)
            m_cliSpecialRate2 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliSpecialRate3")>
Public Property cliSpecialRate3() As Decimal
        Get
            Return m_cliSpecialRate3
        End Get
        Set(ByVal value As Decimal)
            m_cliSpecialRate3 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliAccountNumber")>
Public Property cliAccountNumber() As String
        Get
            Return m_cliAccountNumber
        End Get
        Set(ByVal value As String)
            ' Account number, last invoice number and custom ID share a limit of 20.
            m_cliAccountNumber = dgv.ValidateLength("cliAccountNumber", value, 20)
        End Set
    End Property

    <XmlElement(ElementName:="cliLastInvoiceNumber")>
Public Property cliLastInvoiceNumber() As String
        Get
            Return m_cliLastInvoiceNumber
        End Get
        Set(ByVal value As String)
            m_cliLastInvoiceNumber = dgv.ValidateLength("cliLastInvoiceNumber", value, 20)
        End Set
    End Property

    <XmlElement(ElementName:="cliZonRID")>
Public Property cliZonRID() As Integer
        Get
            Return m_cliZonRID
        End Get
        Set(ByVal value As Integer)
            ' Stored unchanged. The existing note in the row constructor says the zone comes from
            ' the dispatch centre, not the client.
            m_cliZonRID = value
        End Set
    End Property

    <XmlElement(ElementName:="cliContactMobile")>
Public Property cliContactMobile() As String
        Get
            Return m_cliContactMobile
        End Get
        Set(ByVal value As String)
            m_cliContactMobile = dgv.ValidateLength("cliContactMobile", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliMemo")>
Public Property cliMemo() As String
        Get
            Return m_cliMemo
        End Get
        Set(ByVal value As String)
            ' Memo is the only string property stored without ValidateLength. It has no length
            ' limit here, and setting it never involves dgv.
            m_cliMemo = value
        End Set
    End Property

    <XmlElement(ElementName:="cliYesNo1")>
Public Property cliYesNo1() As Boolean
        Get
            Return m_cliYesNo1
        End Get
        Set(ByVal value As Boolean)
            m_cliYesNo1 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliYesNo2")>
Public Property cliYesNo2() As Boolean
        Get
            Return m_cliYesNo2
        End Get
        Set(ByVal value As Boolean)
            m_cliYesNo2 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliYesNo3")>
Public Property cliYesNo3() As Boolean
        Get
            Return m_cliYesNo3
        End Get
        Set(ByVal value As Boolean)
            m_cliYesNo3 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliText1")>
Public Property cliText1() As String
        Get
            Return m_cliText1
        End Get
        Set(ByVal value As String)
            ' The three text fields share the 50-character limit used for names and addresses.
            m_cliText1 = dgv.ValidateLength("cliText1", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliText2")>
Public Property cliText2() As String
        Get
            Return m_cliText2
        End Get
        Set(ByVal value As String)
            m_cliText2 = dgv.ValidateLength("cliText2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliText3")>
Public Property cliText3() As String
        Get
            Return m_cliText3
        End Get
        Set(ByVal value As String)
            m_cliText3 = dgv.ValidateLength("cliText3", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliCurrency1")>
Public Property cliCurrency1() As Decimal
        Get
            Return m_cliCurrency1
        End Get
        Set(ByVal value As Decimal)
            m_cliCurrency1 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliCurrency2")>
Public Property cliCurrency2() As Decimal
        Get
            Return m_cliCurrency2
        End Get
        Set(ByVal value As Decimal)
            m_cliCurrency2 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliCurrency3")>
Public Property cliCurrency3() As Decimal
        Get
            Return m_cliCurrency3
        End Get
        Set(ByVal value As Decimal)
            m_cliCurrency3 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliDate1")>
Public Property cliDate1() As Nullable(Of Date)
        Get
            Return m_cliDate1
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Assigning Nothing clears the date. There is no check on the date's range or Kind.
            m_cliDate1 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliDate2")>
Public Property cliDate2() As Nullable(Of Date)
        Get
            Return m_cliDate2
        End Get
        Set(ByVal value As Nullable(Of Date))
            m_cliDate2 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliDate3")>
Public Property cliDate3() As Nullable(Of Date)
        Get
            Return m_cliDate3
        End Get
        Set(ByVal value As Nullable(Of Date))
            m_cliDate3 = value
        End Set
    End Property

    <XmlElement(ElementName:="cliCustomID")>
Public Property cliCustomID() As String
        Get
            Return m_cliCustomID
        End Get
        Set(ByVal value As String)
            ' Custom ID uses the 20-character limit, the same as the account number.
            m_cliCustomID = dgv.ValidateLength("cliCustomID", value, 20)
        End Set
    End Property

    <XmlElement(ElementName:="cliDefaultVehicle")>
Public Property cliDefaultVehicle() As String
        Get
            Return m_cliDefaultVehicle
        End Get
        Set(ByVal value As String)
            m_cliDefaultVehicle = dgv.ValidateLength("cliDefaultVehicle", value, 50)
        End Set
    End Property

    ''' <summary>
    ''' Suburb1 sits between the address lines and the city in both Address and FullAddress. Suburb2
    ''' is not used by either.
    ''' </summary>
    <XmlElement(ElementName:="cliSuburb1")>
Public Property cliSuburb1() As String
        Get
            Return m_cliSuburb1
        End Get
        Set(ByVal value As String)
            m_cliSuburb1 = dgv.ValidateLength("cliSuburb1", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliSuburb2")>
Public Property cliSuburb2() As String
        Get
            Return m_cliSuburb2
        End Get
        Set(ByVal value As String)
            m_cliSuburb2 = dgv.ValidateLength("cliSuburb2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliDefaultVehicle2")>
Public Property cliDefaultVehicle2() As String
        Get
            Return m_cliDefaultVehicle2
        End Get
        Set(ByVal value As String)
            ' The second default vehicle field is validated like the first, with a limit of 50.
            m_cliDefaultVehicle2 = dgv.ValidateLength("cliDefaultVehicle2", value, 50)
        End Set
    End Property

    <XmlElement(ElementName:="cliSendEmail")>
Public Property cliSendEmail() As Boolean
        Get
            Return m_cliSendEmail
        End Get
        Set(ByVal value As Boolean)
            ' This flag is independent of cliEmail, and nothing here checks that an address is
            ' present when it is True.
            m_cliSendEmail = value
        End Set
    End Property

    <XmlElement(ElementName:="cliEmail")>
Public Property cliEmail() As String
        Get
            Return m_cliEmail
        End Get
        Set(ByVal value As String)
            ' Email has the widest limit in the class, 255 characters.
            m_cliEmail = dgv.ValidateLength("cliEmail", value, 255)
        End Set
    End Property

    <XmlIgnore()> _
    Public ReadOnly Property Address() As String
        Get
            Dim myaddress As New StringBuilder
            ' comma starts empty so the first appended part has no leading separator. It becomes
            ' ", " once any part is added, so skipped fields never leave doubled separators.
            Dim comma As String = String.Empty

            ' Append to StringBuilder only if the two address fiels are not empty
            If Not String.IsNullOrEmpty(m_cliPhysicalAddress1.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPhysicalAddress1.Trim) : comma = ", "
            End If

            ' Each part is trimmed both for the emptiness test and for the append, so a
            ' whitespace-only field is skipped entirely. Trim would throw on a field holding
            ' Nothing.
            If Not String.IsNullOrEmpty(m_cliPhysicalAddress2.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPhysicalAddress2.Trim) : comma = ", "
            End If

            ' Append suburb 1 - local
            If Not String.IsNullOrEmpty(m_cliSuburb1.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliSuburb1.Trim) : comma = ", "
            End If

            ' Example: Address1 " 12 Main St", Address2 "", Suburb1 "North", City "" and PostCode1
            ' "4000" append "12 Main St", then ", North", then ", 4000".
            If Not String.IsNullOrEmpty(m_cliPhysicalCity.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPhysicalCity.Trim) : comma = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPostCode1.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPostCode1.Trim) : comma = ", "
            End If

            ' The result is ordered address lines, suburb, city, then postcode. State and country
            ' are left out, and it is String.Empty when every part is blank. The final Trim never
            ' finds anything to remove, because each part was already trimmed.
            Return myaddress.ToString.Trim
        End Get
    End Property

    <XmlIgnore()> _
    Public ReadOnly Property FullAddress() As String
        Get
            Dim myaddress As New StringBuilder
            Dim comma As String = String.Empty

            ' Append to StringBuilder only if the two address fiels are not empty

            If Not String.IsNullOrEmpty(m_cliCompany.Trim) Then
                ' FullAddress runs the same sequence as Address with the company name first. For
                ' company "Depot" and the fields above it gives "Depot, 12 Main St, North, 4000".
                ' With a blank company it equals Address.
                myaddress.AppendFormat("{0}{1}", comma, m_cliCompany.Trim) : comma = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalAddress1.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPhysicalAddress1.Trim) : comma = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalAddress2.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPhysicalAddress2.Trim) : comma = ", "
            End If

            ' Append suburb 1 - local
            If Not String.IsNullOrEmpty(m_cliSuburb1.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliSuburb1.Trim) : comma = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPhysicalCity.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPhysicalCity.Trim) : comma = ", "
            End If

            If Not String.IsNullOrEmpty(m_cliPostCode1.Trim) Then
                myaddress.AppendFormat("{0}{1}", comma, m_cliPostCode1.Trim) : comma = ", "
            End If

            ' Both address properties are recomputed on every read and not cached, so they always
            ' reflect the current field values.
            Return myaddress.ToString.Trim
        End Get
    End Property

    <XmlElement(ElementName:="cliDispatchCentreRID")>
Public Property cliDispatchCentreRID() As Integer
        Get
            Return m_cliDispatchCentreRID
        End Get
        Set(ByVal value As Integer)
            ' Stored unchanged; the default of 1 applies only until a value is assigned here or
            ' loaded from a row.
            m_cliDispatchCentreRID = value
        End Set
    End Property

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Copies a ClientsRow straight into the backing fields, bypassing the property setters. Row
    ''' values are therefore not length-checked, and dgv receives nothing during a row load. Each
    ''' nullable column is read only after its Is…Null test, because typed DataRow accessors throw
    ''' StrongTypingException on DBNull. A null column leaves the field at its initializer.
    ''' </summary>
    Friend Sub New(ByVal dr As DispatcherDS.ClientsRow)

        With Me
            ' The key column is read without a null test, so a null key throws from the typed
            ' accessor.
            .m_cliClientRID = dr.cliClientRID
            If Not dr.IscliAccountNumberNull Then .m_cliAccountNumber = dr.cliAccountNumber
            If Not dr.IscliClientRatingNull Then .m_cliClientRating = dr.cliClientRating
            If Not dr.IscliClientStatusNull Then .m_cliClientStatus = dr.cliClientStatus
            If Not dr.IscliCompanyNull Then .m_cliCompany = dr.cliCompany
            If Not dr.IscliContactFaxNull Then .m_cliContactFax = dr.cliContactFax
            If Not dr.IscliContactMobileNull Then .m_cliContactMobile = dr.cliContactMobile
            If Not dr.IscliContactNull Then .m_cliContact = dr.cliContact
            If Not dr.IscliContactTelNull Then .m_cliContactTel = dr.cliContactTel
            If Not dr.IscliCountry1Null Then .m_cliCountry1 = dr.cliCountry1
            If Not dr.IscliCountry2Null Then .m_cliCountry2 = dr.cliCountry2
            If Not dr.IscliCreditRatingNull Then .m_cliCreditRating = dr.cliCreditRating
            If Not dr.IscliCurrency1Null Then .m_cliCurrency1 = dr.cliCurrency1
            If Not dr.IscliCurrency2Null Then .m_cliCurrency2 = dr.cliCurrency2
            If Not dr.IscliCurrency3Null Then .m_cliCurrency3 = dr.cliCurrency3
            If Not dr.IscliCustomIDNull Then .m_cliCustomID = dr.cliCustomID
            ' A null date column leaves the field as Nothing instead of substituting a default
            ' date.
            If Not dr.IscliDate1Null Then .m_cliDate1 = dr.cliDate1
            If Not dr.IscliDate2Null Then .m_cliDate2 = dr.cliDate2
            If Not dr.IscliDate3Null Then .m_cliDate3 = dr.cliDate3
            If Not dr.IscliDefaultVehicleNull Then .m_cliDefaultVehicle = dr.cliDefaultVehicle
            If Not dr.IscliDefaultVehicle2Null Then .m_cliDefaultVehicle2 = dr.cliDefaultVehicle2
            If Not dr.IscliEmailNull Then .m_cliEmail = dr.cliEmail
            If Not dr.IscliInvoiceAddress1Null Then .m_cliInvoiceAddress1 = dr.cliInvoiceAddress1
            If Not dr.IscliInvoiceAddress2Null Then .m_cliInvoiceAddress2 = dr.cliInvoiceAddress2
            If Not dr.IscliInvoiceCityNull Then .m_cliInvoiceCity = dr.cliInvoiceCity
            If Not dr.IscliLastInvoiceNumberNull Then .m_cliLastInvoiceNumber = dr.cliLastInvoiceNumber
            ' Memo is copied whatever its length, which matches its setter having no limit.
            If Not dr.IscliMemoNull Then .m_cliMemo = dr.cliMemo
            If Not dr.IscliPhysicalAddress1Null Then .m_cliPhysicalAddress1 = dr.cliPhysicalAddress1
            If Not dr.IscliPhysicalAddress2Null Then .m_cliPhysicalAddress2 = dr.cliPhysicalAddress2
            If Not dr.IscliPhysicalCityNull Then .m_cliPhysicalCity = dr.cliPhysicalCity
            If Not dr.IscliPostCode1Null Then .m_cliPostCode1 = dr.cliPostCode1
            If Not dr.IscliPostCode2Null Then .m_cliPostCode2 = dr.cliPostCode2
            ' A null flag column leaves the flag False.
            If Not dr.IscliSendEmailNull Then .m_cliSendEmail = dr.cliSendEmail
            If Not dr.IscliSpecialRate1Null Then .m_cliSpecialRate1 = dr.cliSpecialRate1
            If Not dr.IscliSpecialRate2Null Then .m_cliSpecialRate2 = dr.cliSpecialRate2
            If Not dr.IscliSpecialRate3Null Then .m_cliSpecialRate3 = dr.cliSpecialRate3
            If Not dr.IscliState1Null Then .m_cliState1 = dr.cliState1
            If Not dr.IscliState2Null Then .m_cliState2 = dr.cliState2
            If Not dr.IscliSuburb1Null Then .m_cliSuburb1 = dr.cliSuburb1
            If Not dr.IscliSuburb2Null Then .m_cliSuburb2 = dr.cliSuburb2
            If Not dr.IscliText1Null Then .m_cliText1 = dr.cliText1
            If Not dr.IscliText2Null Then .m_cliText2 = dr.cliText2
            If Not dr.IscliText3Null Then .m_cliText3 = dr.cliText3
            If Not dr.IscliYesNo1Null Then .m_cliYesNo1 = dr.cliYesNo1
            If Not dr.IscliYesNo2Null Then .m_cliYesNo2 = dr.cliYesNo2
            If Not dr.IscliYesNo3Null Then .m_cliYesNo3 = dr.cliYesNo3
            ' Zone is based on dispatchcentre NOT the client.
            If Not dr.IscliZonRIDNull Then .m_cliZonRID = dr.cliZonRID
            ' A null column keeps the initializer's value of 1.
            If Not dr.IscliDispatchCentreRIDNull Then .m_cliDispatchCentreRID = dr.cliDispatchCentreRID
        End With


    End Sub
#End Region

End Class
