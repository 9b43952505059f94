' Holds an export report definition (SQL clauses, columns, field formats, selection prompts,
' display settings and an icon) and stores it as XML, either in a file or in a database row keyed
' by report name. Saving serializes the whole object with XmlSerializer. Loading deserializes into
' a temporary instance and copies each property onto the current one, so callers keep the same
' reference. The constructor overloads choose the source: a name loads from the database, a
' FileInfo loads from a file, and no argument keeps the defaults. The column and formatted-field
' classes are serialized inside the report, while the result class holds only plain values.
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text
Imports System.Reflection

Public Class LansatoExportReport

#Region "Public Properties"

    Public Property Name As String
    Public Property FileSaveLocation As String = String.Empty
    Public Property IconData As String = String.Empty
    ''' <summary>
    ''' Only IconData is written to XML. This property decodes the base64 text again on every read
    ''' and returns a new Image each time. A null or empty IconData, or one equal to the literal
    ''' checked below, yields Nothing.
    ''' </summary>
    <XmlIgnore()>
    Public ReadOnly Property Icon As Drawing.Image
        Get
            If IconData IsNot Nothing AndAlso Not String.IsNullOrEmpty(IconData) AndAlso Not IconData.Equals("AA==") Then
                Dim Image As Drawing.Image = Drawing.Image.FromStream(New IO.MemoryStream(System.Convert.FromBase64String(IconData)), True)
                Return Image
            End If
            Return Nothing
        End Get
    End Property
    ''' <summary>
    ''' The collections start out non-null, but the load methods replace them with the deserialized
    ''' collections rather than merging into them.
    ''' </summary>
    Public Property SelectionPromptCriteria As Collection(Of LansatoReportSelection) = New Collection(Of LansatoReportSelection)
    Public Property DateFormat As String = "dd MMM yy HH:mm"
    Public Property ShowZeros As Boolean = True
    Public Property ColumnWidth As Double = 12
    Public Property FontSize As Double = 8
    Public Property HeaderFontSize As Double = 11
    Public Property SQLSelect As String = String.Empty
    Public Property SQLWhere As String = String.Empty
    Public Property SQLWhereEnglish As String = String.Empty
    Public Property SQLOrderBy As String = String.Empty
    Public Property FilterText As String = "Filter:"
    Public Property ToolTip As String = String.Empty
    Public Property ReportColumns As Collection(Of LansatoExportReportColumn) = New Collection(Of LansatoExportReportColumn)
    Public Property FormattedFields As Collection(Of LansatoExportReportFormattedField) = New Collection(Of LansatoExportReportFormattedField)

#End Region

#Region "Constructors"

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Any failure inside LoadFromDatabase is logged and swallowed, so a missing row or a database
    ''' error leaves this instance with its default values.
    ''' </summary>
    Public Sub New(ByVal reportName As String)
        Me.LoadFromDatabase(reportName)
    End Sub

    ''' <summary>
    ''' The Boolean result of LoadFromFile is discarded here, so a failed load can only be seen in
    ''' the log and in the unchanged defaults.
    ''' </summary>
    Public Sub New(ByVal reportPath As System.IO.FileInfo)
        Me.LoadFromFile(reportPath)
    End Sub

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' A null or empty path throws before the Try. Every later failure is logged and reported as
    ''' False. FileMode.Create overwrites any existing file.
    ''' </summary>
    Public Function SaveToFile(ByVal reportsFileFullName As String) As Boolean
        If String.IsNullOrEmpty(reportsFileFullName) Then
            Throw New ArgumentException("LansatoExportReport LoadFromFile file name cannot be empty", "reportsFileFullName")
        End If
        Try
            LogMessage("Saving reports to file [{1}] ({0})", New Object() {MethodBase.GetCurrentMethod().Name.ToString(), reportsFileFullName})
            Dim ReportFileInfo As New IO.FileInfo(reportsFileFullName)
            ' The directory is checked only when the file is absent, because an existing file
            ' implies its directory already exists.
            If Not ReportFileInfo.Exists Then
                If Not ReportFileInfo.Directory.Exists Then
                    LogMessage("Directory [{1}] does not exist so it will be created ({0})", New Object() {MethodBase.GetCurrentMethod().Name.ToString(), ReportFileInfo.Directory.ToString()})
                    ReportFileInfo.Directory.Create()
                End If
            End If
            Dim ReportSerializer As New XmlSerializer(Me.GetType)
            Using ReportFileStream As New IO.FileStream(ReportFileInfo.FullName, FileMode.Create)
                ReportSerializer.Serialize(ReportFileStream, Me)
            End Using
            LogMessage("Reports saved to file ({0})", New Object() {MethodBase.GetCurrentMethod().Name.ToString()})
            Return True
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Works as an upsert keyed on type id 2 plus Name. With no matching row it inserts one,
    ''' otherwise it updates every matching row. Unlike the load methods, errors are logged and then
    ''' rethrown to the caller.
    ''' </summary>
    Public Sub SaveToDatabase()
        Try
            Using NewDispatcherTA As New DispatcherDSTableAdapters.LorrinixObjectsTableAdapter
                NewDispatcherTA.Connection = DispatcherConn
                Dim NewDispatcherDT As New DispatcherDS.LorrinixObjectsDataTable
                ' The XML text is turned into bytes with Encoding.Default. LoadFromDatabase
                ' decodes with the same encoding, so the two must be changed together.
                Dim NewDispatcherByteData() As Byte = System.Text.Encoding.Default.GetBytes(Me.SerializeToXmlString())
                NewDispatcherTA.FillByTypeIdName(NewDispatcherDT, 2, Me.Name)
                Select Case CInt(NewDispatcherDT.Rows.Count)
                    Case 0
                        NewDispatcherTA.Insert(2, Me.Name, NewDispatcherByteData)
                    Case Else
                        NewDispatcherTA.UpdateByTypeIdName(NewDispatcherByteData, 2, Me.Name)
                End Select
            End Using
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only the first row returned for type id 2 and reportName is used. With zero rows the
    ''' instance stays as it was, and exceptions are logged but not rethrown.
    ''' </summary>
    Public Sub LoadFromDatabase(ByVal reportName As String)
        Try
            Using NewDispatcherTA As New DispatcherDSTableAdapters.LorrinixObjectsTableAdapter
                NewDispatcherTA.Connection = DispatcherConn
                Dim NewDispatcherDT As New DispatcherDS.LorrinixObjectsDataTable
                NewDispatcherTA.FillByTypeIdName(NewDispatcherDT, 2, reportName)
                If NewDispatcherDT.Rows.Count > 0 Then
                    Dim NewDispatcherDR As DispatcherDS.LorrinixObjectsRow = NewDispatcherDT.Rows.Item(0)
                    Dim TempExportReport As LansatoExportReport = DeserializeFromXmlString(System.Text.Encoding.Default.GetString(NewDispatcherDR.objData))
                    ' Every serializable property must be listed here. A new property left out of
                    ' this copy would be saved but silently dropped on load. Name is also
                    ' overwritten with the stored value.
                    With Me
                        .ColumnWidth = TempExportReport.ColumnWidth
                        .DateFormat = TempExportReport.DateFormat
                        .FontSize = TempExportReport.FontSize
                        .FormattedFields = TempExportReport.FormattedFields
                        .HeaderFontSize = TempExportReport.HeaderFontSize
                        .IconData = TempExportReport.IconData
                        .Name = TempExportReport.Name
                        .ReportColumns = TempExportReport.ReportColumns
                        .SelectionPromptCriteria = TempExportReport.SelectionPromptCriteria
                        .ShowZeros = TempExportReport.ShowZeros
                        .SQLOrderBy = TempExportReport.SQLOrderBy
                        .SQLSelect = TempExportReport.SQLSelect
                        .SQLWhere = TempExportReport.SQLWhere
                        .SQLWhereEnglish = TempExportReport.SQLWhereEnglish
                        .FileSaveLocation = TempExportReport.FileSaveLocation
                        .ToolTip = TempExportReport.ToolTip
                        .FilterText = TempExportReport.FilterText
                    End With
                End If
            End Using
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Produces indented XML with no declaration. SaveToDatabase stores this string.
    ''' </summary>
    Public Function SerializeToXmlString() As String
        Dim XmlOutput As New StringBuilder
        ' A plain StringWriter reports UTF-16. The nested subclass reports UTF-8 without a byte
        ' order mark instead.
        Dim StringWriter As New StringWriterUtf8(XmlOutput)
        Dim Settings As New System.Xml.XmlWriterSettings With {.OmitXmlDeclaration = True, .Indent = True}
        Using XmlWriter As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(StringWriter, Settings)
            Dim Serializer As New XmlSerializer(Me.GetType)
            ' Passes an explicit namespace set, with an empty prefix for the default namespace, in
            ' place of the serializer's default declarations.
            Dim Namespaces As New XmlSerializerNamespaces
            Namespaces.Add("", "http://www.config-schema.example/dgconfig.xsd")
            Serializer.Serialize(XmlWriter, Me, Namespaces)
        End Using
        Return XmlOutput.ToString()
    End Function

    ''' <summary>
    ''' Returns a new instance and leaves this one untouched. The serializer is built for the
    ''' runtime type of this instance. Because DTD processing is prohibited, input containing a
    ''' DOCTYPE raises an exception to the caller.
    ''' </summary>
    Public Function DeserializeFromXmlString(ByVal xmlString As String) As LansatoExportReport
        Dim Serializer As New XmlSerializer(Me.GetType)
        Using xmlStringReader As TextReader = New StringReader(xmlString)
            Return CType(Serializer.Deserialize(New System.Xml.XmlTextReader(xmlStringReader) With {.DtdProcessing = System.Xml.DtdProcessing.Prohibit}), LansatoExportReport)
        End Using
    End Function

    ''' <summary>
    ''' Returns False when the argument is Nothing, when the file does not exist, or when reading or
    ''' deserializing fails. It returns True only after every property has been copied.
    ''' </summary>
    Public Function LoadFromFile(ByVal reportFileInfo As IO.FileInfo) As Boolean
        If reportFileInfo Is Nothing Then
            LogMessage("Report file info is empty (" + MethodBase.GetCurrentMethod.Name.ToString + ")", LogSeverity.Critical)
            Return False
        End If
        Try
            Dim TemporaryBool As Boolean
            ' This placeholder instance is replaced by the deserialized object before any property
            ' is read from it.
            Dim TemporaryRpt As New LansatoExportReport
            If reportFileInfo.Exists Then
                LogMessage("Loading report file name [{1}] ({0})", New Object() {MethodBase.GetCurrentMethod.Name.ToString, reportFileInfo.FullName})
                Using ReportFileStream As New StreamReader(reportFileInfo.FullName)
                    ' The inner Catch returns False from inside the Using block, and the reader is
                    ' still disposed on that exit.
                    Try
                        Dim TemporaryReportSerializer As New XmlSerializer(Me.GetType)
                        TemporaryRpt = CType(TemporaryReportSerializer.Deserialize(ReportFileStream), LansatoExportReport)
                        With Me
                            .ColumnWidth = TemporaryRpt.ColumnWidth
                            .DateFormat = TemporaryRpt.DateFormat
                            .FontSize = TemporaryRpt.FontSize
                            .FormattedFields = TemporaryRpt.FormattedFields
                            .HeaderFontSize = TemporaryRpt.HeaderFontSize
                            .IconData = TemporaryRpt.IconData
                            .Name = TemporaryRpt.Name
                            .ReportColumns = TemporaryRpt.ReportColumns
                            .SelectionPromptCriteria = TemporaryRpt.SelectionPromptCriteria
                            .ShowZeros = TemporaryRpt.ShowZeros
                            .SQLOrderBy = TemporaryRpt.SQLOrderBy
                            .SQLSelect = TemporaryRpt.SQLSelect
                            .SQLWhere = TemporaryRpt.SQLWhere
                            .SQLWhereEnglish = TemporaryRpt.SQLWhereEnglish
                            .FileSaveLocation = TemporaryRpt.FileSaveLocation
                            .ToolTip = TemporaryRpt.ToolTip
                            .FilterText = TemporaryRpt.FilterText
                        End With
                    Catch ex As Exception
                        LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
                        Return False
                    End Try
                End Using
                LogMessage("Loaded report from file ({0})", New Object() {MethodBase.GetCurrentMethod.Name.ToString})
                TemporaryBool = True
            Else
                LogMessage("Report file name [" + reportFileInfo.FullName + "] does not exist (" + MethodBase.GetCurrentMethod.Name.ToString + ")", LogSeverity.Critical)
                TemporaryBool = False
            End If
            Return TemporaryBool
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ImageConverter converts the loaded image to a byte array, which is stored as base64 so the
    ''' icon travels inside the XML. A missing file clears IconData. If an exception occurs,
    ''' including one from a Nothing argument, it is logged and IconData keeps its previous value.
    ''' </summary>
    Public Sub LoadIconData(ByVal imageFileInfo As IO.FileInfo)
        Try
            If imageFileInfo.Exists Then
                ' The Using block releases the file lock taken by Image.FromFile once the bytes
                ' have been extracted.
                Using TemporaryImage As Drawing.Image = Drawing.Image.FromFile(imageFileInfo.FullName)
                    Dim TemporaryConverter As New Drawing.ImageConverter
                    Dim TemporaryData As Byte() = CType(TemporaryConverter.ConvertTo(TemporaryImage, GetType(Byte())), Byte())
                    If TemporaryData IsNot Nothing Then
                        Me.IconData = System.Convert.ToBase64String(TemporaryData)
                    Else
                        Me.IconData = String.Empty
                    End If
                End Using
            Else
                Me.IconData = String.Empty
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the report name, for example when reports are listed by display text. It returns
    ''' Nothing if Name was never set.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.Name
    End Function

