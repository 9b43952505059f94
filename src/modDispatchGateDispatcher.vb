' Holds application-wide state and shared helpers for the dispatch program: option and user
' settings, support lookup data, working folders, database-specific SQL literal delimiters, and
' routines that configure GridEX grids and read CSV imports. DoGridOptions drives grid setup: it
' picks a defaults routine by grid name and view, and that routine formats and hides every column
' and fills its value lists from SupportEntities. DoGridOptions then applies the stored layout
' rows for that grid, which set captions, positions and visibility. SharedUserSettings must be
' assigned before any defaults routine or Sql*Delimiter property runs, because they read it
' without a null check. GetOptions must have run before LoadJobCardDefaults, which reads Options.
' Log events raised by the two helper objects ICU and ICE are routed into the module's own
' LogException and LogMessage.
Imports Lorrinix
Imports System.Net.Mail
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Drawing.Color

Module modDispatchGateDispatcher

    ''' <summary>
    ''' Helper object created when the module initialises; its LogException and LogMessage events
    ''' are handled below, and this module uses its GetMaxOrMin for column positions and its NewLine
    ''' for message spacing.
    ''' </summary>
    Friend WithEvents ICU As Utilities = New Utilities("<ACCESS_KEY>") ' AccessKey
    ''' <summary>
    ''' Created at module initialisation like ICU, and its log events are forwarded the same way by
    ''' the handlers below.
    ''' </summary>
    Friend WithEvents ICE As Encryption = New Encryption("<ENCRYPTION_KEY>") ' Encryption key

    Friend IDJ As Lorrinix.dispatchGateJob.DispatchGateJob

#Region "Constants"

    ''' <summary>
    ''' Taken from the assembly's title; LoadPreview uses it as the caption of its error message
    ''' box.
    ''' </summary>
    Friend ReadOnly Property ProductTitle As String
        Get
            Return My.Application.Info.Title
        End Get
    End Property

    Friend ReadOnly Property ProductFamily As String
        Get
            Return "dispatchGate"
        End Get
    End Property

    ''' <summary>
    ''' Removes every occurrence of ProductFamily from the title, then trims. For a title of
    ''' "dispatchGate Dispatcher" this gives " Dispatcher" and then "Dispatcher". Replace is
    ''' case-sensitive, so "DispatchGate Dispatcher" would come back unchanged, and the "{0}" format
    ''' passes the string through as is.
    ''' </summary>
    Public ReadOnly Property ProductLogFileName As String
        Get
            Return String.Format("{0}", My.Application.Info.Title.Replace(ProductFamily, String.Empty)).Trim
        End Get
    End Property

    Private m_CompanyUrl As String = "www.vendor.example"
    Private m_CompanyUrlNote As String = "Visit www.vendor.example for Dispatching Software"
    ''' <summary>
    ''' Both URL properties only expose the fixed field values and have no setter.
    ''' </summary>
    Public ReadOnly Property CompanyUrl As String
        Get
            Return m_CompanyUrl
        End Get
    End Property
    Public ReadOnly Property CompanyUrlNote As String
        Get
            Return m_CompanyUrlNote
        End Get
    End Property

    ''' <summary>
    ''' Stays Nothing until GetOptions succeeds; the read-only Options property returns it directly,
    ''' so anything reading an option before then gets a NullReferenceException.
    ''' </summary>
    Private m_Options As DispatchGateOptionSettings = Nothing
    ''' <summary>
    ''' Read by every grid defaults routine and by the three Sql*Delimiter properties for row
    ''' height, fonts, date formats and database type, none of which check it for Nothing.
    ''' </summary>
    Private m_SharedUserSettings As DispatcherSettings = Nothing
    ''' <summary>
    ''' Lookup lists used to fill grid value lists; the defaults routines create an empty
    ''' SupportTableData here when nothing has been assigned yet.
    ''' </summary>
    Private m_SupportEntities As SupportTableData = Nothing

    Friend ReadOnly DEFAULT_LABEL_COLOR As Drawing.Color = Drawing.Color.FromArgb(64, 64, 64)

    Friend ReadOnly DEFAULT_LOADING_COLOR As Drawing.Color = Drawing.Color.ForestGreen

    ''' <summary>
    ''' Columns with a MaxLength above 50 get word wrap of up to 99 lines in card layouts. A column
    ''' with a MaxLength of exactly 50 stays on one line.
    ''' </summary>
    Friend Const MIN_MAXLENGTH_BEFORE_WRAP As Integer = 50
    Friend ReadOnly DEFAULT_NOEDIT_COLOR As Color = Color.WhiteSmoke

    Friend ReadOnly DEFAULT_WARNING_COLOR As Color = Color.Red


    ''' <summary>
    ''' 300 seconds, that is five minutes, for database commands expected to run long.
    ''' </summary>
    Friend Const LONG_COMMAND_TIMEOUT_SECONDS As Integer = 300

    ''' <summary>
    ''' How a dispatched job reaches a vehicle, in the dispatch warnings: "the job will not be
    ''' sent to a mobile device".
    ''' </summary>
    Friend Const JobTypeText As String = "sent"

    Friend StatusDisplayNameHashtable As Hashtable = New Hashtable
    ''' <summary>
    ''' Maps a column key to a caption, read by DoClientsColumnLabels; a key with no entry leaves
    ''' that column's caption unchanged.
    ''' </summary>
    Friend ClientsFieldLabelsHashtable As Hashtable = New Hashtable

#End Region

#Region "Private Properties"

    Private m_IsSpecialTrialMode As Boolean
    ''' <summary>
    ''' Report cache created when the module initialises, so LocalReportCache is not Nothing unless
    ''' a caller sets it to Nothing.
    ''' </summary>
    Private m_LocalReportCache As LansatoReports = New LansatoReports

    ''' <summary>
    ''' Each folder path is built from the ProgramDataFolder setting once, at module initialisation.
    ''' Changing that setting later does not move these folders, and no folder is created until its
    ''' property getter is read.
    ''' </summary>
    Private m_ExportDir As DirectoryInfo = New DirectoryInfo(Path.Combine(My.Settings.ProgramDataFolder, "Export"))
    Private m_ImportDir As DirectoryInfo = New DirectoryInfo(Path.Combine(My.Settings.ProgramDataFolder, "Import"))
    Private m_ReportsDir As DirectoryInfo = New DirectoryInfo(Path.Combine(My.Settings.ProgramDataFolder, "Reports"))
    Private m_UpdateFilesDir As DirectoryInfo = New DirectoryInfo(Path.Combine(My.Settings.ProgramDataFolder, "UpdateFiles"))

#End Region

