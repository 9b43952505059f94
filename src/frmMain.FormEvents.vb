' Runs the main dispatcher window: it restores and saves the window's size and state, performs a
' fixed startup sequence, and routes menu, tab and grid events to shared helpers. The constructor
' reads the size and state from SharedUserSettings, and FormClosing writes them back. Load then
' prepares options, images, grids and data adapters before the first RefreshMainGrids call. Tab
' changes load each secondary tab's data once, tracked by initial...Loaded flags, and set
' focusedJobsGrid to the active jobs grid. Grid delete, edit and selection events, plus the
' new-job and client-import commands, call shared methods that change jobs and then refresh the
' affected grid.
Imports Lorrinix.dispatchGateJob
Imports Janus.Windows.GridEX
Imports Janus.Windows.Common
Imports Lorrinix.Common
Imports ClosedXML.Excel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private WithEvents tmrMainGridRefresh As Timer = New Timer
    'Prosp. 1.4.5.30 22/01/2016
    Private currentSearchWhere As String = String.Empty
    Private WithEvents hiddenTabs As List(Of TabPage) = New List(Of TabPage)

#Region " Form Functions "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        modLogging.LogMessage("Dispatcher initializing ({0})", "frmMain_New")

        ' These values are the ones frmMain_FormClosing stores, so the window reopens at the size
        ' and state it had when it was closed.
        Me.Size = SharedUserSettings.MainFormSize
        Me.WindowState = SharedUserSettings.MainFormState
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        LogMessage("Dispatcher closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString)

        ' Size is saved only in Normal state, because a maximized or minimized form does not
        ' report its restorable size. Closing while maximized keeps the last normal size.
        If Me.WindowState = FormWindowState.Normal Then

            SharedUserSettings.MainFormSize = Me.Size
        End If

        ' Minimized is never stored, so the next start cannot open minimized. Closing while
        ' minimized keeps whichever state was saved before.
        If Me.WindowState <> FormWindowState.Minimized Then

            SharedUserSettings.MainFormState = Me.WindowState

        End If

    End Sub

    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' These shortcuts work only with Ctrl held. 121, 122 and 123 are the key codes of
        ' F10, F11 and F12.
        If e.Control Then

            Select Case CInt(e.KeyCode)

                Case 121

                    'F10
                    LoadReportMaintenance()

                Case 122

                    'F11
                    LoadExportReportMaintenance()

                Case 123

                    'F12

                    If e.Control Then

                        Using frm As frmRunCustomSqlScript = New frmRunCustomSqlScript

                            frm.ShowDialog()
                            frm.Dispose()

                        End Using

                    End If

            End Select

        End If

    End Sub

    ''' <summary>
    ''' The startup steps run in a fixed order, so SetMainDataAdapters comes before the first
    ''' RefreshMainGrids call and the settings handler is attached only after that call.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            LogMessage("Dispatcher loading ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            'Set the main form caption (registration status)
            SetEditionAndCaption()
            Me.Text = RegistrationCaption

            'Added 1.4.5.23-1.11.2010 Version label on the form
            tssVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)

            ' When an update is found, the application exits and none of the setup below runs, so
            ' formHasLoaded is never set.
            If CheckForApplicationUpdates() Then

                Application.Exit()

            Else

                'UPG 1.2.21
                'Hides all tab other than dispatch tab
                HideTabPages()

                'Load the option table 
                GetOptions()

                'CLI 
                SetClientDefaults()

                LoadHashtables()

                LoadImageList()

                LoadReportsFromDatabase()

                'custommenus 1.4.5.28 06/05/2011
                InitializeCustomMenuItems()

                'custommenus 1.4.5.28 06/05/2011
                SetAlertMenuVisibility()

                'UPG 1.4.1.7
                SetDispatchCentreAlertMenu()

                SetViewMenuItems()

                SetGridSplitRatio()

                SetMainGridsVisibility()

                'Enable/Disable split ratio menu 
                EnableGridRatioMenu()

                'set the focused grid for dispatch tab
                SetFocsedDispatchGrid()

                'set grid options
                SetGridOptions()

                'create the data adapters
                SetMainDataAdapters()

                RefreshMainGrids(False, True, True)

                ' The handler is attached after the first grid refresh, so changes made to
                ' settings during setup do not reach SharedUserSettingsChanged.
                AddHandler SharedUserSettings.PropertyChanged, AddressOf SharedUserSettingsChanged

                ' If selecting the timeline changes the tab index, tcMain_SelectedIndexChanged
                ' runs and builds the timeline control there.
                If SharedUserSettings.Timeline.DefaultView Then
                    EnableTabPage(tabTimeline, True)
                    tcMain.SelectedTab = tabTimeline
                End If

                ' The splash is closed only after the whole setup sequence has finished without an
                ' exception.
                frmSplash.Close()
                frmSplash.Dispose()

                'After form loading set flag
                formHasLoaded = True
            End If

        Catch ex As Exception

            ' A startup exception is only logged. The form still opens, but formHasLoaded stays
            ' unset and the splash is not closed here.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try
    End Sub


    ''' <summary>
    ''' Closed, Clients, Archived and Recurring load their data on first selection only. Each flag
    ''' is set before its load, so a load that throws is not tried again on the next selection.
    ''' </summary>
    Private Sub tcMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tcMain.SelectedIndexChanged

        Dim tc As TabControl = TryCast(sender, TabControl)

        If tc IsNot Nothing Then

            LogMessage("Tab selection changed to [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tc.SelectedTab.Name)

            Select Case tc.SelectedTab.Name

                Case tabClosed.Name

                    If Not initialClosedDataLoaded Then
                        initialClosedDataLoaded = True
                        LoadClosedData()
                    End If

                    ' focusedJobsGrid records which jobs grid belongs to the tab now shown.
                    focusedJobsGrid = gexClosed

                Case tabClients.Name

                    If Not initialClientsDataLoaded Then
                        initialClientsDataLoaded = True
                        LoadClientsData(False)
                    End If

                    focusedJobsGrid = gexClients

                Case tabArchived.Name

                    If Not initialArchivedDataLoaded Then
                        initialArchivedDataLoaded = True
                        LoadArchivedData()
                    End If

                    focusedJobsGrid = gexArchived

                Case tabRecurring.Name

                    If Not initialRecurringDataLoaded Then
                        initialRecurringDataLoaded = True
                        LoadRecurringData(False)
                    End If

                    ' Recurring, like any tab not listed here, leaves no focused jobs grid.
                    focusedJobsGrid = Nothing

                Case tabDispatch.Name

                    ' The Dispatch tab holds more than one grid, so SetFocsedDispatchGrid chooses
                    ' between them instead of naming a single grid here.
                    SetFocsedDispatchGrid()

                Case tabSearch.Name

                    focusedJobsGrid = gexSearch

                Case tabTimeline.Name

                    ' A new timeline control replaces the old one on every selection of this tab.
                    For Each oldUC As ucTimeline In tabTimeline.Controls.OfType(Of ucTimeline)().ToList()
                        ' The handler is detached before disposal, so the discarded control no
                        ' longer holds a delegate to this form.
                        RemoveHandler oldUC.CloseClick, AddressOf ucTimeline_CloseClick
                        tabTimeline.Controls.Remove(oldUC)
                        oldUC.Dispose()
                    Next

                    Dim tmlUC As New ucTimeline
                    tmlUC.Dock = DockStyle.Fill

                    ' Removing first leaves exactly one subscription. On a freshly created
                    ' control, the remove finds nothing to remove.
                    RemoveHandler tmlUC.CloseClick, AddressOf ucTimeline_CloseClick
                    AddHandler tmlUC.CloseClick, AddressOf ucTimeline_CloseClick

                    tabTimeline.Controls.Add(tmlUC)

                Case Else

                    focusedJobsGrid = Nothing

            End Select

        End If

    End Sub
    Private Sub gexMessages_RowDoubleClick(sender As Object, e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexMessages.RowDoubleClick

        If e.Row IsNot Nothing Then

            ' frmMsg is created on the first double-click and reused on every later one.
            If frmMsg Is Nothing Then frmMsg = New frmMessages

            ' The flag is True only for record rows whose mmoStatusID is 2 or 3. Group or header
            ' rows always pass False.
            frmMsg.ShowDialog(e.Row.RowType = RowType.Record AndAlso (e.Row.Cells("mmoStatusID").Value.Equals(2) Or e.Row.Cells("mmoStatusID").Value.Equals(3)))

            RefreshGridAfterEdit(gexMessages.Name)

        End If

    End Sub

    ''' <summary>
    ''' Rows whose display name starts with the fixed prefix, or equals "System Message", get an
    ''' icon chosen from the start of their note: "Warning..." gives image 5, "Error..." gives 6,
    ''' and any other text gives 4. All other rows use their status value as the image index.
    ''' </summary>
    Private Sub gexMessages_FormattingRow(sender As Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexMessages.FormattingRow


        Dim status As Integer? = e.Row.Cells("mmoStatusID").Value
        Dim displayName As String = e.Row.Cells("mmoDisplayName").Value.ToString()
        Dim message As String

        If displayName.StartsWith("dispatchGate") OrElse displayName.Equals("System Message") Then

            message = e.Row.Cells("mmoNote").Value.ToString()

            Select Case True

                Case message.StartsWith("Warning")

                    e.Row.Cells("mmoStatusID").ImageIndex = 5 'eImageMessageWarning
                    Exit Select

                Case message.StartsWith("Error")

                    e.Row.Cells("mmoStatusID").ImageIndex = 6 'eImageMessageError


                Case Else

                    e.Row.Cells("mmoStatusID").ImageIndex = 4 'eImageMessageInformation

            End Select

        Else

            ' A null status gives image index 0.
            e.Row.Cells("mmoStatusID").ImageIndex = status.GetValueOrDefault()

        End If

    End Sub


    Private Sub mnuNewJobFilterOn_Click(sender As Object, e As EventArgs) Handles mnuNewJobFilterOn.Click, tsbNewJobFilter.Click

        ' The menu item and the toolbar button both open the same filter menu at the mouse
        ' position.
        cmsNewJobFilter.Show(Cursor.Position.X, Cursor.Position.Y)

    End Sub

    Private Sub mnuNewJob_Click(sender As Object, e As EventArgs) Handles tsbNewJob.Click, mnuNewJob.Click

        If (IsSpecialTrialMode) Then

            ' In special trial mode the job limit is checked before anything is created, so a new
            ' job is refused once the limit is exceeded.
            If (DataManager.Instance.IsSpecialTrialLimitExceeded) Then

                'throw a message to the user and leave.

                MessageBox.Show("The special trial version of " & ProductTitle & " only allows a total of 30 jobs in the database at one time." & ICU.NewLine & "Please delete existing jobs to continue adding jobs.",
                                ProductTitle,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)

                LogMessage(LogSeverity.Warning, "Special Trial Mode number of jobs in the database exceeded 30 no new jobs can be added ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

                Exit Sub

            End If

        End If

        'UPG 1.2.47
        Dim stJob As DispatchGateJobRecord = New DispatchGateJobRecord

        Dim stReply As DGJobReply

        stJob.AllowBlankClient = True

        'UPG 1.2.4
        '1.2.4 sets the default dispatch centre
        If Options.optUseDispatchCentre Then
            'UPG 1.2.55
            'set the dispatch centre id
            'Parameter moved to the end[It was after the StrucJob param] 27/04/2001
            stJob.jobDispatchCentreRID = LoggedInUser.DispatchCentreID

        End If

        ' stJob is the record that is logged next and handed to frmJobRecord. The reply carries
        ' only Result and Description.
        stReply = IDJ.CreateNewJob(stJob)

        ' The creation log from IDJ is written between dotted lines whatever the result.
        LogMessage(LogSeverity.DottedLine, "")

        LogMessage("Create job log ({0}){2}{1}", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, IDJ.Log, vbNewLine)

        LogMessage(LogSeverity.DottedLine, "")

        Select Case stReply.Result

            Case DGJobResult.Success

                LogMessage("New job created successfully RID [{1}] job number [{2}] about to display job record form ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, stJob.jobJobRID, stJob.jobJobNumber)


                Using frmTemp As frmJobRecord = New frmJobRecord(stJob)

                    ' Any dialog result other than Cancel refreshes gexToDispatch, the grid the
                    ' new job is listed in.
                    If frmTemp.ShowDialog() <> DialogResult.Cancel Then

                        RefreshGridAfterEdit(gexToDispatch.Name, True)

                    End If

                    frmTemp.Dispose()

                End Using
            Case Else
                ' On failure, the result and description are logged and shown to the user, and no
                ' job form opens.
                LogMessage("New job failed with result [" & stReply.Result.ToString & "] description [" & stReply.Description & "] (" & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & ")", LogSeverity.Critical)
                'UPG 2.4.9
                'When new job failed due to a database change
                MessageBox.Show("Create New Job failed with error: " & ICU.NewLine & """" & stReply.Description & """" & ICU.NewLine(2) &
                                       "Please try again or correct the issue shown above.",
                                ProductTitle,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)

        End Select

    End Sub

    Private Sub gexToDispatch_RecordUpdated(sender As Object, e As System.EventArgs) Handles gexToDispatch.RecordUpdated

            ' Every committed row edit in gexToDispatch is passed on to UpdateToDispatchData.
            UpdateToDispatchData()


    End Sub

    Private Sub gexToDispatch_SelectionChanged(sender As Object, e As System.EventArgs) Handles gexToDispatch.SelectionChanged

        ' Each selection handler passes its own grid's status label. TryCast gives Nothing when
        ' the sender is not a GridEX.
        Dim g As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)

        UpdateLabelToJobNumber(tslToDispatchStatus, g)

    End Sub

    Private Sub gex_DeletingRecords(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gexToDispatch.DeletingRecords, gexClosed.DeletingRecords, gexDispatched.DeletingRecords

        Dim gex As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)

        ' Cancel is set first, so the grid never removes rows by itself. Jobs in all three grids
        ' are deleted only through DeleteSelectedJobs, and the grid is then reloaded.
        e.Cancel = True

        If gex IsNot Nothing Then

            DeleteSelectedJobs(gex)
            RefreshGridAfterEdit(gex.Name)

        End If

    End Sub

    Private Sub gexDispatched_SelectionChanged(sender As Object, e As System.EventArgs) Handles gexDispatched.SelectionChanged

        Dim g As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)

        UpdateLabelToJobNumber(tslDispatchedStatus, g)

    End Sub

    Private Sub gexClosed_SelectionChanged(sender As Object, e As System.EventArgs) Handles gexClosed.SelectionChanged

        Dim g As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)

        UpdateLabelToJobNumber(tslClosedStatus, g)

    End Sub

    Private Sub gexArchived_SelectionChanged(sender As Object, e As System.EventArgs) Handles gexArchived.SelectionChanged

        Dim g As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)

        UpdateLabelToJobNumber(tslArchivedStatus, g)

    End Sub

#End Region

#Region "Form Menus"

    Private Sub mnuImportClients_Click(sender As Object, e As EventArgs) Handles mnuImportClients.Click

        Try
            'Prosp. 1.4.5.55 16/12/2015
            'import clients menu option was allowed without password
            'viewing detailed guide video and log files

            'Added user authentication
            If Not userAuthenticated Then
                ' Full access level is required. userAuthenticated keeps a True result, so later
                ' imports in the same session skip the prompt.
                userAuthenticated = LoggedInUser.Authenticate("{0} to Import Clients.", DispatchGateEnums.AccessLevel.Full)
            End If

            If (userAuthenticated) Then
                Using frm As New frmImportClients
                    frm.ShowDialog()
                    frm.Dispose()
                End Using
            Else
                ' A refused or cancelled authentication is only logged, and the import form does
                ' not open.
                LogMessage("User not authenticated import clients not allowed ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            End If

        Catch ex As Exception

            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

        End Try


    End Sub

#End Region

End Class
