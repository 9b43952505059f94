' Holds report definitions as plain data objects for XML serialization. A LansatoReport carries
' display text, ordering, an integer report number, two unchecked string payloads, and two
' collections: LansatoReportSelection items for selection controls and LansatoReportSortOrder
' items for sort entries. Many string setters in the first three classes throw ArgumentException
' for overlong values, but every constructor writes the fields directly and skips those checks.
' LansatoReportOverrides is separate and holds date and time offsets, format patterns taken from
' the current culture, and a column width.
Option Explicit On

Imports System.Collections.ObjectModel

<Serializable()> Public Class LansatoReport

  ''' <summary>
  ''' Backs ReportDisplayName. Its getter replaces Nothing or empty with "Untitled Report", so the
  ''' value read back can differ from the value stored.
  ''' </summary>
  Private m_rptReportDisplayName As String = String.Empty
  Private m_rptCategoryName As String = String.Empty
  Private m_rptTooltip As String = String.Empty
  Private m_rptListOrder As Integer
  Private m_rptReportNumber As Integer
  Private m_rptReportData As String = String.Empty
  Private m_rptDisplayIconData As String = String.Empty
  ''' <summary>
  ''' Both collections are created here and again in the private constructor. The public
  ''' constructors overwrite them with whatever the caller passes, including Nothing.
  ''' </summary>
  Private m_SelectionCriteria As New Collection(Of LansatoReportSelection)
  Private m_SortOrder As New Collection(Of LansatoReportSortOrder)

  ''' <summary>
  ''' The XML element names follow the old field prefixes, not the property names. Renaming a
  ''' property leaves the XML unchanged, but editing an ElementName stops existing documents from
  ''' loading into that property.
  ''' </summary>
  <Xml.Serialization.XmlElement(elementname:="rptReportDisplayName")> _
  Public Property ReportDisplayName() As String
    Get
      ' XmlSerializer reads through this getter. An unnamed report is therefore written out as
      ' "Untitled Report" and comes back from XML with that literal name.
      If String.IsNullOrEmpty(m_rptReportDisplayName) Then
        Return "Untitled Report"
      Else
        Return m_rptReportDisplayName
      End If
    End Get
    Set(ByVal value As String)
      ' The limit is inclusive: 50 characters are accepted and 51 throw, and on a throw the old
      ' value is kept. Setting Nothing fails earlier, on value.Length.
      If value.Length > 50 Then
        Throw New ArgumentException("LansatoReport rptReportDisplayName exceeds maximum field length of 50 chars")
      Else
        m_rptReportDisplayName = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rptCategoryName")> _
  Public Property CategoryName() As String
    Get
      Return m_rptCategoryName
    End Get
    Set(ByVal value As String)
      ' Same inclusive 50-character rule as the display name. The getter has no placeholder, so it
      ' can return Nothing if a constructor stored Nothing.
      If value.Length > 50 Then
        Throw New ArgumentException("LansatoReport rptCategoryName exceeds maximum field length of 50 chars")
      Else
        m_rptCategoryName = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rptTooltip")> _
  Public Property Tooltip() As String
    Get
      Return m_rptTooltip
    End Get
    Set(ByVal value As String)
      ' Tooltips may be up to 255 characters, and the 256th throws. A null value fails on Length
      ' before the check.
      If value.Length > 255 Then
        Throw New ArgumentException("LansatoReport rptTooltip exceeds maximum field length of 255 chars")
      Else
        m_rptTooltip = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rptListOrder")> _
  Public Property ListOrder() As Integer
    Get
      Return m_rptListOrder
    End Get
    Set(ByVal value As Integer)
      m_rptListOrder = value
    End Set
  End Property

  ''' <summary>
  ''' The private constructor starts this with a random value from GenerateReportID. A deserialized
  ''' rptReportNumber element replaces it, and if the element is absent the random number remains.
  ''' </summary>
  <Xml.Serialization.XmlElement(ElementName:="rptReportNumber")> _
  Public Property ReportNumber() As Integer
    Get
      Return m_rptReportNumber
    End Get
    Set(ByVal value As Integer)
      m_rptReportNumber = value
    End Set
  End Property

  ''' <summary>
  ''' Unlike the name fields, this setter and DisplayIconData's have no length or null check, so any
  ''' string, including Nothing, is stored as given.
  ''' </summary>
  <Xml.Serialization.XmlElement(ElementName:="rptReportData")> _
  Public Property ReportData() As String
    Get
      Return m_rptReportData
    End Get
    Set(ByVal value As String)
      m_rptReportData = value
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rptDisplayIconData")> _
  Public Property DisplayIconData() As String
    Get
      Return m_rptDisplayIconData
    End Get
    Set(ByVal value As String)
      m_rptDisplayIconData = value
    End Set
  End Property

  ''' <summary>
  ''' The setter swaps the reference. Code still holding the previous collection keeps editing an
  ''' object the report no longer uses.
  ''' </summary>
  <Xml.Serialization.XmlElement(ElementName:="SelectionCriteria")> _
  Public Property SelectionCriteria() As Collection(Of LansatoReportSelection)
    Get
      Return m_SelectionCriteria
    End Get
    Set(ByVal value As Collection(Of LansatoReportSelection))
      m_SelectionCriteria = value
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="SortOrder")> _
  Public Property SortOrder() As Collection(Of LansatoReportSortOrder)
    Get
      Return m_SortOrder
    End Get
    Set(ByVal value As Collection(Of LansatoReportSortOrder))
      m_SortOrder = value
    End Set
  End Property

  ''' <summary>
  ''' Gives a report with a random number, empty collections and the String.Empty field defaults. It
  ''' is the only construction path that does not take an explicit number.
  ''' </summary>
  Private Sub New()
    'Serialization requires parameterless constructor
    With Me
      .m_rptReportNumber = GenerateReportID()
      .m_SelectionCriteria = New Collection(Of LansatoReportSelection)
      .m_SortOrder = New Collection(Of LansatoReportSortOrder)

    End With
  End Sub

  ''' <summary>
  ''' Used when only sort orders are known. The four string fields become Nothing, overriding their
  ''' String.Empty initializers, listOrder becomes 0, and selections start empty.
  ''' </summary>
  Public Sub New(ByVal reportNumber As Integer, ByVal sortOrders As Collection(Of LansatoReportSortOrder))
    Me.New(reportNumber, Nothing, Nothing, Nothing, 0, Nothing, Nothing, New Collection(Of LansatoReportSelection), sortOrders)
  End Sub

  ''' <summary>
  ''' The selection-only counterpart of the sort-order overload: the same Nothing strings and zero
  ''' list order, with a new empty sort collection.
  ''' </summary>
  Public Sub New(ByVal reportNumber As Integer, ByVal selectionCriterias As Collection(Of LansatoReportSelection))
    Me.New(reportNumber, Nothing, Nothing, Nothing, 0, Nothing, Nothing, selectionCriterias, New Collection(Of LansatoReportSortOrder))

  End Sub

  ''' <summary>
  ''' The scalar overload. Both collections are created empty here, so Add can be called on them at
  ''' once.
  ''' </summary>
  Public Sub New(ByVal reportNumber As Integer, ByVal reportDisplayName As String, ByVal categoryName As String, ByVal toolTip As String, ByVal listOrder As Integer, ByVal reportData As String, ByVal displayIconData As String)
    Me.New(reportNumber, reportDisplayName, categoryName, toolTip, listOrder, reportData, displayIconData, New Collection(Of LansatoReportSelection), New Collection(Of LansatoReportSortOrder))
  End Sub

  ''' <summary>
  ''' This is the constructor every other public overload ends in. Assigning the fields directly
  ''' skips the setter limits, so a 60-character display name is accepted here although the property
  ''' would throw.
  ''' </summary>
  Public Sub New(ByVal reportNumber As Integer, ByVal reportDisplayName As String, ByVal categoryName As String, ByVal toolTip As String, ByVal listOrder As Integer,
                 ByVal reportData As String, ByVal displayIconData As String, ByVal selectionCriterias As Collection(Of LansatoReportSelection),
                 ByVal sortOrders As Collection(Of LansatoReportSortOrder))

    With Me
      .m_rptCategoryName = categoryName
      .m_rptDisplayIconData = displayIconData
      .m_rptListOrder = listOrder
      .m_rptReportData = reportData
      .m_rptReportDisplayName = reportDisplayName
      .m_rptReportNumber = reportNumber
      .m_rptTooltip = toolTip
      ' The caller's collection instances are stored by reference, not copied. Later changes made
      ' through either the caller's variable or the property are visible to both.
      .m_SelectionCriteria = selectionCriterias
      .m_SortOrder = sortOrders
    End With
  End Sub

  ''' <summary>
  ''' A fresh Random is made on each call, and nothing checks the result against numbers already
  ''' given to other reports.
  ''' </summary>
  Public Shared Function GenerateReportID() As Integer
    Dim r As New Random
    ' The upper bound of Next is exclusive, so the result runs from 10000 through 2147483646.
    Return r.Next(10000, Integer.MaxValue)
  End Function