#Region "Public Properties"


    ''' <summary>
    ''' A comma separates fields. A line beginning with ";" counts as a comment and TextFieldParser
    ''' skips it when LoadPreview reads an import file.
    ''' </summary>
    Public ReadOnly CSV_DELIMITERS() As String = {","}
    Public ReadOnly CSV_COMMENTS() As String = {";"}

    Public Property IsSpecialTrialMode As Boolean
        Get
            Return m_IsSpecialTrialMode
        End Get
        Set(value As Boolean)
            m_IsSpecialTrialMode = value
        End Set
    End Property


    ''' <summary>
    ''' Read-only view of m_Options; only GetOptions refreshes it.
    ''' </summary>
    Public ReadOnly Property Options As DispatchGateOptionSettings
        Get
            Return m_Options
        End Get
    End Property

    Public Property SharedUserSettings As DispatcherSettings
        Get
            Return m_SharedUserSettings
        End Get
        Set(ByVal value As DispatcherSettings)
            m_SharedUserSettings = value
        End Set
    End Property

    Public Property SupportEntities As SupportTableData
        Get
            Return m_SupportEntities
        End Get
        Set(value As SupportTableData)
            m_SupportEntities = value
        End Set
    End Property


    Public Property LocalReportCache As LansatoReports
        Get
            Return m_LocalReportCache
        End Get
        Set(ByVal value As LansatoReports)
            m_LocalReportCache = value
        End Set
    End Property

    ''' <summary>
    ''' The getter creates the folder on demand and logs the creation, with {0} as the getter's
    ''' method name and {1} as the full path. If the setter was given Nothing, the getter returns
    ''' Nothing and creates nothing.
    ''' </summary>
    Public Property ExportDir As DirectoryInfo
        Get
            If m_ExportDir IsNot Nothing Then
                If Not m_ExportDir.Exists Then
                    m_ExportDir.Create()
                    LogMessage("Export directory {1} did not exist and was created ({0})", MethodBase.GetCurrentMethod.Name.ToString, m_ExportDir.FullName)
                End If
            End If
            Return m_ExportDir
        End Get
        Set(ByVal value As DirectoryInfo)
            m_ExportDir = value
        End Set
    End Property

    ''' <summary>
    ''' Same create-on-read behaviour as ExportDir, for the Import folder.
    ''' </summary>
    Public Property ImportDir As DirectoryInfo
        Get
            If m_ImportDir IsNot Nothing Then
                If Not m_ImportDir.Exists Then
                    m_ImportDir.Create()
                    LogMessage("Import directory {1} did not exist and was created ({0})", MethodBase.GetCurrentMethod.Name.ToString, m_ImportDir.FullName)
                End If
            End If
            Return m_ImportDir
        End Get
        Set(ByVal value As DirectoryInfo)
            m_ImportDir = value
        End Set
    End Property

    ''' <summary>
    ''' Same create-on-read behaviour as ExportDir, for the Reports folder.
    ''' </summary>
    Public Property ReportsDir As DirectoryInfo
        Get
            If m_ReportsDir IsNot Nothing Then
                If Not m_ReportsDir.Exists Then
                    m_ReportsDir.Create()
                    LogMessage("Reports directory {1} did not exist and was created ({0})", MethodBase.GetCurrentMethod.Name.ToString, m_ReportsDir.FullName)
                End If
            End If
            Return m_ReportsDir
        End Get
        Set(ByVal value As DirectoryInfo)
            m_ReportsDir = value
        End Set
    End Property

    ''' <summary>
    ''' Same create-on-read behaviour as ExportDir, for the UpdateFiles folder.
    ''' </summary>
    Public Property UpdateFilesDir As DirectoryInfo
        Get
            If m_UpdateFilesDir IsNot Nothing Then
                If Not m_UpdateFilesDir.Exists Then
                    m_UpdateFilesDir.Create()
                    LogMessage("Update Files directory {1} did not exist and was created ({0})", MethodBase.GetCurrentMethod.Name.ToString, m_UpdateFilesDir.FullName)
                End If
            End If
            Return m_UpdateFilesDir
        End Get
        Set(ByVal value As DirectoryInfo)
            m_UpdateFilesDir = value
        End Set
    End Property

    ''' <summary>
    ''' Character placed around date literals in built SQL: "#" when the configured database is
    ''' Access, "'" for any other type. For example, "x = " &amp; SqlDateDelimiter &amp; value &amp;
    ''' SqlDateDelimiter.
    ''' </summary>
    Public ReadOnly Property SqlDateDelimiter As String
        Get
            If (SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.MSAccess)) Then
                Return "#"
            Else
                Return "'"
            End If
        End Get
    End Property

    ''' <summary>
    ''' Access gets an empty delimiter, so boolean literals stay bare; every other database type
    ''' gets them wrapped in single quotes.
    ''' </summary>
    Public ReadOnly Property SqlBooleanDelimiter As String
        Get
            If (SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.MSAccess)) Then
                Return ""
            Else
                Return "'"
            End If
        End Get
    End Property

    ''' <summary>
    ''' Works the opposite way from SqlDateDelimiter's quote rule: a single quote when the database
    ''' is Access, and an empty string for every other type.
    ''' </summary>
    Public ReadOnly Property SqlDateDiffDelimiter As String
        Get
            If (SharedUserSettings.DatabaseType.Equals(DispatchGateEnums.DatabaseType.MSAccess)) Then
                Return "'"
            Else
                Return ""
            End If
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Passes ICU's exception on to the module logger, with the reporting method name and, in
    ''' brackets, the sender's text.
    ''' </summary>
    Private Sub ICU_LogException(sender As Object, e As LorrinixExceptionEventArgs) Handles ICU.LogException
        LogException(e.Exception, e.MethodName.ToString & " [" & sender.ToString & "]")
    End Sub
    ''' <summary>
    ''' ICU's messages are logged at Debug severity, with the sender's text in brackets.
    ''' </summary>
    Private Sub ICU_LogMessage(sender As Object, e As LorrinixLogEventArgs) Handles ICU.LogMessage
        'LogMessage report raised while logging
        LogMessage(e.Message & " [" & sender.ToString & "]", LogSeverity.Debug)
    End Sub

    ''' <summary>
    ''' Same forwarding as ICU_LogException, for the ICE helper.
    ''' </summary>
    Private Sub ICE_LogException(sender As Object, e As LorrinixExceptionEventArgs) Handles ICE.LogException
        LogException(e.Exception, e.MethodName.ToString & " [" & sender.ToString & "]")
    End Sub
    ''' <summary>
    ''' Same Debug-level forwarding as ICU_LogMessage, for the ICE helper.
    ''' </summary>
    Private Sub ICE_LogMessage(sender As Object, e As LorrinixLogEventArgs) Handles ICE.LogMessage
        'LogMessage report raised while logging
        LogMessage(e.Message & " [" & sender.ToString & "]", LogSeverity.Debug)
    End Sub

#Region "Grid Formatting Methods"

    ''' <summary>
    ''' Configures a grid in two stages: a defaults routine chosen by grid name and view, then the
    ''' stored per-column layout. When an exception occurs, errCount grows and HandledException
    ''' decides whether to retry. A retry starts again from the defaults, so every setting is
    ''' applied again from scratch.
    ''' </summary>
    Friend Sub DoGridOptions(ByVal grid As Janus.Windows.GridEX.GridEX)

        Dim errCount As Integer
        While (True)
            Try
                ' Only a grid named exactly "gexClients" gets the client defaults; a grid with any
                ' other name is set up as a job grid.
                If grid.Name.Equals("gexClients") Then
                    '** Vital to do this first before disabled columns ! *DON'T TOUCH*                    
                    If (grid.View = Janus.Windows.GridEX.View.CardView) Then
                        LoadClientsCardDefaults(grid)
                    Else
                        LoadClientsDefaults(grid)
                    End If
                Else
                    '** Vital to do this first before disabled columns ! *DON'T TOUCH*                 
                    If (grid.View = Janus.Windows.GridEX.View.CardView) Then
                        LoadJobCardDefaults(grid)
                    Else
                        LoadJobGridDefaults(grid)
                    End If
                End If

                ' Loads the stored layout rows for this grid's name from the shared library
                ' connection; each row describes one column.
                Using ta As New ZenveraLibDSTableAdapters.zenveraGridPropertiesTableAdapter()
                    ta.Connection = modDatabaseLocation.ZenveraLibConn
                    Dim dt As New ZenveraLibDS.zenveraGridPropertiesDataTable
                    ta.FillByGridFormLayout(dt, grid.Name, "", 1)

                    For Each dr As ZenveraLibDS.zenveraGridPropertiesRow In dt.Rows

                        ' Looks up the column by the stored field name; a name the grid lacks
                        ' gives Nothing and goes to the logging branch instead of throwing.
                        Dim gcol As Janus.Windows.GridEX.GridEXColumn = grid.RootTable.Columns(dr.fsrFieldName)

                        If gcol IsNot Nothing Then
                            With gcol
                                ' The custom label wins when it is present and non-empty;
                                ' otherwise the field's display name becomes the caption.
                                If (Not dr.IsflbFieldLabelNull AndAlso Not String.IsNullOrEmpty(dr.flbFieldLabel)) Then
                                    .Caption = String.Format("{0}", dr.flbFieldLabel)
                                Else
                                    .Caption = String.Format("{0}", dr.fsrDisplayName)
                                End If
                                .HeaderToolTip = dr.flbFieldTip

                                ' Passes the stored position to ICU.GetMaxOrMin with 0 and the
                                ' last column index (Count - 1) as limits. With 12 columns the
                                ' limits are 0 and 11.
                                .Position = ICU.GetMaxOrMin(dr.grdColPosition, 0, grid.RootTable.Columns.Count - 1)

                                .Width = dr.grdColWidth
                                ' The defaults routines hid every column, so only columns that
                                ' have a layout row set to visible show up.
                                .Visible = dr.grdColVisible
                                .ShowInFieldChooser = dr.grdVisibleList
                                .Tag = dr.grdRID

                                'Added to handle card view
                                If (grid.View = Janus.Windows.GridEX.View.CardView) Then
                                    ' In card view, a non-date column gets back the editor that
                                    ' the card defaults routine copied into FilterEditType before
                                    ' it set EditType to NoEdit. Only columns with a layout row
                                    ' become editable this way; date columns keep their
                                    ' DateTimePicker.
                                    If Not .EditType = Janus.Windows.GridEX.EditType.DateTimePicker Then
                                        .EditType = .FilterEditType
                                    End If
                                End If

                                'Since we are set to edit on entire cell by default, let's make sure we can search back if column placed in grid
                                Select Case .DataTypeCode
                                    ' String columns filter on substring matches, so typing part
                                    ' of a value in the filter row still finds the row.
                                    Case TypeCode.String
                                        .DefaultFilterRowComparison = Janus.Windows.GridEX.FilterConditionOperator.Contains
                                End Select

                            End With
                        Else
                            ' A missing column is only logged, so stale layout rows do not stop
                            ' the rest of the layout being applied.
                            LogMessage("Column key {1} does not exist in grid {2} ({0})", MethodBase.GetCurrentMethod.Name.ToString, dr.fsrFieldName, grid.Name)
                        End If

                        'Necessary to show column position when columns removed from gridEX1 during loop 
                        grid.KeepRowSettings = True
                    Next
                End Using
                ' Success leaves the retry loop; without this the While (True) would rerun the
                ' whole setup.
                Exit While
            Catch ex As Exception
                errCount += 1
                ' A True result reruns the whole method body with the new error count; a False
                ' result gives up, leaving the grid partly configured.
                If HandledException(ex, MethodBase.GetCurrentMethod.Name.ToString, errCount) Then
                    Continue While
                Else
                    Exit While
                End If
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Rebuilds a column's display value list from a bindable source and compares by the displayed
    ''' text. If listFilter is given, list must expose a RowFilter property (late-bound), and
    ''' setting it changes the caller's view afterwards too. With addNoneValue, noneValue (default
    ''' 0) is added after the populated items, for example 0 shown as an empty string. A missing
    ''' column key or a list without RowFilter throws, and the exception is logged rather than
    ''' raised.
    ''' </summary>
    Friend Sub FillValueList(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal columnKey As String, ByVal valueMember As String, ByVal textMember As String, ByVal list As Object, Optional ByVal listFilter As String = "", Optional ByVal addNoneValue As Boolean = False, Optional ByVal noneValue As Object = 0, Optional ByVal noneText As String = "")
        Try
            Dim col As Janus.Windows.GridEX.GridEXColumn = grid.RootTable.Columns(columnKey)
            col.HasValueList = True
            col.CompareTarget = Janus.Windows.GridEX.ColumnCompareTarget.Text

            Dim vl As Janus.Windows.GridEX.GridEXValueListItemCollection = col.ValueList
            vl.Clear()

            ' Applied before populating, so only rows matching the filter become value list items.
            If Not String.IsNullOrEmpty(listFilter) Then
                list.RowFilter = listFilter
            End If

            vl.PopulateValueList(CType(list, IEnumerable), valueMember, textMember)
            If addNoneValue Then vl.Add(noneValue, noneText)
            col.EditType = Janus.Windows.GridEX.EditType.Combo

            'Search edit control does not need dropdown
            If Not grid.Name.Equals("gexSearch") Then
                col.FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the list shown while editing, which can be narrower than the display list. For
    ''' example, the job status editor offers only statuses marked for the list, while the display
    ''' list still names every status. The existing edit list is cleared and reused when there is
    ''' one; otherwise a new collection is built and assigned.
    ''' </summary>
    Friend Sub FillEditValueList(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal columnKey As String, ByVal valueMember As String, ByVal textMember As String, ByVal list As Object, Optional ByVal listFilter As String = "", Optional ByVal addNoneValue As Boolean = False, Optional ByVal noneValue As Object = 0, Optional ByVal noneText As String = "")
        Try
            Dim col As Janus.Windows.GridEX.GridEXColumn = grid.RootTable.Columns(columnKey)
            col.HasValueList = True
            col.CompareTarget = Janus.Windows.GridEX.ColumnCompareTarget.Text

            Dim vl As New Janus.Windows.GridEX.GridEXValueListItemCollection

            If col.EditValueList IsNot Nothing Then
                vl = col.EditValueList
                vl.Clear()
            End If
            If Not String.IsNullOrEmpty(listFilter) Then
                list.RowFilter = listFilter
            End If

            vl.PopulateValueList(CType(list, IEnumerable), valueMember, textMember)
            If addNoneValue Then vl.Add(noneValue, noneText)

            col.EditValueList = vl
            col.EditType = Janus.Windows.GridEX.EditType.Combo

            col.FilterEditType = Janus.Windows.GridEX.FilterEditType.Combo
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
            ' Adds the grid, column and member names at Debug level, so a failed binding can be
            ' traced to its arguments.
            LogMessage("Grid " & grid.Name & " columnKey " & columnKey & " valueMember " & valueMember & " textMember " & textMember & " (" & MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Debug)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a named drop-down on the grid, bound to dataSource, showing the display member
    ''' before the value member with no grid lines or headers. It then attaches the drop-down to the
    ''' column as a drop-down list. ReplaceValues makes the cell show the display text for the
    ''' stored value. No exception is caught here, so failures reach the caller.
    ''' </summary>
    Friend Sub FillGridDropDowns(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal columnName As String, ByVal dropdownName As String, ByVal dataSource As Object, ByVal valueMember As String, ByVal displayMember As String)
        grid.DropDowns.Add(dropdownName)
        With grid.DropDowns(dropdownName)

            .SetDataBinding(dataSource, "")
            .ValueMember = valueMember
            .DisplayMember = displayMember
            .Columns.Add(displayMember)
            .Columns(displayMember).DataMember = displayMember
            .Columns.Add(valueMember)
            .Columns(valueMember).DataMember = valueMember
            .GridLines = Janus.Windows.GridEX.GridLines.None
            .ColumnHeaders = Janus.Windows.GridEX.InheritableBoolean.False
            .ReplaceValues = True
        End With
        With grid.RootTable.Columns(columnName)
            .DropDown = grid.DropDowns(dropdownName)
            .EditType = Janus.Windows.GridEX.EditType.DropDownList
        End With
    End Sub

    ''' <summary>
    ''' Reads a comma-delimited file into two tables. importData gets every record, in columns named
    ''' "0" to "n-1". previewData gets only the first three records, in columns named "1" to "n",
    ''' and is bound to the grid. The first record sets the column count and is kept as a data row
    ''' in both tables. For a header plus 10 records, the preview has 3 rows and the import table
    ''' 11. previewData is reassigned locally, so the caller's table is not changed.
    ''' </summary>
    Public Function LoadPreview(ByVal filePath As String, ByVal grid As Janus.Windows.GridEX.GridEX, ByVal previewData As System.Data.DataTable) As DataTable
        ' Holds the line at which the record being read starts, so the error message can name
        ' where parsing failed.
        Dim LineNumber As Long = 0
        Try
            LogMessage("Loading preview grid [{1}] and import data from file [{2}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, grid.Name, filePath)
            Dim importData As New DataTable
            importData.Locale = System.Globalization.CultureInfo.InvariantCulture
            Dim CurrentLine() As String = {}
            ' Existing columns are cleared so that RetrieveStructure rebuilds them from the new
            ' preview table.
            If grid.RootTable IsNot Nothing AndAlso Not grid.RootTable.Columns.Count = 0 Then
                grid.RootTable.Columns.Clear()
            End If
            previewData = New DataTable()
            previewData.Locale = System.Globalization.CultureInfo.InvariantCulture
            ' With no file path, the grid is bound to an empty preview and an import table with no
            ' columns is returned.
            If Not String.IsNullOrEmpty(filePath) Then
                Using parser As New FileIO.TextFieldParser(filePath)
                    With parser
                        .Delimiters = CSV_DELIMITERS
                        .CommentTokens = CSV_COMMENTS
                        .HasFieldsEnclosedInQuotes = True
                        .TextFieldType = FileIO.FieldType.Delimited
                        ' Leading and trailing spaces in fields are kept as they are in the file.
                        .TrimWhiteSpace = False
                    End With
                    'make sure not to read blank rows from end of csv file..
                    If Not parser.EndOfData Then
                        ' The line number is taken before ReadFields, because reading moves the
                        ' parser past the record.
                        LineNumber = parser.LineNumber
                        CurrentLine = parser.ReadFields()
                        'add a column for each field in header row
                        Dim NumberOfColumns = CurrentLine.Length
                        For i As Integer = 1 To NumberOfColumns
                            Dim column As New DataColumn(i.ToString)
                            previewData.Columns.Add(column)
                        Next
                        For i As Integer = 0 To NumberOfColumns - 1
                            Dim column As New DataColumn(i.ToString)
                            importData.Columns.Add(column)
                        Next
                        previewData.Rows.Add(CurrentLine)
                        ' The same string array is added to both tables; each table copies the
                        ' values into its own new row.
                        importData.Rows.Add(CurrentLine)
                    End If
                    ' Adds up to two more records after the first, so the preview holds at most
                    ' three rows.
                    For FirstRows As Integer = 1 To 2
                        If Not parser.EndOfData Then
                            LineNumber = parser.LineNumber
                            CurrentLine = parser.ReadFields()
                            previewData.Rows.Add(CurrentLine)
                            importData.Rows.Add(CurrentLine)
                        End If
                    Next
                    ' Every later record goes only to the import table. A record with more fields
                    ' than the first one throws when it is added, which ends the read with an
                    ' error.
                    While Not parser.EndOfData
                        LineNumber = parser.LineNumber
                        CurrentLine = parser.ReadFields()
                        importData.Rows.Add(CurrentLine)
                    End While
                    grid.DataSource = previewData
                    grid.RetrieveStructure()
                    grid.Refresh()
                End Using
            Else
                grid.DataSource = previewData
                grid.RetrieveStructure()
                grid.Refresh()
            End If
            ' Assigning the function name sets the result, which here is the full import table.
            LoadPreview = importData
        Catch ex As Exception
            ' Any parse or row error is logged as Critical, shown to the user with its line
            ' number, and turned into a Nothing result.
            LogMessage("Import file error at line " & LineNumber & " : " & ex.Message & " (" & MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
            MessageBox.Show(String.Format("Import file error at line {0}", LineNumber) & ICU.NewLine(2) & ex.Message, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            LoadPreview = Nothing
        End Try
    End Function

#End Region

#Region "Options"

    ''' <summary>
    ''' Reloads the options from the database into m_Options and logs their text. If loading fails,
    ''' the exception is logged and the previous value is kept, which may still be Nothing.
    ''' </summary>
    Friend Sub GetOptions()
        Try
            'Reread options into settings object
            m_Options = DataManager.Instance.GetOptionsDatabaseSettings()
            LogMessage("{1} ({0})", MethodBase.GetCurrentMethod.Name.ToString, Options.ToString)
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

#End Region

#Region "Default Values & Grid Scheme Methods"

    ''' <summary>
    ''' Table-view job grid defaults: sets the row height only when it differs, formats dates, sets
    ''' filter editors, makes every column read-only and hidden, and applies header and row fonts.
    ''' DoGridOptions later makes the layout columns visible.
    ''' </summary>
    Private Sub LoadJobGridDefaults(ByVal grid As Janus.Windows.GridEX.GridEX)

        If grid.View = Janus.Windows.GridEX.View.Table Then
            If Not grid.RootTable.RowHeight.Equals(SharedUserSettings.GridRowHeight) Then grid.RootTable.RowHeight = SharedUserSettings.GridRowHeight
        End If

        For Each gridCol As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns

            If gridCol.DataTypeCode = System.TypeCode.DateTime Then
                Select Case gridCol.Key
                    ' The three date fields "jobDate1" to "jobDate3" show a short date; every
                    ' other DateTime column shows date and time. Grouping and totals always use
                    ' the short date.
                    Case "jobDate1", "jobDate2", "jobDate3"
                        gridCol.FormatString = SharedUserSettings.ShortDateFormat
                    Case Else
                        gridCol.FormatString = SharedUserSettings.ShortDateTimeFormat
                End Select
                gridCol.DefaultGroupFormatString = SharedUserSettings.ShortDateFormat
                gridCol.TotalFormatString = SharedUserSettings.ShortDateFormat
                gridCol.FilterEditType = Janus.Windows.GridEX.FilterEditType.DateTimePicker
                gridCol.EditType = Janus.Windows.GridEX.EditType.DateTimePicker
                gridCol.Visible = False
                gridCol.ColumnType = Janus.Windows.GridEX.ColumnType.Text
            Else
                Select Case gridCol.Key
                    ' The yes/no fields filter with a check box, and every other non-date column
                    ' filters with a text box.
                    Case "jobYesNo1", "jobYesNo2", "jobYesNo3", "jobYesNo4", "jobYesNo5"
                        gridCol.FilterEditType = Janus.Windows.GridEX.FilterEditType.CheckBox
                    Case Else
                        gridCol.FilterEditType = Janus.Windows.GridEX.FilterEditType.TextBox
                End Select
                gridCol.EditType = Janus.Windows.GridEX.EditType.NoEdit
                gridCol.Visible = False
            End If
            gridCol.HeaderStyle.Font = SharedUserSettings.HeaderFont
            gridCol.CellStyle.Font = SharedUserSettings.RowFont


        Next

        ' Creates an empty lookup set when none was assigned, so the With block has an object to
        ' work on.
        If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
        With SupportEntities

            ' The email status column gets both lists but is then set to NoEdit, so the lists only
            ' turn stored keys into display text.
            FillValueList(grid, "jobEmailStatus", "Key", "Value", .EmailStatuses.DefaultView)
            FillEditValueList(grid, "jobEmailStatus", "Key", "Value", .EmailStatuses.DefaultView)
            grid.RootTable.Columns("jobEmailStatus").EditType = Janus.Windows.GridEX.EditType.NoEdit

            ' Order matters here. The display list is filled from the unfiltered view, so every
            ' status shows its name. The view is then filtered to statuses whose susShowInList is
            ' True, and only those go into the edit list.
            Dim v_StatusView As New CollectionView(SupportEntities.JobStatuses)
            FillValueList(grid, "jobSusRID", "susRID", "susDisplayName", v_StatusView)
            v_StatusView.ApplyFilter("susShowInList", True, DispatchGateEnums.FilterOperand.Equals)
            FillEditValueList(grid, "jobSusRID", "susRID", "susDisplayName", v_StatusView)

            FillValueList(grid, "jobType", "typTypeName", "typTypeName", .JobTypes)
            grid.RootTable.Columns("jobType").EditType = Janus.Windows.GridEX.EditType.NoEdit

            FillValueList(grid, "jobVehicle", "vehDisplayName", "vehDisplayName", .Vehicles)
            ' Zones get an extra item with value 0, so a job with no zone still shows a list
            ' entry.
            FillValueList(grid, "jobZonRID", "zonRID", "zonDisplayName", .Zones, , True, 0)
            FillEditValueList(grid, "jobZonRID", "zonRID", "zonDisplayName", .Zones, , True, 0)
            grid.RootTable.Columns("jobZonRID").EditType = Janus.Windows.GridEX.EditType.NoEdit

            FillValueList(grid, "jobDispatchCentreRID", "dcrRID", "dcrName", .DispatchCentres)
            FillEditValueList(grid, "jobDispatchCentreRID", "dcrRID", "dcrName", .DispatchCentres)
            grid.RootTable.Columns("jobDispatchCentreRID").EditType = Janus.Windows.GridEX.EditType.NoEdit
        End With

    End Sub


    ''' <summary>
    ''' Card-view job defaults. Long text columns wrap. Dates get a "Clear Date" image button. The
    ''' client columns get a picker button when the matching option is on. Time and date text
    ''' columns are masked and typed as DateTime. Every non-date column has its editor saved into
    ''' FilterEditType and is then made NoEdit, so DoGridOptions can copy the editor back for the
    ''' columns listed in its layout. Options must already be loaded.
    ''' </summary>
    Private Sub LoadJobCardDefaults(ByVal grid As Janus.Windows.GridEX.GridEX)

        For Each gridCol As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns

            If gridCol.MaxLength > MIN_MAXLENGTH_BEFORE_WRAP Then
                gridCol.MaxLines = 99
                gridCol.WordWrap = True
            End If

            ' Clears any earlier back colour, so only the read-only key columns below get the
            ' no-edit shading.
            gridCol.CellStyle.BackColor = Drawing.Color.Empty
            grid.UseCompatibleTextRendering = True

            If gridCol.DataTypeCode = System.TypeCode.DateTime Then
                Select Case gridCol.Key
                    Case "jobDate1", "jobDate2", "jobDate3"
                        gridCol.FormatString = SharedUserSettings.ShortDateFormat
                    Case Else
                        gridCol.FormatString = SharedUserSettings.ShortDateTimeFormat
                End Select
                gridCol.DefaultGroupFormatString = SharedUserSettings.ShortDateFormat
                gridCol.TotalFormatString = SharedUserSettings.ShortDateFormat
                gridCol.FilterEditType = Janus.Windows.GridEX.FilterEditType.DateTimePicker
                gridCol.EditType = Janus.Windows.GridEX.EditType.DateTimePicker
                gridCol.Visible = False
                gridCol.ColumnType = Janus.Windows.GridEX.ColumnType.Text
                gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                gridCol.ButtonImage = My.Resources.delete
                gridCol.ButtonToolTipText = "Clear Date"
            Else
                Select Case gridCol.Key
                    ' The picker buttons are only added when the matching option is on; the
                    ' button's click handling lives in the forms.
                    Case "jobPaymentBy"
                        If Options.optUsePaymentByDDL Then
                            gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                            gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                            gridCol.ButtonImage = My.Resources.group_small
                            gridCol.ButtonToolTipText = "Click to select Client"
                        End If
                    Case "jobFromClient"
                        If Options.optUseFromDDL Then
                            gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                            gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                            gridCol.ButtonImage = My.Resources.group_small
                            gridCol.ButtonToolTipText = "Click to select Client"
                        End If
                    Case "jobToClient"
                        If Options.optUseToDDL Then
                            gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                            gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                            gridCol.ButtonImage = My.Resources.group_small
                            gridCol.ButtonToolTipText = "Click to select Client"
                        End If
                    ' Time columns take four digits through the "00:00" mask and show them in
                    ' 24-hour "HH:mm" form, stored as DateTime.
                    Case "requiredtime", "dispatchtime"
                        gridCol.InputMask = "00:00"
                        gridCol.FormatString = "HH:mm"
                        gridCol.DataTypeCode = TypeCode.DateTime
                        gridCol.EditTarget = Janus.Windows.GridEX.EditTarget.TextBox
                        gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                        gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                        gridCol.ButtonImage = My.Resources.delete
                        gridCol.ButtonToolTipText = "Clear date & time"
                    ' Date columns use a "00/00/0000" mask but display in the user's short date
                    ' format; both columns get a delete button for clearing the value.
                    Case "requireddate", "dispatchdate"
                        gridCol.InputMask = "00/00/0000"
                        gridCol.FormatString = SharedUserSettings.ShortDateFormat
                        gridCol.DataTypeCode = TypeCode.DateTime
                        gridCol.EditTarget = Janus.Windows.GridEX.EditTarget.TextBox
                        gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                        gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                        gridCol.ButtonImage = My.Resources.delete
                        gridCol.ButtonToolTipText = "Clear date & time"

                    ' These columns are set to NoEdit before the copy below, so NoEdit is also
                    ' what gets saved in FilterEditType. They stay read-only even after
                    ' DoGridOptions restores editors, and they are shaded with the no-edit colour.
                    Case "jobResponseTime", "jobJobNumber", "jobJobRID"
                        gridCol.EditType = Janus.Windows.GridEX.EditType.NoEdit
                        gridCol.CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
                End Select
                ' Saves the column's editor in FilterEditType; DoGridOptions reads it back in card
                ' view after this line sets EditType to NoEdit.
                gridCol.FilterEditType = gridCol.EditType
                gridCol.EditType = Janus.Windows.GridEX.EditType.NoEdit
                gridCol.Visible = False

            End If

        Next

        If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
        With SupportEntities

            ' City, list and suburb value lists are only attached when their source has rows, so
            ' an empty source leaves the column as plain text instead of an empty combo.
            If Not .Cities.Count.Equals(0) Then
                FillValueList(grid, "jobToCity", "ctyCityName", "ctyCityName", .Cities)
                FillValueList(grid, "jobFromCity", "ctyCityName", "ctyCityName", .Cities)
            End If

            FillValueList(grid, "jobEmailStatus", "Key", "Value", .EmailStatuses.DefaultView)
            ' Same order as in the table view: every status is named for display, and the editor
            ' offers only the statuses marked to show in the list.
            Dim v_StatusView As New CollectionView(SupportEntities.JobStatuses)
            FillValueList(grid, "jobSusRID", "susRID", "susDisplayName", v_StatusView)
            v_StatusView.ApplyFilter("susShowInList", True, DispatchGateEnums.FilterOperand.Equals)
            FillEditValueList(grid, "jobSusRID", "susRID", "susDisplayName", v_StatusView)
            FillValueList(grid, "jobType", "typTypeName", "typTypeName", .JobTypes)
            If Not .List1.Count.Equals(0) Then FillValueList(grid, "jobList1", "lstDescription", "lstDescription", .List1)
            If Not .List2.Count.Equals(0) Then FillValueList(grid, "jobList2", "lstDescription", "lstDescription", .List2)
            If Not .List3.Count.Equals(0) Then FillValueList(grid, "jobList3", "lstDescription", "lstDescription", .List3)
            If Not .List4.Count.Equals(0) Then FillValueList(grid, "jobList4", "lstDescription", "lstDescription", .List4)
            If Not .List5.Count.Equals(0) Then FillValueList(grid, "jobList5", "lstDescription", "lstDescription", .List5)
            If Not .List6.Count.Equals(0) Then FillValueList(grid, "jobList6", "lstDescription", "lstDescription", .List6)
            If Not .List7.Count.Equals(0) Then FillValueList(grid, "jobList7", "lstDescription", "lstDescription", .List7)
            If Not .List8.Count.Equals(0) Then FillValueList(grid, "jobList8", "lstDescription", "lstDescription", .List8)
            If Not .List9.Count.Equals(0) Then FillValueList(grid, "jobList9", "lstDescription", "lstDescription", .List9)
            If Not .Suburbs.Count.Equals(0) Then
                FillValueList(grid, "jobToSuburb", "subSuburbName", "subSuburbName", .Suburbs)
                FillValueList(grid, "jobFromSuburb", "subSuburbName", "subSuburbName", .Suburbs)
            End If
            FillValueList(grid, "jobVehicle", "vehDisplayName", "vehDisplayName", .Vehicles)
            ' Zones again get a 0-valued item for jobs without a zone.
            FillValueList(grid, "jobZonRID", "zonRID", "zonDisplayName", .Zones, , True, 0)
            FillValueList(grid, "jobDispatchCentreRID", "dcrRID", "dcrName", .DispatchCentres)

            'Payment by and To / From Client boxes are set using button image click events in both card and grid views
        End With


    End Sub

    ''' <summary>
    ''' Table-view client defaults. Date columns get a short date format and a calendar drop-down
    ''' editor. Non-date columns keep their editor and have it copied into FilterEditType. Every
    ''' column is hidden until DoGridOptions applies the layout.
    ''' </summary>
    Private Sub LoadClientsDefaults(ByVal grid As Janus.Windows.GridEX.GridEX)

        If grid.View = Janus.Windows.GridEX.View.Table Then
            If Not grid.RootTable.RowHeight.Equals(SharedUserSettings.GridRowHeight) Then grid.RootTable.RowHeight = SharedUserSettings.GridRowHeight
        End If
        For Each gridCol As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns
            If grid.View = Janus.Windows.GridEX.View.CardView Then
                If gridCol.MaxLength > MIN_MAXLENGTH_BEFORE_WRAP Then
                    gridCol.MaxLines = 99
                    gridCol.WordWrap = True
                End If
            End If
            ' Set on each pass of the loop; the value is the same every time.
            grid.UseCompatibleTextRendering = True

            If gridCol.DataTypeCode = System.TypeCode.DateTime Then
                gridCol.FormatString = SharedUserSettings.ShortDateFormat
                gridCol.DefaultGroupFormatString = SharedUserSettings.ShortDateFormat
                gridCol.TotalFormatString = SharedUserSettings.ShortDateFormat
                gridCol.FilterEditType = Janus.Windows.GridEX.FilterEditType.DateTimePicker
                gridCol.EditType = Janus.Windows.GridEX.EditType.CalendarDropDown
                gridCol.Visible = False
                gridCol.ColumnType = Janus.Windows.GridEX.ColumnType.Text
            Else
                gridCol.FilterEditType = gridCol.EditType
                gridCol.Visible = False
            End If

            gridCol.HeaderStyle.Font = SharedUserSettings.HeaderFont
            gridCol.CellStyle.Font = SharedUserSettings.RowFont
        Next

        If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
        With SupportEntities


            ' Both default vehicle columns look up vehicles by display name; zones add a 0-valued
            ' item, and the rating, status, city and suburb lists are only attached when they have
            ' rows.
            FillValueList(grid, "cliDefaultVehicle", "vehDisplayName", "vehDisplayName", .Vehicles)
            FillValueList(grid, "cliDefaultVehicle2", "vehDisplayName", "vehDisplayName", .Vehicles)
            FillValueList(grid, "cliZonRID", "zonRID", "zonDisplayName", .Zones, , True, 0)
            FillValueList(grid, "cliDispatchCentreRID", "dcrRID", "dcrName", .DispatchCentres)

            If Not .ClientRating.Count.Equals(0) Then FillValueList(grid, "cliClientRating", "craDisplayName", "craDisplayName", .ClientRating)
            If Not .ClientStatus.Count.Equals(0) Then FillValueList(grid, "cliClientStatus", "cstDisplayName", "cstDisplayName", .ClientStatus)
            If Not .CreditRating.Count.Equals(0) Then FillValueList(grid, "cliCreditRating", "creDisplayName", "creDisplayName", .CreditRating)
            If Not .Cities.Count.Equals(0) Then
                FillValueList(grid, "cliPhysicalCity", "ctyCityName", "ctyCityName", .Cities)
                FillValueList(grid, "cliInvoiceCity", "ctyCityName", "ctyCityName", .Cities)
            End If
            If Not .Suburbs.Count.Equals(0) Then
                FillValueList(grid, "cliSuburb1", "subSuburbName", "subSuburbName", .Suburbs)
                FillValueList(grid, "cliSuburb2", "subSuburbName", "subSuburbName", .Suburbs)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the pricing type column, mapping type IDs to type names; failures are logged, not
    ''' raised.
    ''' </summary>
    Friend Sub LoadPricingValueLists(ByVal grid As Janus.Windows.GridEX.GridEX)
        Try
            If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
            FillValueList(grid, "prcTypeRID", "typTypeRID", "typTypeName", SupportEntities.JobTypes)

        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a new list of named row styles on each call, one per key. Each style has a fully
    ''' opaque back colour. The fore colour is black except for Deleted, RedWhiteBold and Warning1
    ''' to Warning3, which use white text. RedWhiteBold, Warning1 and Warning2 are also bold.
    ''' </summary>
    Friend Function GetDefaultGridFormatStyles() As List(Of Janus.Windows.GridEX.GridEXFormatStyle)

        Dim styleList As New List(Of Janus.Windows.GridEX.GridEXFormatStyle)
        Dim afs As Janus.Windows.GridEX.GridEXFormatStyle

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "NewJob"
        ' The three-argument FromArgb always gives an opaque colour; here it is white, the same
        ' colour Complete uses.
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Dispatch"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Dispatching"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "WaitingOnDevice"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Received"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(102, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Accepted"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(102, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Started"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Stalled"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Complete"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Closed"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "User1"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "User2"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "User3"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "User4"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "User5"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(176, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "NoShow"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Cancelled"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Recall"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Recalling"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "NoDebtor"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Deleted"
        ' Deleted rows use a dark grey back with white text, the only non-warning style with light
        ' text.
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        ' Pure red with bold white text.
        afs.Key = "RedWhiteBold"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.FontBold = Janus.Windows.GridEX.TriState.True
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        ' Warning1 to Warning4 go from dark red to light orange; only the first two are bold, and
        ' Warning4 returns to black text.
        afs.Key = "Warning1"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.FontBold = Janus.Windows.GridEX.TriState.True
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Warning2"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(0, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        afs.FontBold = Janus.Windows.GridEX.TriState.True
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Warning3"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(0, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        styleList.Add(afs)

        afs = New Janus.Windows.GridEX.GridEXFormatStyle
        afs.Key = "Warning4"
        afs.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(51, Byte), Integer))
        afs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        styleList.Add(afs)

        Return styleList
    End Function

    ''' <summary>
    ''' Wraps the given bytes in a MemoryStream, which reads from the array passed in. Nothing in,
    ''' or any failure, gives Nothing back, and the caller must dispose the stream.
    ''' </summary>
    Friend Function ConvertBytesToMemoryStream(ImageData As Byte()) As IO.MemoryStream
        Try
            If IsNothing(ImageData) Then Return Nothing
            Return New IO.MemoryStream(ImageData)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Replaces a column's caption only when ClientsFieldLabelsHashtable has a non-empty label for
    ''' its key; missing keys give Nothing and leave the caption as it is.
    ''' </summary>
    Friend Sub DoClientsColumnLabels(ByVal grid As Janus.Windows.GridEX.GridEX)
        Dim ColLabel As String

        For Each gridCol As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns
            ColLabel = CStr(ClientsFieldLabelsHashtable(gridCol.Key))
            If Not String.IsNullOrEmpty(ColLabel) Then
                gridCol.Caption = ColLabel
            End If
        Next
    End Sub

    ''' <summary>
    ''' The function result starts as False, so it is True only when at least one printer is
    ''' installed.
    ''' </summary>
    Friend Function PrinterIsInstalled() As Boolean
        If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 Then
            PrinterIsInstalled = True
        End If
    End Function

    ''' <summary>
    ''' Card-view client defaults, built like LoadJobCardDefaults. The date fields "cliDate1" to
    ''' "cliDate3" show a short date and other dates show date and time, each with a clear button.
    ''' Every non-date column has its editor saved into FilterEditType and set to NoEdit, for
    ''' DoGridOptions to restore for the columns in its layout.
    ''' </summary>
    Private Sub LoadClientsCardDefaults(ByVal grid As Janus.Windows.GridEX.GridEX)
        For Each gridCol As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns
            If gridCol.MaxLength > MIN_MAXLENGTH_BEFORE_WRAP Then
                gridCol.MaxLines = 99
                gridCol.WordWrap = True

            End If
            grid.UseCompatibleTextRendering = True

            If gridCol.DataTypeCode = System.TypeCode.DateTime Then
                Select Case gridCol.Key
                    Case "cliDate1", "cliDate2", "cliDate3"
                        gridCol.FormatString = SharedUserSettings.ShortDateFormat
                    Case Else
                        gridCol.FormatString = SharedUserSettings.ShortDateTimeFormat
                End Select
                gridCol.DefaultGroupFormatString = SharedUserSettings.ShortDateFormat
                gridCol.TotalFormatString = SharedUserSettings.ShortDateFormat
                gridCol.FilterEditType = Janus.Windows.GridEX.FilterEditType.DateTimePicker
                gridCol.EditType = Janus.Windows.GridEX.EditType.DateTimePicker
                gridCol.Visible = False
                gridCol.ColumnType = Janus.Windows.GridEX.ColumnType.Text
                gridCol.ButtonDisplayMode = Janus.Windows.GridEX.CellButtonDisplayMode.MouseOver
                gridCol.ButtonStyle = Janus.Windows.GridEX.ButtonStyle.Image
                gridCol.ButtonImage = My.Resources.delete
                gridCol.ButtonToolTipText = "Clear Date"
            Else

                gridCol.FilterEditType = gridCol.EditType
                gridCol.EditType = Janus.Windows.GridEX.EditType.NoEdit
                gridCol.Visible = False
            End If
        Next

        ' Fills the same client value lists as the table view, with the same rule of skipping
        ' lists that have no rows.
        If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
        With SupportEntities

            FillValueList(grid, "cliDefaultVehicle", "vehDisplayName", "vehDisplayName", .Vehicles)
            FillValueList(grid, "cliDefaultVehicle2", "vehDisplayName", "vehDisplayName", .Vehicles)
            FillValueList(grid, "cliZonRID", "zonRID", "zonDisplayName", .Zones, , True, 0)
            FillValueList(grid, "cliDispatchCentreRID", "dcrRID", "dcrName", .DispatchCentres)

            If Not .ClientRating.Count.Equals(0) Then FillValueList(grid, "cliClientRating", "craDisplayName", "craDisplayName", .ClientRating)
            If Not .ClientStatus.Count.Equals(0) Then FillValueList(grid, "cliClientStatus", "cstDisplayName", "cstDisplayName", .ClientStatus)
            If Not .CreditRating.Count.Equals(0) Then FillValueList(grid, "cliCreditRating", "creDisplayName", "creDisplayName", .CreditRating)
            If Not .Cities.Count.Equals(0) Then
                FillValueList(grid, "cliPhysicalCity", "ctyCityName", "ctyCityName", .Cities)
                FillValueList(grid, "cliInvoiceCity", "ctyCityName", "ctyCityName", .Cities)
            End If
            If Not .Suburbs.Count.Equals(0) Then
                FillValueList(grid, "cliSuburb1", "subSuburbName", "subSuburbName", .Suburbs)
                FillValueList(grid, "cliSuburb2", "subSuburbName", "subSuburbName", .Suburbs)
            End If
        End With

    End Sub

    ''' <summary>
    ''' One selectable job field: a list position, a caption, and the field's ID and name. The
    ''' parameterless constructor sets Id to -1, while GetJobSourceFields numbers its entries from
    ''' 0.
    ''' </summary>
    Friend Class JobSourceField

        Private m_ID As Integer
        Private m_DisplayName As String = String.Empty
        Private m_FieldID As Integer
        Private m_FieldName As String = String.Empty

        Public Sub New()
            m_ID = -1
            m_DisplayName = String.Empty
            m_FieldID = 0
            m_FieldName = String.Empty
        End Sub

        Public Sub New(ByVal ID As Integer, ByVal displayName As String, ByVal fieldID As Integer, ByVal fieldName As String)
            m_ID = ID
            m_DisplayName = displayName
            m_FieldID = fieldID
            m_FieldName = fieldName
        End Sub


        Public Property Id As Integer
            Get
                Return m_ID
            End Get
            Set(value As Integer)
                m_ID = value
            End Set
        End Property

        Public Property DisplayName As String
            Get
                Return m_DisplayName
            End Get
            Set(value As String)
                m_DisplayName = value
            End Set
        End Property

        Public Property FieldID As Integer
            Get
                Return m_FieldID
            End Get
            Set(value As Integer)
                m_FieldID = value
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return m_FieldName
            End Get
            Set(value As String)
                m_FieldName = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wraps the field list; the constructor creates an empty list, so Fields is not Nothing until
    ''' a caller replaces it.
    ''' </summary>
    Friend Class JobSourceFields

        Public Sub New()
            Fields = New List(Of JobSourceField)
        End Sub

        Public Property Fields() As List(Of JobSourceField)


    End Class

    ''' <summary>
    ''' Same as the overload below, with "None" as the text of the first entry.
    ''' </summary>
    Friend Function GetJobSourceFields() As JobSourceFields
        Return GetJobSourceFields("None")
    End Function

    ''' <summary>
    ''' Builds a selection list whose first entry has Id 0, the caption "[noneText]", FieldID 0 and
    ''' FieldName noneText. One entry per custom label row for "Jobs" follows, numbered from 1. With
    ''' noneText "None" and two rows, the Ids are 0, 1 and 2, and the first caption is "[None]".
    ''' </summary>
    Friend Function GetJobSourceFields(ByVal noneText As String) As JobSourceFields

        Dim fields As New JobSourceFields
        Dim i As Integer = 0

        fields.Fields.Add(New JobSourceField(i, String.Format("[{0}]", noneText), 0, noneText))


        Using ta As New ZenveraLibDSTableAdapters.zenveraCustomLabelsTableAdapter
            ta.Connection = modDatabaseLocation.ZenveraLibConn

            Dim dt As New ZenveraLibDS.zenveraCustomLabelsDataTable
            Dim errCount As Integer
            ' Retries the read while HandledException allows it. If it gives up, the loop ends and
            ' the rows already read, possibly none, are used, so the list may hold only the none
            ' entry.
            While True
                Try
                    ta.FillBy(dt, "Jobs")
                    Exit While
                Catch ex As Exception
                    errCount += 1
                    If HandledException(ex, MethodBase.GetCurrentMethod.Name.ToString, errCount) Then
                        Continue While
                    Else
                        Exit While
                    End If
                End Try
            End While

            For Each dr As ZenveraLibDS.zenveraCustomLabelsRow In dt.Rows

                i += 1
                ' Same caption rule as DoGridOptions: a non-empty custom label, otherwise the
                ' field's display name.
                If Not dr.IsflbFieldLabelNull AndAlso Not String.IsNullOrEmpty(dr.flbFieldLabel) Then
                    fields.Fields.Add(New JobSourceField(i, dr.flbFieldLabel, dr.fsrFieldID, dr.fsrFieldName))
                Else
                    fields.Fields.Add(New JobSourceField(i, dr.fsrDisplayName, dr.fsrFieldID, dr.fsrFieldName))
                End If
            Next

        End Using

        Return fields
    End Function

#End Region

    Public Property LoggedInUser As DispatchGateUser

    ''' <summary>
    ''' Sets default values by column type. String columns default to an empty string and use an
    ''' empty string as their empty value; Boolean columns default to False; every numeric type
    ''' defaults to 0. Columns of other types, such as DateTime, are left untouched.
    ''' </summary>
    Friend Sub SetGridEmptyStringDefaults(ByVal grid As Janus.Windows.GridEX.GridEX)
        Try
            For Each gridCol As Janus.Windows.GridEX.GridEXColumn In grid.RootTable.Columns
                Select Case gridCol.DataTypeCode
                    Case TypeCode.String
                        gridCol.DefaultValue = String.Empty
                        gridCol.EmptyStringValue = String.Empty
                    Case TypeCode.Boolean
                        gridCol.DefaultValue = False
                    Case TypeCode.SByte, TypeCode.Byte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                        gridCol.DefaultValue = 0
                End Select
            Next
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

End Module