#End Region

#Region " StringWriterUTF8 Class "

    ''' <summary>
    ''' Lets the XmlWriter created in SerializeToXmlString see UTF-8 as the target encoding while
    ''' the text itself still builds up in the StringBuilder.
    ''' </summary>
    Private Class StringWriterUtf8
        Inherits StringWriter

        Private utf8EncodingWithNoByteOrderMark As Encoding

        Public Sub New(ByVal sb As StringBuilder)
            MyBase.New(sb)
            utf8EncodingWithNoByteOrderMark = New UTF8Encoding(False)
        End Sub

        Public Overrides ReadOnly Property Encoding() As Encoding
            Get
                Return utf8EncodingWithNoByteOrderMark
            End Get
        End Property

    End Class

#End Region

End Class

''' <summary>
''' Describes one output column. The type is kept as its full name so it survives XML serialization.
''' </summary>
Public Class LansatoExportReportColumn

#Region "Public Properties"

    Public Property FieldName As String
    Public Property DisplayName As String
    Public Property FieldTypeFullName As String

    ''' <summary>
    ''' The getter resolves FieldTypeFullName with Type.GetType, which without an assembly name
    ''' finds only core-library types or types in the calling assembly, and otherwise returns
    ''' Nothing. For example, setting GetType(Decimal) stores "System.Decimal". A Nothing value in
    ''' the setter throws a NullReferenceException.
    ''' </summary>
    <XmlIgnore()> Public Property FieldType As Type
        Get
            Return Type.GetType(Me.FieldTypeFullName)
        End Get
        Set(value As Type)
            Me.FieldTypeFullName = value.FullName
        End Set
    End Property

#End Region

#Region "Constructors"

    Public Sub New()
        ' Parameterless constructor required for xml serialization.
    End Sub

    Public Sub New(ByVal fieldName As String, ByVal displayName As String, ByVal fieldType As Type)
        Me.FieldName = fieldName
        Me.DisplayName = displayName
        Me.FieldType = fieldType
    End Sub

#End Region

End Class

''' <summary>
''' Pairs a field name with a format string. The constructor maps fieldName to Name and formatType
''' to Format.
''' </summary>
Public Class LansatoExportReportFormattedField

#Region "Public Properties"

    Public Property Name As String
    Public Property Format As String

#End Region

#Region "Constructors"

    Public Sub New()
        ' Parameterless constructor required for xml serialization.
    End Sub

    Public Sub New(ByVal fieldName As String, ByVal formatType As String)
        Me.Name = fieldName
        Me.Format = formatType
    End Sub

#End Region

End Class

''' <summary>
''' Plain holder for the outcome of one report run. Its strings start out empty and RecordCount
''' starts at zero.
''' </summary>
Public Class LansatoExportReportResult

#Region "Public Properties"

    Public Property ReportName As String = String.Empty
    Public Property Result As String = String.Empty
    Public Property [Error] As String = String.Empty
    Public Property FilePath As String = String.Empty
    Public Property RecordCount As Integer
    Public Property TimeElapsed As String = String.Empty

#End Region

End Class