End Class


''' <summary>
''' Describes one selection control on a report: a label, a data type code of at most five
''' characters, a field name, and SQL text with its database and options.
''' </summary>
Public Class LansatoReportSelection
  Private m_rpsSelectionDisplayName As String = String.Empty
  Private m_rpsListOrder As Integer
  Private m_rpsFieldName As String = String.Empty
  Private m_rpsDataType As String = String.Empty
  Private m_rpsControlSQL As String = String.Empty
  Private m_rpsControlSqlDatabase As String = String.Empty
  Private m_rpsControlSQLOptions As String = String.Empty

  <Xml.Serialization.XmlElement(ElementName:="rpsSelectionDisplayName")> _
  Public Property rpsSelectionDisplayName() As String
    Get
      Return m_rpsSelectionDisplayName
    End Get
    Set(ByVal value As String)
      ' The inclusive 50-character rule applies here. The message text names LansatoReport even
      ' though it is thrown from this class.
      If value.Length > 50 Then
        Throw New ArgumentException("LansatoReport rpsSelectionDisplayName exceeds maximum field length of 50 chars")
      Else
        m_rpsSelectionDisplayName = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpsListOrder")> _
  Public Property rpsListOrder() As Integer
    Get
      Return m_rpsListOrder
    End Get
    Set(ByVal value As Integer)
      m_rpsListOrder = value
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpsFieldName")> _
  Public Property rpsFieldName() As String
    Get
      Return m_rpsFieldName
    End Get
    Set(ByVal value As String)
      If value.Length > 50 Then
        Throw New ArgumentException("LansatoReport rpsFieldName exceeds maximum field length of 50 chars")
      Else
        m_rpsFieldName = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpsDataType")> _
  Public Property rpsDataType() As String
    Get
      Return m_rpsDataType
    End Get
    Set(ByVal value As String)
      ' The data type is the tightest limit in the file: "12345" is accepted and "123456" throws.
      If value.Length > 5 Then
        Throw New ArgumentException("LansatoReport rpsDataType exceeds maximum field length of 5 chars")
      Else
        m_rpsDataType = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpsControlSQL")> _
  Public Property rpsControlSQL() As String
    Get
      Return m_rpsControlSQL
    End Get
    Set(ByVal value As String)
      ' SQL text is capped at 255 characters, and rpsControlSQLOptions below uses the same cap.
      If value.Length > 255 Then
        Throw New ArgumentException("LansatoReport rpsControlSQL exceeds maximum field length of 255 chars")
      Else
        m_rpsControlSQL = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpsControlSqlDatabase")> _
  Public Property rpsControlSqlDatabase() As String
    Get
      Return m_rpsControlSqlDatabase
    End Get
    Set(ByVal value As String)
      If value.Length > 50 Then
        Throw New ArgumentException("LansatoReport rpsControlSqlDatabase exceeds maximum field length of 50 chars")
      Else
        m_rpsControlSqlDatabase = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpsControlSQLOptions")> _
  Public Property rpsControlSQLOptions() As String
    Get
      Return m_rpsControlSQLOptions
    End Get
    Set(ByVal value As String)
      If value.Length > 255 Then
        Throw New ArgumentException("LansatoReport rpsControlSQLOptions exceeds maximum field length of 255 chars")
      Else
        m_rpsControlSQLOptions = value
      End If
    End Set
  End Property

  Private Sub New()
    'Serialization requires parameterless constructor
  End Sub

  ''' <summary>
  ''' The parameter names differ from the properties: controlDisplayLabel fills
  ''' rpsSelectionDisplayName and controlType fills rpsDataType. No length limits are applied on
  ''' this path.
  ''' </summary>
  Public Sub New(ByVal controlDisplayLabel As String, ByVal controlType As String, ByVal listOrder As Integer, _
                 ByVal fieldName As String, ByVal controlSQL As String, ByVal controlSqlDatabase As String, ByVal controlSQLOptions As String)
    With Me
      .m_rpsControlSQL = controlSQL
      .m_rpsControlSqlDatabase = controlSqlDatabase
      .m_rpsControlSQLOptions = controlSQLOptions
      .m_rpsDataType = controlType
      .m_rpsFieldName = fieldName
      .m_rpsListOrder = listOrder
      .m_rpsSelectionDisplayName = controlDisplayLabel
    End With
  End Sub
  ''' <summary>
  ''' Lists the fields alphabetically rather than in declaration order, each as name:[value] plus a
  ''' trailing space. A list order of 3 gives "rpsListOrder:[3] " and a Nothing field gives empty
  ''' brackets. Any exception falls back to the base type name.
  ''' </summary>
  Public Overrides Function ToString() As String
    Try
      Dim vr_result As New Text.StringBuilder
      vr_result.AppendFormat("rpsControlSQL:[{0}] ", m_rpsControlSQL)
      vr_result.AppendFormat("rpsControlSqlDatabase:[{0}] ", m_rpsControlSqlDatabase)
      vr_result.AppendFormat("rpsControlSQLOptions:[{0}] ", m_rpsControlSQLOptions)
      vr_result.AppendFormat("rpsDataType:[{0}] ", m_rpsDataType)
      vr_result.AppendFormat("rpsFieldName:[{0}] ", m_rpsFieldName)
      vr_result.AppendFormat("rpsListOrder:[{0}] ", m_rpsListOrder)
      vr_result.AppendFormat("rpsSelectionDisplayName:[{0}] ", m_rpsSelectionDisplayName)
      Return vr_result.ToString
    Catch
      Return MyBase.ToString
    End Try
  End Function
