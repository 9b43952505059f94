' Holds a collection of report definitions and a set of report overrides, and moves them between
' memory, an XML file and database tables. The file path serializes the whole object with
' XmlSerializer: loading deserializes into a fresh instance and swaps its reports and overrides in
' only after that succeeds. The parameterless load and save overloads wrap the path-taking ones
' with Windows Forms file dialogs. The database path fills the report list first, then runs
' per-report queries for selection criteria and sort order, then reads overrides. Saving writes
' each report row and then replaces its criteria and sort rows by delete-then-insert.
Option Explicit On
Imports System
Imports System.Xml.Serialization
Imports System.IO
Imports System.Collections.ObjectModel

''' <summary>Lorrinix Reports collection loads and saves a list of all Lorrinix Reports</summary>
''' <remarks>Reports are created seperately and can be loaded from XML file or from Database</remarks>
<Serializable()> _
Public Class LansatoReports
    ''' <summary>Filter used when searching / saving to file</summary>
    Private Const File_Format As String = "Lorrinix XML File|*.ixml"

    ''' <summary>Collection holding all Innovareports</summary>
    Private m_Reports As New Collection(Of LansatoReport)
    ''' <summary>Accessor to returns all Innovareports</summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Reports() As Collection(Of LansatoReport)
        Get
            ' Returns the live collection rather than a copy, so reports a caller adds here are
            ' the ones SaveToFile and SaveToDatabase write. LoadFromFile replaces the whole
            ' collection instance, so a reference taken before a file load still points at the old
            ' list. XmlSerializer fills this read-only collection property through the getter when
            ' deserializing.
            Return m_Reports
        End Get
    End Property

    ''' <summary>
    ''' LoadOverrides changes this object in place, while LoadFromFile and the setter replace it.
    ''' SaveOverridesToDatabase writes nine of its values as name/value rows.
    ''' </summary>
    Private m_ReportOverrides As New LansatoReportOverrides
    Public Property ReportOverrides() As LansatoReportOverrides
        Get
            ' Being public and read/write, this property is written to and read from the XML file
            ' along with Reports.
            Return m_ReportOverrides
        End Get
        Set(ByVal value As LansatoReportOverrides)
            ' The value is stored as given and not checked, so a caller can set Nothing. The With
            ' blocks in LoadOverrides and SaveOverridesToDatabase would then fail, and each
            ' catches and logs that exception.
            m_ReportOverrides = value
        End Set
    End Property

    ''' <summary>Holds the filename that the reports were loaded or last saved into</summary>
    Private m_FileName As String = String.Empty
    ''' <summary>Returns the filename that the reports were loaded or last save into.</summary>
    Public ReadOnly Property Filename() As String
        Get
            ' The file name has no setter, so XmlSerializer leaves it out of the file. It is set
            ' only by a successful LoadFromFile or by the dialog branch of SaveToFile();
            ' SaveToFile(name) on its own does not change it.
            Return m_FileName
        End Get
    End Property

    ''' <summary>Loads all Lorrinix Reports from a file. First a file can be chosen</summary>
    ''' <returns>Returns True if successful, False otherwise</returns>
    ''' <remarks></remarks>
    Public Function LoadFromFile() As Boolean
        ' The dialog is disposed by the Using block on every path out, including the early Return
        ' inside it.
        Using openReportFile As New OpenFileDialog
            ' File_Format is in the "description|pattern" form that the dialog Filter property
            ' needs, so only *.ixml files are listed by default.
            openReportFile.Filter = File_Format
            If openReportFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Choosing a file hands off to the path overload, which does all the logging and
                ' sets m_FileName. Cancel or close returns False with nothing logged.
                Return LoadFromFile(openReportFile.FileName)
            End If
            Return False
        End Using
    End Function

    ''' <summary>Loads all Lorrinix Reports from a file</summary>
    ''' <returns>Returns True if successful, False otherwise</returns>
    ''' <remarks></remarks>
    Public Function LoadFromFile(ByVal reportsFileFullName As String) As Boolean
        If String.IsNullOrEmpty(reportsFileFullName) Then
            ' A missing name is logged as Critical and reported as False rather than thrown.
            ' SaveToFile(name) handles the same case by throwing ArgumentException.
            LogMessage("Report file name is empty (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
            Return False
        End If

        Try
            ' The file is deserialized into a separate instance. If reading or parsing fails part
            ' way, this object's reports and overrides are left untouched.
            Dim loadedReports As New LansatoReports
            Dim reportsFile As New System.IO.FileInfo(reportsFileFullName)
            ' A path to a file that does not exist is logged as Critical and returns False without
            ' opening anything.
            If reportsFile.Exists Then

                ' The message uses numbered placeholders: {0} is filled with the method name and
                ' {1} with the path. The later messages follow the same pattern.
                LogMessage("Loading report file name [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, reportsFileFullName)
                Using reportsFileStream As New StreamReader(reportsFile.FullName)
                    Try
                        ' The serializer is built from the runtime type, so the XML root must
                        ' match the type of the object doing the loading.
                        Dim LansatoReportsSerializer As New System.Xml.Serialization.XmlSerializer(Me.GetType)
                        ' The Return False inside this inner Catch still passes through the Using
                        ' block, so the reader is closed. The inner Catch keeps parse errors from
                        ' reaching the outer one; both log and return False.
                        loadedReports = CType(LansatoReportsSerializer.Deserialize(reportsFileStream), LansatoReports)
                        ' The file name is recorded only after deserialization succeeds, so a
                        ' failed load keeps the previous name.
                        m_FileName = reportsFileFullName
                    Catch ex As System.Exception
                        LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
                        Return False
                    End Try
                End Using
                ' Only the collection and the overrides are taken from the loaded copy. The
                ' freshly created instance's own m_FileName is empty, so the name set on Me above
                ' is kept.
                With Me
                    .m_Reports = loadedReports.m_Reports
                    .m_ReportOverrides = loadedReports.m_ReportOverrides
                End With
                ' The count comes from the loaded copy, which after the swap is the same
                ' collection this object now holds.
                LogMessage("Loaded [{1}] Reports from file ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, loadedReports.Reports.Count)
                Return True
            Else
                LogMessage("Report file name [" & reportsFileFullName & "] does not exist (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                Return False
            End If
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Saves Lorrinix Reports to a file</summary>
    ''' <returns>Returns True if succesful False otherwise</returns>
    ''' <remarks></remarks>
    Public Function SaveToFile() As Boolean
        Try
            ' m_FileName is empty until a file load succeeds or a dialog save succeeds, so the
            ' first save on a new or database-loaded object always prompts.
            If String.IsNullOrEmpty(m_FileName) Then
                ' If we have no filename we should prompt like first Save As
                Using saveReportFile As New SaveFileDialog
                    saveReportFile.Filter = File_Format
                    If saveReportFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' The chosen path is passed to the path overload, which does not record
                        ' it. The name is stored just below, and only when the write succeeded.
                        Dim mySavedOK As Boolean = SaveToFile(saveReportFile.FileName)
                        If mySavedOK = True Then
                            ' If Save As work we need to save this for next SaveToFile ( not display prompted again )
                            m_FileName = saveReportFile.FileName
                        End If
                        Return mySavedOK
                    End If
                    ' Cancelling the save dialog returns False with nothing written and nothing
                    ' logged.
                    Return False
                End Using
            End If

            ' The stored name is not empty at this point, so the path overload's ArgumentException
            ' cannot be raised from here. Its write failures come back as False.
            Return SaveToFile(m_FileName)
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try

    End Function

    ''' <summary>Saves Lorrinix Reports to a file</summary>
    ''' <returns>Returns True if succesful False otherwise</returns>
    ''' <remarks></remarks>
    Public Function SaveToFile(ByVal reportsFileFullName As String) As Boolean

        If String.IsNullOrEmpty(reportsFileFullName) Then
            ' This is thrown before the Try, so unlike every other failure in this method it
            ' reaches the caller instead of being logged and turned into False.
            Throw New System.ArgumentException("LansatoReports LoadFromFile file name cannot be empty", "reportsFileFullName")
        End If

        Try
            LogMessage("Saving reports to file [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, reportsFileFullName)
            Dim reportsFile As New System.IO.FileInfo(reportsFileFullName)

            ' The directory is checked only when the target file does not exist yet, since an
            ' existing file means its folder exists. Directory.Create also creates any missing
            ' parent folders.
            If Not reportsFile.Exists AndAlso Not reportsFile.Directory.Exists Then
                LogMessage("Directory [{1}] does not exist so it will be created ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, reportsFile.Directory.ToString)
                reportsFile.Directory.Create()
            End If

            ' Me.GetType gives the same root type that LoadFromFile expects, so a file written
            ' here reads back into the same class.
            Dim LansatoReportsSerializer As New System.Xml.Serialization.XmlSerializer(Me.GetType)
            ' FileMode.Create truncates an existing file. If Serialize throws part way, the file
            ' may be left holding only partial XML.
            Using reportsFileStream As New System.IO.FileStream(reportsFile.FullName, FileMode.Create)
                ' Public read/write properties are written, including Reports and ReportOverrides.
                ' Filename has no setter and is left out.
                LansatoReportsSerializer.Serialize(reportsFileStream, Me)
            End Using
            LogMessage("Reports saved to file ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            Return True
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try

    End Function

    ''' <summary> Loads all Lorrinix Reports from a database</summary>
    ''' <returns>Returns True if suceessful, False otherwise</returns>
    ''' <remarks>Will load any reports that have the rptDisplay column marked as True</remarks>
    Public Function LoadFromDatabase() As Boolean
        Try
            ' The list is emptied before the query. If the query throws, the method returns False
            ' with the collection empty or only partly refilled.
            Me.m_Reports.Clear()

            Using tblReports As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportsTableAdapter
                ' Each table adapter here is pointed at the shared ZenveraLibConn connection
                ' before use, rather than using its own.
                tblReports.Connection = ZenveraLibConn

                Dim tableReports As New Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportsDataTable
                tblReports.FillByDisplay(tableReports)
                For Each Report As Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportsRow In tableReports.Rows()
                    ' A row whose report data is null is skipped and logged instead of added. This
                    ' keeps every report in the collection holding report data, which
                    ' Convert.ToBase64String below and Convert.FromBase64String in SaveToDatabase
                    ' rely on.
                    If Not Report.IsrptReportNull Then
                        ' The binary report and icon columns are stored in memory as Base64
                        ' strings. A null icon becomes Nothing, which SaveToDatabase treats as "no
                        ' icon" through its IsNullOrEmpty check.
                        If Report.IsrptDisplayIconNull Then
                            m_Reports.Add(New LansatoReport(Report.rptReportNumber, _
                                                          Report.rptReportDisplayName, _
                                                          Report.rptCategoryName, _
                                                          Report.rptTooltip, _
                                                          Report.rptListOrder, _
                                                          Convert.ToBase64String(Report.rptReport), _
                                                          Nothing))
                        Else
                            m_Reports.Add(New LansatoReport(Report.rptReportNumber, _
                                                          Report.rptReportDisplayName, _
                                                          Report.rptCategoryName, _
                                                          Report.rptTooltip, _
                                                          Report.rptListOrder, _
                                                          Convert.ToBase64String(Report.rptReport), _
                                                          Convert.ToBase64String(Report.rptDisplayIcon)))
                        End If
                    Else
                        ' Skipped rows are only logged. They do not make the method return False.
                        LogMessage("Report data for Report ID [{1}] Name [{2}] was DBNull Report not loaded ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, Report.rptReportNumber, Report.rptReportDisplayName)
                    End If
                Next
            End Using

            ' These must run after the list is filled, because each one loops over m_Reports and
            ' runs one query per report. An exception in criteria or sort loading reaches the
            ' Catch below and returns False. LoadOverrides catches its own errors, so override
            ' problems never change the result.
            LoadSelectionCriteria()
            LoadSortOrder()
            LoadOverrides()

            Return True
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary> Loads all reports form the database with 
    '''           the IDs
    ''' </summary>
    Public Function LoadFromDatabase(ByVal inValues As String) As Boolean
        Try
            ' This overload loads only the listed report numbers. Like the parameterless one, it
            ' clears the current list before querying.
            Me.m_Reports.Clear()

            Using tblReports As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportsTableAdapter
                tblReports.Connection = ZenveraLibConn

                ' Only whole report numbers are placed into the filter
                Dim reportNumbers As New List(Of String)
                ' Each comma-separated item is trimmed and parsed as an invariant-culture Integer,
                ' then written back out. For example, " 12, 7 " becomes "12,7" and the filter
                ' "rptReportNumber IN (12,7)". An item such as "7a" or "1.5" throws
                ' FormatException, which the outer Catch turns into False, with the list already
                ' cleared.
                If Not String.IsNullOrEmpty(inValues) Then
                    For Each reportNumber As String In inValues.Split(","c)
                        reportNumbers.Add(Integer.Parse(reportNumber.Trim(), System.Globalization.CultureInfo.InvariantCulture).ToString(System.Globalization.CultureInfo.InvariantCulture))
                    Next
                End If

                Dim tableReports As New Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportsDataTable
                ' The filter text is assembled only from the re-formatted integers, so nothing
                ' from inValues reaches the clause except digits and an optional sign.
                tblReports.FillByWhere(tableReports, String.Format("rptReportNumber IN ({0})", String.Join(",", reportNumbers)))
                For Each Report As Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportsRow In tableReports.Rows()
                    ' Rows are handled exactly as in the parameterless overload: null report data
                    ' is skipped and logged, and a null icon becomes Nothing.
                    If Not Report.IsrptReportNull Then
                        If Report.IsrptDisplayIconNull Then
                            m_Reports.Add(New LansatoReport(Report.rptReportNumber, _
                                                          Report.rptReportDisplayName, _
                                                          Report.rptCategoryName, _
                                                          Report.rptTooltip, _
                                                          Report.rptListOrder, _
                                                          Convert.ToBase64String(Report.rptReport), _
                                                          Nothing))
                        Else
                            m_Reports.Add(New LansatoReport(Report.rptReportNumber, _
                                                          Report.rptReportDisplayName, _
                                                          Report.rptCategoryName, _
                                                          Report.rptTooltip, _
                                                          Report.rptListOrder, _
                                                          Convert.ToBase64String(Report.rptReport), _
                                                          Convert.ToBase64String(Report.rptDisplayIcon)))
                        End If
                    Else
                        LogMessage("Report data for Report ID [{1}] Name [{2}] was DBNull Report not loaded ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, Report.rptReportNumber, Report.rptReportDisplayName)
                    End If
                Next
            End Using

            ' Unlike the parameterless overload, this one does not call LoadOverrides, so
            ' m_ReportOverrides keeps whatever values it already had.
            LoadSelectionCriteria()
            LoadSortOrder()

            Return True
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Loads the criteria data for the reports from the database</summary>
    ''' <remarks></remarks>
    Private Sub LoadSelectionCriteria()
        ' Exceptions are not caught here, so a failure reaches the caller's Catch, and reports
        ' handled before the failure keep their new criteria. One FillByReportID query runs per
        ' report.
        Using tblReportSelection As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportSelectionTableAdapter
            tblReportSelection.Connection = ZenveraLibConn
            For Each Report As LansatoReport In m_Reports
                ' A new table is made per report so rows from one report's query do not build up
                ' into the next report's criteria.
                Dim tableReportSelection As New Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportSelectionDataTable
                tblReportSelection.FillByReportID(tableReportSelection, Report.ReportNumber)

                Dim selectionCriteria As New Collection(Of LansatoReportSelection)

                For Each Selection As Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportSelectionRow In tableReportSelection.Rows()
                    ' The constructor takes display name, data type, list order, field name, SQL,
                    ' database and options, in that order. UpdateReportSelection inserts the same
                    ' fields in a different order: display name, list order, field name, data
                    ' type.
                    Dim newSelection As New LansatoReportSelection(Selection.rpsSelectionDisplayName, _
                                                                    Selection.rpsDataType, _
                                                                    Selection.rpsListOrder, _
                                                                    Selection.rpsFieldName, _
                                                                    Selection.rpsControlSQL, _
                                                                    Selection.rpsControlSQLDatabase.ToString, _
                                                                    Selection.rpsControlSQLOptions)
                    LogMessage("Loading Report ID [{1}] Selection criteria {2} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, Report.ReportNumber, newSelection.ToString)
                    selectionCriteria.Add(newSelection)
                Next

                ' The report's criteria are replaced, not merged. A report with no selection rows
                ' ends up with an empty collection rather than Nothing.
                Report.SelectionCriteria = selectionCriteria
            Next
        End Using
    End Sub

    ''' <summary>Loads the sort order data for the reports from the database</summary>
    ''' <remarks></remarks>
    Private Sub LoadSortOrder()
        ' Works like LoadSelectionCriteria, one query per report with exceptions passed up, but
        ' for sort order rows.
        Using tblReportSortOrder As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportSortOrderTableAdapter
            tblReportSortOrder.Connection = ZenveraLibConn
            For Each Report As LansatoReport In m_Reports
                Dim tableReportSortOrder As New Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportSortOrderDataTable
                tblReportSortOrder.FillByReportID(tableReportSortOrder, Report.ReportNumber)

                Dim sortOrder As New Collection(Of LansatoReportSortOrder)

                For Each order As Lorrinix.dispatchGate.ZenveraLibDS.zenveraReportSortOrderRow In tableReportSortOrder.Rows()
                    ' The constructor argument order (field index, field name, sort order, list
                    ' order) matches the order UpdateReportSortOrder uses for Insert.
                    Dim newSortOrder As New LansatoReportSortOrder(order.rpoFieldIndex, _
                                                                    order.rpoFieldName, _
                                                                    order.rpoSortOrder, _
                                                                    order.rpoListOrder)
                    LogMessage("Loading Report ID [{1}] Sort Order criteria {2} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, Report.ReportNumber, newSortOrder.ToString)
                    sortOrder.Add(newSortOrder)
                Next

                ' As with criteria, the report's sort order is replaced by a fresh collection,
                ' which is empty when the report has no rows.
                Report.SortOrder = sortOrder
            Next
        End Using
    End Sub

    ''' <summary>Loads Lorrinix specific report overrides</summary>
    ''' <remarks></remarks>
    Private Sub LoadOverrides()
        ' The whole body is one Try that logs and swallows errors, so a bad override value never
        ' makes LoadFromDatabase fail. It does stop the remaining properties from being read.
        Try
            'Load the overrides from the database
            Using tblOverrides As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.LorrinixPropertiesTableAdapter
                Dim overRideTable As New Lorrinix.dispatchGate.ZenveraLibDS.LorrinixPropertiesDataTable
                tblOverrides.Connection = ZenveraLibConn
                tblOverrides.Fill(overRideTable)

                'Set the collection values accordingly
                With Me.m_ReportOverrides
                    ' This logs the overrides as they were before any database values are applied.
                    LogMessage("Loading Report Overrides : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .ToString)

                    ' Each override is a row keyed by ipsProperty, and only the first matching row
                    ' is used. A property with no row keeps its current in-memory value instead of
                    ' going back to a default.
                    Dim foundRows() As DataRow = overRideTable.Select("ipsProperty = 'DateFromOffset'")
                    If foundRows.Length > 0 Then
                        ' CInt converts the stored text. For example, "-1" gives -1, while text
                        ' like "abc" throws, ending the loop into the Catch and leaving this and
                        ' every later property unchanged.
                        .DateFromOffset = CInt(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : DateFromOffset:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .DateFromOffset)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'TimeFromOffset'")
                    If foundRows.Length > 0 Then
                        ' The time offsets are stored and read as strings, unlike the integer date
                        ' offsets.
                        .TimeFromOffset = CStr(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : TimeFromOffset:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .TimeFromOffset)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'DateToOffset'")
                    If foundRows.Length > 0 Then
                        .DateToOffset = CInt(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : DateToOffset:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .DateToOffset)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'TimeToOffset'")
                    If foundRows.Length > 0 Then
                        .TimeToOffset = CStr(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : TimeToOffset:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .TimeToOffset)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'LongDateFormat'")
                    If foundRows.Length > 0 Then
                        .LongDateFormat = CStr(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : LongDateFormat:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .LongDateFormat)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'LongTimeFormat'")
                    If foundRows.Length > 0 Then
                        .LongTimeFormat = CStr(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : LongTimeFormat:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .LongTimeFormat)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'ShortDateFormat'")
                    If foundRows.Length > 0 Then
                        .ShortDateFormat = CStr(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : ShortDateFormat:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .ShortDateFormat)
                    End If

                    foundRows = overRideTable.Select("ipsProperty = 'ShortTimeFormat'")
                    If foundRows.Length > 0 Then
                        .ShortTimeFormat = CStr(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : ShortTimeFormat:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .ShortTimeFormat)
                    End If

                    ' This name must match exactly, misspelling included, the name written by
                    ' SaveOverridesToDatabase and deleted by DeleteOverridesFromDatabase. Any new
                    ' override needs a matching entry in all three methods.
                    foundRows = overRideTable.Select("ipsProperty = 'ExcelColunmTwips'")
                    If foundRows.Length > 0 Then
                        .ExcelColunmTwips = CInt(foundRows(0).Item("ipsValue"))
                        LogMessage("Report override : ExcelColunmTwips:[{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .ExcelColunmTwips)
                    End If
                End With
            End Using
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>Saves Innovaareports into the database</summary>
    ''' <returns>Returns True if Succesful, False otherwise</returns>
    ''' <remarks></remarks>
    Public Function SaveToDatabase() As Boolean
        ' Defaults to asking before each overwrite of an existing report row.
        Return SaveToDatabase(False)
    End Function

    ''' <summary>Saves Innovaareports into the database</summary>
    ''' <returns>Returns True if Succesful, False otherwise</returns>
    ''' <remarks></remarks>
    Public Function SaveToDatabase(ByVal hideOverwrite As Boolean) As Boolean
        Try
            Using tblReports As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportsTableAdapter
                tblReports.Connection = ZenveraLibConn
                ' Each report is saved in turn on the shared connection. Nothing here rolls back
                ' reports already written if a later one throws.
                For Each Report As LansatoReport In m_Reports

                    ' First find out if report exists
                    ' - If it exist display a yes/no dialog, continue only if yes.
                    ' - If record exists, update it
                    Dim tblReport As New ZenveraLibDS.zenveraReportsDataTable
                    ' Existence is judged only by ReportNumber. A report whose number is already
                    ' in the table is an update and never a second insert.
                    tblReports.FillByReportID(tblReport, Report.ReportNumber)
                    If tblReport.Rows.Count > 0 Then

                        Dim IsOkOverwrie As DialogResult = DialogResult.Yes
                        ' When hideOverwrite is True, IsOkOverwrie stays Yes and existing reports
                        ' are overwritten without a prompt.
                        If hideOverwrite = False Then
                            ' The prompt shows the name currently stored in the database next to
                            ' the in-memory name, because the two can differ for the same number.
                            Dim LastReportName As String = tblReport.Rows(0).Item("rptReportDisplayName").ToString
                            Dim ReportMessage As String = String.Format("Do you want to overwrite the report '{0}' with the new report '{1}'?", LastReportName, Report.ReportDisplayName)

                            IsOkOverwrie = MessageBox.Show(ReportMessage & ICU.NewLine(2) & "This will overwrite the current report in the database.", _
                                                                 modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        End If
                        ' Answering No skips the report entirely, so its row, criteria and sort
                        ' order in the database are left as they were.
                        If IsOkOverwrie = Windows.Forms.DialogResult.Yes Then
                            ' Only display name, category, tooltip, icon and report data are
                            ' copied onto the existing row. Its list order is not changed by this
                            ' branch.
                            With CType(tblReport.Rows(0), ZenveraLibDS.zenveraReportsRow)
                                .rptReportDisplayName = Report.ReportDisplayName
                                .rptCategoryName = Report.CategoryName
                                .rptTooltip = Report.Tooltip
                                ' An empty or missing icon string clears the stored icon.
                                ' Otherwise the Base64 text is decoded back to bytes, the reverse
                                ' of the encoding in LoadFromDatabase.
                                If Not String.IsNullOrEmpty(Report.DisplayIconData) Then
                                    .rptDisplayIcon = Convert.FromBase64String(Report.DisplayIconData)
                                Else
                                    .rptDisplayIcon = Nothing
                                End If
                                .rptReport = Convert.FromBase64String(Report.ReportData)
                            End With
                            ' Update returns the number of rows changed. Anything other than 1 is
                            ' logged as Critical, the criteria and sort order are not touched, and
                            ' the loop goes on to the next report.
                            If tblReports.Update(tblReport) = 1 Then
                                ' UpdateReportSelection and UpdateReportSortOrder log their
                                ' own errors and pass them on, so the outer Catch returns
                                ' False.
                                UpdateReportSelection(Report.ReportNumber, Report.SelectionCriteria)
                                ' Runs only after the report row was written. An exception from
                                ' either call ends the whole loop.
                                UpdateReportSortOrder(Report.ReportNumber, Report.SortOrder)
                                LogMessage("Updated Report ID [{1}] Name [{2}] into database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, Report.ReportNumber, Report.ReportDisplayName)
                            Else
                                LogMessage("Could not update row with Report ID [" & CStr(Report.ReportNumber) & "] Name [" & Report.ReportDisplayName & "] (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                            End If
                        End If
                    Else
                        ' Else Insert a new report into the Database
                        Dim insertReportResult As Integer = 0
                        ' The argument order here (display name, category, tooltip, list order,
                        ' report number, report data, icon) is the adapter's column order and must
                        ' be kept when changing either branch.
                        If String.IsNullOrEmpty(Report.DisplayIconData) Then
                            ' Where report display icon is null
                            insertReportResult = tblReports.Insert(Report.ReportDisplayName, _
                                                    Report.CategoryName, _
                                                    Report.Tooltip, _
                                                    Report.ListOrder, _
                                                    Report.ReportNumber, _
                                                    Convert.FromBase64String(Report.ReportData), _
                                                    Nothing)
                        Else
                            ' Where report display icon is not null
                            insertReportResult = tblReports.Insert(Report.ReportDisplayName, _
                                                    Report.CategoryName, _
                                                    Report.Tooltip, _
                                                    Report.ListOrder, _
                                                    Report.ReportNumber, _
                                                    Convert.FromBase64String(Report.ReportData), _
                                                    Convert.FromBase64String(Report.DisplayIconData))
                        End If
                        ' A result other than 1 is only logged. The method still returns True if
                        ' no exception occurred, so a True result does not prove every report was
                        ' stored.
                        If insertReportResult = 1 Then
                            ' If new record is added, reset the report selection critera
                            UpdateReportSelection(Report.ReportNumber, Report.SelectionCriteria)
                            UpdateReportSortOrder(Report.ReportNumber, Report.SortOrder)
                            LogMessage("Inserted Report ID [{1}] Name [{2}] into database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, Report.ReportNumber, Report.ReportDisplayName)
                        Else
                            LogMessage("Could not insert row with Report ID [" & CStr(Report.ReportNumber) & "] Name [" & Report.ReportDisplayName & "] (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                        End If
                    End If
                Next
            End Using
            Return True
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Saves the Lorrinix specific report overrides into the database</summary>
    ''' <returns>Returns True is successful, False otherwise</returns>
    ''' <remarks></remarks>
    Public Function SaveOverridesToDatabase() As Boolean
        Try
            LogMessage("Saving report overrides to database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            ' Delete all overrides first
            If DeleteOverridesFromDatabase() = False Then
                Return False
            End If

            Using tblOverrides As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.LorrinixPropertiesTableAdapter
                tblOverrides.Connection = ZenveraLibConn
                ' Every value is written as text, with the integer fields converted through CStr,
                ' for example DateFromOffset -1 is stored as "-1". LoadOverrides converts them
                ' back with CInt. If an insert throws part way, later properties stay deleted, and
                ' LoadOverrides then keeps their in-memory values for them.
                With Me.m_ReportOverrides
                    tblOverrides.Insert("DateFromOffset", CStr(.DateFromOffset))
                    tblOverrides.Insert("DateToOffset", CStr(.DateToOffset))
                    tblOverrides.Insert("LongDateFormat", .LongDateFormat)
                    tblOverrides.Insert("LongTimeFormat", .LongTimeFormat)
                    tblOverrides.Insert("ShortDateFormat", .ShortDateFormat)
                    tblOverrides.Insert("ShortTimeFormat", .ShortTimeFormat)
                    tblOverrides.Insert("TimeFromOffset", .TimeFromOffset)
                    tblOverrides.Insert("TimeToOffset", .TimeToOffset)
                    tblOverrides.Insert("ExcelColunmTwips", CStr(.ExcelColunmTwips))
                    LogMessage("Report overrides saved to database : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, .ToString)
                End With
            End Using
            Return True
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Deletes any Lorrinix specific overides from the database</summary>
    ''' <returns></returns>
    ''' <remarks>Overrides are reset back to default as the rows are simply deleted</remarks>
    Public Shared Function DeleteOverridesFromDatabase() As Boolean
        Try
            LogMessage("Deleting report overrides from database ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            Using tblOverrides As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.LorrinixPropertiesTableAdapter
                tblOverrides.Connection = ZenveraLibConn
                With tblOverrides
                    ' Each call deletes by exact property name, so rows with other names in the
                    ' same table are left alone.
                    .DeleteByProperty("DateFromOffset")
                    .DeleteByProperty("DateToOffset")
                    .DeleteByProperty("LongDateFormat")
                    .DeleteByProperty("LongTimeFormat")
                    .DeleteByProperty("ShortDateFormat")
                    .DeleteByProperty("ShortTimeFormat")
                    .DeleteByProperty("TimeFromOffset")
                    .DeleteByProperty("TimeToOffset")
                    .DeleteByProperty("ExcelColunmTwips")
                End With
            End Using
            Return True
        Catch ex As System.Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            Return False
        End Try
    End Function

    ''' <summary>Updates the selcection criteria of the reports within the database</summary>
    ''' <param name="reportId">The report id to use as a point of reference for the updates</param>
    ''' <param name="selectionCriteria">The collection of new selection criteria to insert in to the database</param>
    ''' <remarks></remarks>
    Private Shared Sub UpdateReportSelection(ByVal reportID As Integer, ByVal selectionCriteria As Collection(Of LansatoReportSelection))
        Try
            Using tblReportSelection As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportSelectionTableAdapter
                tblReportSelection.Connection = ZenveraLibConn
                ' Deleting first makes the insert a full replacement, so criteria removed in
                ' memory also disappear from the database.
                tblReportSelection.DeleteByReportID(reportID)
                ' A Nothing collection throws here after the delete, so the report ends up
                ' with no criteria. The exception is logged and passed on to the caller.
                For Each sel As LansatoReportSelection In selectionCriteria
                    LogMessage("Updated Report ID [{1}] Selection criteria {2} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, reportID, sel.ToString)

                    ' The insert takes report ID, display name, list order, field name, data type,
                    ' SQL, database and options, which is not the constructor order used in
                    ' LoadSelectionCriteria.
                    tblReportSelection.Insert(reportID, _
                                              sel.rpsSelectionDisplayName, _
                                              sel.rpsListOrder, _
                                              sel.rpsFieldName, _
                                              sel.rpsDataType, _
                                              sel.rpsControlSQL, _
                                              sel.rpsControlSqlDatabase, _
                                              sel.rpsControlSQLOptions)
                Next
            End Using
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            ' The exception is rethrown after logging so that SaveToDatabase's Catch returns
            ' False. The same error is logged here and again there.
            Throw
        End Try
    End Sub

    ''' <summary>Updates the sort order of the reports within the database</summary>
    ''' <param name="reportId">The report id to use as a point of reference for the updates</param>
    ''' <param name="sortOrder">The collection of sort order to insert in to the database</param>
    ''' <remarks></remarks>
    Private Shared Sub UpdateReportSortOrder(ByVal reportID As Integer, ByVal sortOrder As Collection(Of LansatoReportSortOrder))
        Try
            Using tblSortOrderSelection As New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraReportSortOrderTableAdapter
                tblSortOrderSelection.Connection = ZenveraLibConn
                ' As with selection criteria, the delete comes first, and a failure part way
                ' leaves a partial sort order. The failure is logged and passed on.
                tblSortOrderSelection.DeleteByReportID(reportID)
                ' Unlike UpdateReportSelection, a Nothing collection throws here after the delete,
                ' leaving the report with no sort rows, and the error is passed on the same way.
                For Each sel As LansatoReportSortOrder In sortOrder
                    LogMessage("Updated Report ID [{1}] Sort order {2} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, reportID, sel.ToString)
                    tblSortOrderSelection.Insert(reportID, _
                                                 sel.rpoFieldIndex, _
                                                 sel.rpoFieldName, _
                                                 sel.rpoSortOrder, _
                                                 sel.rpoListOrder)
                Next
            End Using
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            ' The rethrow lets SaveToDatabase stop and return False instead of carrying on as if
            ' the save succeeded.
            Throw
        End Try
    End Sub

    ''' <summary>Gets an individual report within the collection based on its unique ID</summary>
    ''' <param name="reportID">The ID of the report to retrieve</param>
    ''' <returns>If successful the appropriate lorrinix report object</returns>
    ''' <remarks></remarks>
    Public Function GetReport(ByVal reportID As Integer) As LansatoReport
        ' This is a linear search over the current collection, so its result reflects the most
        ' recent load. If two reports share a number, the first one found is returned.
        For Each report As LansatoReport In m_Reports
            If report.ReportNumber.Equals(reportID) Then
                Return report
            End If
        Next
        ' Nothing means no loaded report has that number, so callers must check the result before
        ' using it.
        Return Nothing
    End Function

End Class