End Class

''' <summary>
''' One sort entry: a field index and name, an integer sort order and a list position. This class
''' does not interpret what the sort order number means.
''' </summary>
Public Class LansatoReportSortOrder

  Private m_rpoFieldIndex As Integer
  Private m_rpoFieldName As String = String.Empty
  Private m_rpoSortOrder As Integer
  Private m_rpoListOrder As Integer

  <Xml.Serialization.XmlElement(ElementName:="rpoFieldIndex")> _
  Public Property rpoFieldIndex() As Integer
    Get
      Return m_rpoFieldIndex
    End Get
    Set(ByVal value As Integer)
      m_rpoFieldIndex = value
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpoFieldName")> _
  Public Property rpoFieldName() As String
    Get
      Return m_rpoFieldName
    End Get
    Set(ByVal value As String)
      ' Only the field name is length-checked in this class: at most 50 characters, inclusive. The
      ' integer properties take any value.
      If value.Length > 50 Then
        Throw New ArgumentException("LansatoReport rpoFieldName exceeds maximum field length of 50 chars")
      Else
        m_rpoFieldName = value
      End If
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpoSortOrder")> _
  Public Property rpoSortOrder() As Integer
    Get
      Return m_rpoSortOrder
    End Get
    Set(ByVal value As Integer)
      m_rpoSortOrder = value
    End Set
  End Property

  <Xml.Serialization.XmlElement(ElementName:="rpoListOrder")> _
  Public Property rpoListOrder() As Integer
    Get
      Return m_rpoListOrder
    End Get
    Set(ByVal value As Integer)
      m_rpoListOrder = value
    End Set
  End Property

  Private Sub New()
    'Serialization requires parameterless constructor
  End Sub

  ''' <summary>
  ''' The parameters are assigned directly in a different order from their declaration, with no
  ''' check on fieldName length or null.
  ''' </summary>
  Public Sub New(ByVal fieldIndex As Integer, ByVal fieldName As String, ByVal sortOrder As Integer, ByVal listOrder As Integer)
    With Me
      .m_rpoFieldIndex = fieldIndex
      .m_rpoFieldName = fieldName
      .m_rpoListOrder = listOrder
      .m_rpoSortOrder = sortOrder
    End With
  End Sub


  ''' <summary>
  ''' Uses the same name:[value] layout with a trailing space as the selection class, in declaration
  ''' order.
  ''' </summary>
  Public Overrides Function ToString() As String
    Try
      Dim vr_result As New Text.StringBuilder
      vr_result.AppendFormat("rpoFieldIndex:[{0}] ", m_rpoFieldIndex)
      vr_result.AppendFormat("rpoFieldName:[{0}] ", m_rpoFieldName)
      vr_result.AppendFormat("rpoSortOrder:[{0}] ", m_rpoSortOrder)
      vr_result.AppendFormat("rpoListOrder:[{0}] ", m_rpoListOrder)
      Return vr_result.ToString
    Catch
      Return MyBase.ToString
    End Try
  End Function

End Class

''' <summary>
''' Report-wide defaults with no validation. Offsets are bare integers, times are unparsed strings,
''' and the format patterns are free text.
''' </summary>
<Serializable()> Public Class LansatoReportOverrides

    Private m_DateFromOffset As Integer = 0
    Private m_DateToOffset As Integer = 0
    ''' <summary>
    ''' The range ends are kept as text, so a value such as "25:00" is stored without complaint.
    ''' </summary>
    Private m_TimeFromOffset As String = "00:00:00"
    Private m_TimeToOffset As String = "23:59:59"
    ''' <summary>
    ''' All four patterns are read from the current thread culture when the object is constructed.
    ''' An instance made under one culture keeps those patterns after the culture changes.
    ''' </summary>
    Private m_LongDateFormat As String = System.Globalization.DateTimeFormatInfo.CurrentInfo.LongDatePattern
    Private m_LongTimeFormat As String = System.Globalization.DateTimeFormatInfo.CurrentInfo.LongTimePattern
    Private m_ShortDateFormat As String = System.Globalization.DateTimeFormatInfo.CurrentInfo.ShortDatePattern
    Private m_ShortTimeFormat As String = System.Globalization.DateTimeFormatInfo.CurrentInfo.ShortTimePattern

    ''' <summary>
    ''' The default of 1200 twips is five-sixths of an inch, since there are 1440 twips to an inch.
    ''' The property keeps the spelling ExcelColunmTwips.
    ''' </summary>
    Private m_ExcelColunmTwips As Integer = 1200

    Public Property DateFromOffset() As Integer
        Get
            Return m_DateFromOffset
        End Get
        Set(ByVal value As Integer)
            m_DateFromOffset = value
        End Set
    End Property

    Public Property DateToOffset() As Integer
        Get
            Return m_DateToOffset
        End Get
        Set(ByVal value As Integer)
            m_DateToOffset = value
        End Set
    End Property

    Public Property TimeFromOffset() As String
        Get
            Return m_TimeFromOffset
        End Get
        Set(ByVal value As String)
            m_TimeFromOffset = value
        End Set
    End Property

    Public Property TimeToOffset() As String
        Get
            Return m_TimeToOffset
        End Get
        Set(ByVal value As String)
            m_TimeToOffset = value
        End Set
    End Property

    Public Property LongDateFormat() As String
        Get
            Return m_LongDateFormat
        End Get
        Set(ByVal value As String)
            m_LongDateFormat = value
        End Set
    End Property

    Public Property LongTimeFormat() As String
        Get
            Return m_LongTimeFormat
        End Get
        Set(ByVal value As String)
            m_LongTimeFormat = value
        End Set
    End Property

    Public Property ShortDateFormat() As String
        Get
            Return m_ShortDateFormat
        End Get
        Set(ByVal value As String)
            m_ShortDateFormat = value
        End Set
    End Property

    Public Property ShortTimeFormat() As String
        Get
            Return m_ShortTimeFormat
        End Get
        Set(ByVal value As String)
            m_ShortTimeFormat = value
        End Set
    End Property

    Public Property ExcelColunmTwips() As Integer
        Get
            Return m_ExcelColunmTwips
        End Get
        Set(ByVal value As Integer)
            m_ExcelColunmTwips = value
        End Set
    End Property

    ''' <summary>
    ''' Every default comes from the field initializers, including the culture-based formats.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Fields are listed alphabetically by name, each followed by a space. A default instance
    ''' begins "DateFromOffset:[0] DateToOffset:[0] ExcelColunmTwips:[1200] ".
    ''' </summary>
    Public Overrides Function ToString() As String
        Try
            Dim vr_result As New Text.StringBuilder
            vr_result.AppendFormat("DateFromOffset:[{0}] ", m_DateFromOffset)
            vr_result.AppendFormat("DateToOffset:[{0}] ", m_DateToOffset)
            vr_result.AppendFormat("ExcelColunmTwips:[{0}] ", m_ExcelColunmTwips)
            vr_result.AppendFormat("LongDateFormat:[{0}] ", m_LongDateFormat)
            vr_result.AppendFormat("LongTimeFormat:[{0}] ", m_LongTimeFormat)
            vr_result.AppendFormat("ShortDateFormat:[{0}] ", m_ShortDateFormat)
            vr_result.AppendFormat("ShortTimeFormat:[{0}] ", m_ShortTimeFormat)
            vr_result.AppendFormat("TimeFromOffset:[{0}] ", m_TimeFromOffset)
            vr_result.AppendFormat("TimeToOffset:[{0}] ", m_TimeToOffset)

            Return vr_result.ToString
        Catch
            Return MyBase.ToString
        End Try
    End Function

End Class
