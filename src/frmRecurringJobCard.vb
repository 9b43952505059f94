' Edits one recurring job, its recurrence patterns and the client lookups that fill the job's
' fields. The constructor wraps the job in a one-item collection bound to gexRecurring, fills
' dtPattern from the database by the job's RID and binds the client grid to the shared
' SupportEntities list. A committed job row is inserted or updated through DataManager, and
' pattern grid edits are written back with a table adapter. Patterns can also be edited in a
' dialog, after which the table is reloaded. Every successful save sets m_DataChanged, which
' callers read through DataChanged.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Security.Permissions
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock

Public Class frmRecurringJobCard

    ''' <summary>
    ''' Holds just the one job passed to the constructor. The collection lets it bind to the card
    ''' grid, and code throughout reads it as recurringJobs(0).
    ''' </summary>
    Private recurringJobs As Collection(Of DispatchGateJobRecord) = New Collection(Of DispatchGateJobRecord)
    ''' <summary>
    ''' Keeps one instance for the form's lifetime, because it stays bound to gexRecurrencePattern.
    ''' Loads fill this table and saves write it back, so both must act on the same object.
    ''' </summary>
    Private dtPattern As DispatcherDS.RecurrencePatternDataTable = New DispatcherDS.RecurrencePatternDataTable
    ''' <summary>
    ''' Chooses insert or update when the job row is committed. It starts False unless the
    ''' two-argument constructor sets it, and it turns False after the first successful insert, so
    ''' later edits become updates.
    ''' </summary>
    Private isNewRecurringJob As Boolean
    ''' <summary>
    ''' Matches the Windows CS_NOCLOSE class style, which CreateParams ORs into the window class to
    ''' disable the title bar close button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200


    ''' <summary>
    ''' Initialise the instance with a template
    ''' </summary>
    ''' <param name="recurringJob">The DispatchGateJobRecord from which to act as a template. Dummy data entry values will be left intact.</param>
    Public Sub New(ByVal recurringJob As DispatchGateJobRecord)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        modLogging.LogMessage("Recurring Job Card loading ({0})", "frmRecurringJobCard_New")


        ' Must come before LoadRecurrencePatternData, which skips loading when the collection is
        ' empty and otherwise filters by recurringJobs(0).jobJobRID.
        Me.recurringJobs.Add(recurringJob)
        ' Loads only while upnRecurrence is open. A template whose RID has no stored patterns
        ' leaves the table empty.
        LoadRecurrencePatternData()

        Me.gexRecurring.DataSource = Me.recurringJobs
        Me.gexRecurrencePattern.DataSource = Me.dtPattern

        ' Set grid options.
        DoGridOptions(Me.gexRecurring)
        DoClientsColumnLabels(Me.gexClients)

        ' Creates the shared support data only if nothing has made it yet, so an existing instance
        ' and its client list are reused.
        If SupportEntities Is Nothing Then
            SupportEntities = New SupportTableData
        End If

        Me.gexClients.DataSource = SupportEntities.Clients

        ' Shows whatever RID the template carries. For an unsaved job this is the template's
        ' value, for example 0, until an insert assigns a new one.
        Me.upnRecurringJobRecord.Text = String.Format("Recurring Job Number {0}", recurringJob.jobJobRID)
    End Sub

    ''' <summary>
    ''' Initialise the instance based on a recurring job template and identify if this is a new recurring job or not
    ''' </summary>
    ''' <param name="recurringJob">The DispatchGateJobRecord from which to act as a template. Dummy data entry values will be left intact.</param>
    ''' <param name="addingNewJob">Boolean indicating if this is a new job being added or not</param>
    Public Sub New(ByVal recurringJob As DispatchGateJobRecord, ByVal addingNewJob As Boolean)
        ' Runs all of the one-argument setup first, including the pattern load, and only then
        ' records whether the job is new.
        Me.New(recurringJob)

        Me.isNewRecurringJob = addingNewJob
    End Sub

    Private Sub frmRecurringJobCard_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        modLogging.LogMessage("Recurring Job Card closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString())
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        <SecurityPermission(SecurityAction.LinkDemand, Flags:=SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' ORing keeps every class style the base form already set and adds only the no-close
            ' bit.
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property

    Private Sub tsbClose_Click(sender As System.Object, e As System.EventArgs) Handles tsbClose.Click
        ' Pushes any cell edit still in progress into the bound job before the form goes away, so
        ' the last change is committed rather than dropped.
        Me.gexRecurring.UpdateData()

        Me.Close()
    End Sub

    Private Sub tsbPrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles tsbPrintPreview.Click
        ' Commits only when a cell is being edited, so the preview and the caption read the
        ' current values.
        If Me.gexRecurring.EditMode = EditMode.EditOn Then
            Me.gexRecurring.UpdateData()
        End If

        Dim gexpd As GridEXPrintDocument = New GridEXPrintDocument
        With gexpd
            .GridEX = Me.gexRecurring
            ' Changes the caption on the live grid itself, not on a copy, so the caption stays
            ' after the preview closes.
            .GridEX.RootTable.Caption = String.Format("Recurring Job {0}", Me.gexRecurring.CurrentRow.Cells("jobJobRID").Value)
            ' Prints the single job card one card across, fitted to the page width.
            .CardColumnsPerPage = 1
            .FitColumns = FitColumnsMode.FitPageWidth
            .GridEX.GridLines = GridLines.Both
            .PrintBackgroundImage = False
            .PrintCellBackground = False
        End With
        Using frmPrintPreview As New frmPrintPreview(gexpd)
            frmPrintPreview.ShowDialog()
            frmPrintPreview.Dispose()
        End Using
    End Sub

    Private Sub gexRecurring_CellUpdated(sender As Object, e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexRecurring.CellUpdated
        ' Redraws the grid after a word-wrapped column changes, so the row layout reflects the new
        ' text length.
        If e.Column.WordWrap Then
            Me.gexRecurring.Refresh()
        End If
    End Sub

    Private Sub gexRecurrencePattern_AddingRecord(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gexRecurrencePattern.AddingRecord
        ' Stamps each new pattern row with the job's RID before it is added. FillByJobRID then
        ' finds it on later loads.
        Me.gexRecurrencePattern.SetValue("repJobRID", Me.recurringJobs(0).jobJobRID)
    End Sub

    Private Sub gexRecurrencePattern_LoadingRow(sender As Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexRecurrencePattern.LoadingRow
        ' Skips group, header and new-record rows; only data rows carry a RecurrencePatternRow.
        If e.Row.RowType = RowType.Record Then
            Dim drv As DataRowView = TryCast(e.Row.DataRow, DataRowView)
            Dim row As DispatcherDS.RecurrencePatternRow = DirectCast(drv.Row, DispatcherDS.RecurrencePatternRow)
            If row IsNot Nothing Then
                ' The description text comes from a pattern object built from the row by
                ' ClassHelper.CRecurringPattern, not from a stored value.
                e.Row.Cells("Description").Value = ClassHelper.CRecurringPattern(row).Description
            End If
        End If
    End Sub


    Private Sub gexRecurrencePattern_RecordAdded(sender As Object, e As System.EventArgs) Handles gexRecurrencePattern.RecordAdded

        ' Saves the new row first and then reloads, so the grid shows the rows as they now come
        ' back from the database for this job.
        Me.UpdateRecurrencePatternData()
        Me.LoadRecurrencePatternData()
    End Sub

    Private Sub gexRecurrencePattern_RecordsDeleted(sender As Object, e As System.EventArgs) Handles gexRecurrencePattern.RecordsDeleted
        ' Deletions are written to the database at once rather than waiting for the form to close.
        Me.UpdateRecurrencePatternData()
    End Sub

    Private Sub gexRecurrencePattern_RecordUpdated(sender As Object, e As System.EventArgs) Handles gexRecurrencePattern.RecordUpdated
        Me.UpdateRecurrencePatternData()
    End Sub

    ''' <summary>
    ''' Commits grid edits, then saves only if the table has pending changes. adapter.Update is
    ''' given the whole table, but it sends inserts, updates and deletes only for rows whose state
    ''' changed. If any row was affected, m_DataChanged is set. Each failure raises retryCount, and
    ''' HandledException decides whether to try again. For example, the first failure passes 1, the
    ''' second 2, and so on. Any other result ends the loop without retrying.
    ''' </summary>
    Private Sub UpdateRecurrencePatternData()
        Dim retryCount As Integer
        Do
            Try
                '' First, get all pending changes into the dataset...
                Me.gexRecurrencePattern.UpdateData()
                '' Now check dataset for changes - partial or otherwise.
                Dim changes As DispatcherDS.RecurrencePatternDataTable = dtPattern.GetChanges()
                ' DataTable.GetChanges returns Nothing when no row has been added, changed or
                ' deleted, so the adapter is never opened in that case.
                If changes IsNot Nothing Then
                    '' There are changes...
                    If changes.Rows.Count > 0 Then
                        Using adapter As New DispatcherDSTableAdapters.RecurrencePatternTableAdapter()
                            adapter.Connection = DispatcherConn
                            '' Update all records in dataset
                            Dim RecordsAffected As Integer = adapter.Update(Me.dtPattern)
                            If RecordsAffected > 0 Then
                                Me.m_DataChanged = True
                            End If
                        End Using
                    End If
                End If
            Catch ex As Exception
                retryCount += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, retryCount) = True Then
                    Continue Do
                End If
            End Try
            ' Reached after a successful pass or when HandledException declines a retry.
            Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' Fills dtPattern with the patterns for recurringJobs(0)'s RID. The load is skipped while
    ''' upnRecurrence is closed. ShowClients closes that panel, so no load happens while a client is
    ''' being picked. Failures use the same retry loop as the save.
    ''' </summary>
    Private Sub LoadRecurrencePatternData()
        Dim retryCount As Integer
        Do
            Try
                '' Only attempt to load data if it will be seen...
                If Not Me.upnRecurrence.Closed AndAlso _
                     Me.recurringJobs IsNot Nothing AndAlso Me.recurringJobs.Count > 0 Then

                    '' Only attempt to load if required
                    Using adapter As New DispatcherDSTableAdapters.RecurrencePatternTableAdapter()
                        adapter.Connection = DispatcherConn
                        adapter.FillByJobRID(Me.dtPattern, Me.recurringJobs(0).jobJobRID)
                    End Using
                End If
                ' A load that succeeded, or was skipped, ends the loop.
                Exit Do
            Catch ex As Exception
                retryCount += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, retryCount) = True Then
                    Continue Do
                End If
                ' Stops when HandledException does not ask for another attempt.
                Exit Do
            End Try
        Loop

    End Sub

    Private Sub gexRecurring_RecordUpdated(sender As System.Object, e As System.EventArgs) Handles gexRecurring.RecordUpdated
        ' The current row's bound item is the single job in recurringJobs, so any change is
        ' applied straight to that object.
        Dim job As DispatchGateJobRecord = TryCast(Me.gexRecurring.CurrentRow.DataRow, DispatchGateJobRecord)

        If job IsNot Nothing Then
            If Me.isNewRecurringJob Then
                LogMessage("Inserting new recurring job data for Client [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), job.jobPaymentBy)

                ' If the insert fails, isNewRecurringJob stays True, so the next commit tries the
                ' insert again.
                Dim InsertResult As DataInsertResult = DataManager.Instance.InsertRecurringJob(job)

                ' DataChanged is only ever set to True by a successful job save, as with
                ' pattern saves.
                If InsertResult.Succeeded Then
                    ' DataChanged becomes True only when the save is reported as succeeded.
                    Me.m_DataChanged = True

                    ' Save the newly created RID.
                    job.jobJobRID = InsertResult.NewRID

                    ' We have a new recurring job so update the variable to indicate that an update process takes place going forward
                    Me.isNewRecurringJob = False
                End If
            Else
                ' Logs the RID being updated.
                LogMessage("Updating recurring job data for Recurring Job RID [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), job.jobJobRID)

                ' The update reports success as a Boolean, and only True marks the form's data as
                ' changed.
                If DataManager.Instance.UpdateRecurringJob(job) Then
                    Me.m_DataChanged = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Set by job saves, pattern grid saves and pattern dialog changes, and never reset to False
    ''' anywhere in this form.
    ''' </summary>
    Private m_DataChanged As Boolean
    '''''<summary>
    '''''Returns <see langword="True"/> if the underlying data has been changed since either the form was opened or the last data save.
    '''''</summary>
    Friend ReadOnly Property DataChanged() As Boolean
        Get
            Return m_DataChanged
        End Get
    End Property

    Private Sub tsbCancel_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' The column button opens the selected pattern in the dialog for editing.
    ''' </summary>
    Private Sub gexRecurrencePattern_ColumnButtonClick(sender As Object, e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexRecurrencePattern.ColumnButtonClick
        DisplayRecurringPattern(False)
    End Sub

    Private Sub tsbAddNewRecurrence_Click(sender As System.Object, e As System.EventArgs) Handles tsbAddNewRecurrence.Click

        ' Commits the job first. If that commit inserts a new job, its RID is already in place for
        ' the check below.
        Me.gexRecurring.UpdateData()

        ' A RID of 0 or less means the job has not been stored yet, so a new pattern would have no
        ' job RID to point at.
        If Me.recurringJobs(0).jobJobRID > 0 Then
            LogMessage("Adding new recurrence pattern for recurring job RID [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), recurringJobs(0).jobJobRID)

            DisplayRecurringPattern(True)
        Else
            ' We require more information on this recurring job before we can continue
            MessageBox.Show("Please set up recurring jobs details before attempting to add a new recurrence pattern.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub gexRecurrencePattern_RowDoubleClick(sender As Object, e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexRecurrencePattern.RowDoubleClick
        DisplayRecurringPattern(False)
    End Sub

    ''' <summary>
    ''' To edit, a data row must be selected. With several rows selected, the first one becomes
    ''' current, so only one pattern is opened. A new pattern gets the job's RID, and an existing
    ''' one is built from its row. If the dialog reports changes, the table is reloaded and the form
    ''' is marked as changed. Errors are logged and shown without rethrowing.
    ''' </summary>
    Private Sub DisplayRecurringPattern(ByVal addingNewPattern As Boolean)
        Try
            Dim oPattern As DispatchGateRecurringPattern

            If addingNewPattern = False Then
                If Me.gexRecurrencePattern Is Nothing OrElse Me.gexRecurrencePattern.Row < 0 OrElse _
                    Me.gexRecurrencePattern.CurrentRow Is Nothing OrElse Me.gexRecurrencePattern.CurrentRow.RowType.Equals(RowType.Record) = False Then
                    ' No row selection
                    MessageBox.Show("There is no recurrence pattern selected to display, please select a recurrence pattern and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Exit Try leaves without opening the dialog.
                    Exit Try
                End If
            End If

            If Me.gexRecurrencePattern.SelectedItems.Count > 1 Then
                ' Moves the current row to the first selected item, so the pattern read below
                ' matches the selection.
                Me.gexRecurrencePattern.Row = Me.gexRecurrencePattern.SelectedItems(0).Position
            End If

            If addingNewPattern Then
                ' A new pattern carries only the job's RID. The dialog supplies the rest.
                oPattern = New DispatchGateRecurringPattern With {.repJobRID = Me.recurringJobs(0).jobJobRID}
            Else
                Dim drv As DataRowView = TryCast(Me.gexRecurrencePattern.CurrentRow.DataRow, DataRowView)
                Dim row As DispatcherDS.RecurrencePatternRow = DirectCast(drv.Row, DispatcherDS.RecurrencePatternRow)

                oPattern = ClassHelper.CRecurringPattern(row)
            End If

            If oPattern Is Nothing Then
                ' The recurrence pattern can not be created as an object
                Cursor.Current = Cursors.Default
                ' ClassHelper.CRecurringPattern returned Nothing for the row, so the user is told
                ' and nothing opens.
                MessageBox.Show("The recurrence pattern """ & Me.gexRecurrencePattern.GetValue("Description").ToString() & """ can not be displayed, please reselect and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                ' Recurrence Pattern object to be edited...
                Using frmRecurrencePattern As New frmRecurrencePattern(oPattern, addingNewPattern)
                    frmRecurrencePattern.ShowDialog()
                    If frmRecurrencePattern.DataChanged Then
                        ' Reloads so the grid shows whatever the dialog changed.
                        LoadRecurrencePatternData()
                        Me.m_DataChanged = True
                    End If
                End Using
            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            MessageBox.Show("An error occurred editing the selected recurrence pattern." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Records which lookup column opened the client panel. SetClientDetails later reads it to
    ''' decide which fields the chosen client fills.
    ''' </summary>
    Private buttonClickColKey As String = String.Empty
    Private Sub gexRecurring_ColumnButtonClick(sender As System.Object, e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexRecurring.ColumnButtonClick
        Me.buttonClickColKey = e.Column.Key

        Select Case e.Column.Key
            ' Only these three columns open the client lookup. Other column buttons are ignored.
            Case "jobPaymentBy", "jobFromClient", "jobToClient"
                ' Setting the search text to the cell's current value fires TextChanged, so the
                ' client list opens already filtered to that client.
                Me.tstSearchClients.Text = CStr(Me.gexRecurring.GetValue(e.Column.Key))
                Me.ShowClients()
        End Select

    End Sub


    ''' <summary>
    ''' Fills the form with the client panel and closes the other two panels. Closing upnRecurrence
    ''' also stops LoadRecurrencePatternData from loading until CloseClients reopens it.
    ''' </summary>
    Private Sub ShowClients()
        With Me.upnClients
            .AutoHide = False
            .DockStyle = PanelDockStyle.Fill
            .Closed = False

            Me.upnRecurrence.Closed = True
            Me.upnRecurringJobRecord.Closed = True

        End With
    End Sub

    ''' <summary>
    ''' Reverses ShowClients. Clearing the search text fires TextChanged again, which rebuilds the
    ''' client filter.
    ''' </summary>
    Private Sub CloseClients()
        With Me.upnClients
            .AutoHide = True
            .Closed = True

            Me.upnRecurrence.Closed = False
            Me.upnRecurringJobRecord.Closed = False

            Me.tstSearchClients.Text = String.Empty
        End With
    End Sub

    Private Sub tsbSelectClient_Click(sender As System.Object, e As System.EventArgs) Handles tsbSelectClient.Click
        ' Copies details before closing, because closing changes the search text and the client
        ' grid's filter.
        SetClientDetails()
        CloseClients()
    End Sub

    Private Sub tsbCloseClient_Click(sender As System.Object, e As System.EventArgs) Handles tsbCloseClient.Click
        ' Closes without copying anything into the job.
        CloseClients()
    End Sub

    Private Sub gexClients_RowDoubleClick(sender As Object, e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexClients.RowDoubleClick
        SetClientDetails()
        CloseClients()
    End Sub

    ''' <summary>
    ''' Does nothing unless a data row is current in the client grid. What it writes depends on
    ''' buttonClickColKey. For "jobPaymentBy" it sets billing fields and may copy addresses,
    ''' depending on options. For "jobFromClient" or "jobToClient" it fills only that side's empty
    ''' fields.
    ''' </summary>
    Private Sub SetClientDetails()
        If Not Me.gexClients.CurrentRow Is Nothing AndAlso Me.gexClients.CurrentRow.RowType = RowType.Record Then
            Dim cli As DispatchGateClient = DirectCast(Me.gexClients.CurrentRow.DataRow, DispatchGateClient)

            Select Case Me.buttonClickColKey
                Case "jobPaymentBy"
                    ' Set the Payment by Client
                    Me.gexRecurring.SetValue("jobPaymentBy", cli.cliCompany)
                    Me.gexRecurring.SetValue("jobClientRID", cli.cliClientRID)
                    ' The job keeps email status as a Short: 1 when the client sends email, else
                    ' 0.
                    Me.gexRecurring.SetValue("jobEmailStatus", IIf(cli.cliSendEmail, CShort(1), CShort(0)))
                    Me.gexRecurring.SetValue("jobAccountNumber", cli.cliAccountNumber)
                    Me.gexRecurring.SetValue("jobCustomID", cli.cliCustomID)
                    ' Any optClientEmailAddress value other than 0 copies the client's email into
                    ' the job.
                    If Not Options.optClientEmailAddress.Equals(0) Then
                        Me.gexRecurring.SetValue("jobEmailAddress", cli.cliEmail)
                    End If

                    ' Only warns; the client is still applied without an account number.
                    If Options.optAccNumWarning AndAlso String.IsNullOrEmpty(cli.cliAccountNumber) Then
                        MessageBox.Show("No Account number has been set up for the selected Client.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If

                    ' Add Client details to Notes - but only if no existing data.
                    If Options.optClientsDetailsToNotes AndAlso String.IsNullOrEmpty(Me.gexRecurring.GetValue("jobNotes").ToString()) Then
                        ' Runs only when the job's notes were empty, so existing notes are never
                        ' overwritten.
                        Me.gexRecurring.SetValue("jobNotes", cli.FullAddress.Trim)
                    End If
                    ' 1 fills the From side, 2 fills the To side, and any other value fills
                    ' neither.
                    Select Case Options.optClientDetails
                        Case 1
                            ' copy to "From" Client:
                            Me.CopyDefaultClientDetails(cli, "From")
                        Case 2
                            ' copy to "To" Client:
                            Me.CopyDefaultClientDetails(cli, "To")
                    End Select

                Case "jobFromClient"
                    Me.CopyDefaultClientDetails(cli, "From")
                Case "jobToClient"
                    Me.CopyDefaultClientDetails(cli, "To")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Builds each column key from the destination. For example, "From" turns City into
    ''' "jobFromCity". Each field is copied only when the job's value is empty, so entries already
    ''' made are kept. Vehicle and zone follow the same rule. The site address is written whenever
    ''' optFullAddress picks this side, even over an existing value.
    ''' </summary>
    Private Sub CopyDefaultClientDetails(client As DispatchGateClient, destination As String)
        ' Copy the detailss from the client to the form
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}AddressLine1").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}AddressLine1", client.cliPhysicalAddress1)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}AddressLine2").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}AddressLine2", client.cliPhysicalAddress2)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}City").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}City", client.cliPhysicalCity)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}Client").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}Client", client.cliCompany)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}ContactMob").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}ContactMob", client.cliContactMobile)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}ContactName").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}ContactName", client.cliContact)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}ContactTel").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}ContactTel", client.cliContactTel)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}AddressLine1").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}AddressLine1", client.cliPhysicalAddress1)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}Country").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}Country", client.cliCountry1)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}State").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}State", client.cliState1)
        End If
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue($"job{destination}Suburb").ToString()) Then
            Me.gexRecurring.SetValue($"job{destination}Suburb", client.cliSuburb1)
        End If


        ' Only populate the vehicle details to the blank job vehicle record if a default was set...
        If String.IsNullOrEmpty(Me.gexRecurring.GetValue("jobVehicle").ToString()) Then
            ' The client's default vehicle goes in only when the job has no vehicle yet.
            Me.gexRecurring.SetValue("jobVehicle", client.cliDefaultVehicle)
        End If


        ' optZoneDetails names the side that sets the zone. For example, with 1, picking a From
        ' client sets jobZonRID only if it is still 0. A later To client leaves it alone.
        Select Case Options.optZoneDetails
            Case 1

                If destination.Equals("From") And _
                    Me.gexRecurring.GetValue("jobZonRID") = 0 Then
                    Me.gexRecurring.SetValue("jobZonRID", client.cliZonRID)
                End If

            Case 2
                If destination.Equals("To") And _
                    Me.gexRecurring.GetValue("jobZonRID") = 0 Then
                    Me.gexRecurring.SetValue("jobZonRID", client.cliZonRID)
                End If
        End Select


        ' Unlike the fields above, jobSiteAddress is overwritten without an emptiness check when
        ' the option matches the destination.
        Select Case Options.optFullAddress
            Case 1
                If destination.Equals("From") Then
                    Me.gexRecurring.SetValue("jobSiteAddress", client.FullAddress)
                End If
            Case 2
                If destination.Equals("To") Then
                    Me.gexRecurring.SetValue("jobSiteAddress", client.FullAddress)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds the filter on every text change. For example, typing "12" shows clients whose
    ''' account number, company, Address or contact phone contains "12".
    ''' </summary>
    Private Sub tstSearchClients_TextChanged(sender As System.Object, e As System.EventArgs) Handles tstSearchClients.TextChanged
        ' Apply filter to grid.
        Dim fcClientAccount As GridEXFilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(Me.gexClients.RootTable.Columns("cliAccountNumber"), ConditionOperator.Contains, _
                                                                                                            Me.tstSearchClients.Text())
        Dim fcClientName As GridEXFilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(Me.gexClients.RootTable.Columns("cliCompany"), ConditionOperator.Contains, _
                                                                                                            Me.tstSearchClients.Text())
        Dim fcClientAddress As GridEXFilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(Me.gexClients.RootTable.Columns("Address"), ConditionOperator.Contains, _
                                                                                                            Me.tstSearchClients.Text())
        Dim fcClientPhone As GridEXFilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(Me.gexClients.RootTable.Columns("cliContactTel"), ConditionOperator.Contains, _
                                                                                                            Me.tstSearchClients.Text())
        ' An empty root condition that the four column tests are joined under with Or, so a match
        ' in any one column is enough.
        Dim fcFilter As GridEXFilterCondition = New GridEXFilterCondition()
        fcFilter.AddCondition(LogicalOperator.Or, fcClientAccount)
        fcFilter.AddCondition(LogicalOperator.Or, fcClientName)
        fcFilter.AddCondition(LogicalOperator.Or, fcClientAddress)
        fcFilter.AddCondition(LogicalOperator.Or, fcClientPhone)
        Me.gexClients.RootTable.FilterCondition = fcFilter
    End Sub

    ''' <summary>
    ''' When client protection is on, the user must authenticate at full access level. A failed
    ''' check exits before any card opens.
    ''' </summary>
    Private Sub tsbEditClients_Click(sender As System.Object, e As System.EventArgs) Handles tsbEditClients.Click
        If Options.optProtectClients AndAlso LoggedInUser.Authenticate("{0} to Edit Clients.", DispatchGateEnums.AccessLevel.Full) = False Then
            Exit Sub
        End If

        DisplayClientCardView(Me.gexClients, False)
    End Sub

    Private Sub tsbNewClients_Click(sender As System.Object, e As System.EventArgs) Handles tsbNewClients.Click
        ' Uses the same protection check as editing, with the message adapted for adding.
        If Options.optProtectClients AndAlso LoggedInUser.Authenticate("{0} to Add Clients.", DispatchGateEnums.AccessLevel.Full) = False Then
            Exit Sub
        End If

        DisplayClientCardView(Me.gexClients, True)
    End Sub

    ''' <summary>
    ''' Follows the same pattern as DisplayRecurringPattern, but for clients. It needs a selected
    ''' data row unless adding, narrows a multi-selection to the first item and opens the client
    ''' card. If the card reports changes, the shared client list is refilled.
    ''' </summary>
    Private Sub DisplayClientCardView(grid As GridEX, addingNewClient As Boolean)
        Try
            Dim oClient As DispatchGateClient

            If addingNewClient = False Then
                If grid Is Nothing OrElse grid.Row < 0 OrElse _
                    grid.CurrentRow Is Nothing OrElse grid.CurrentRow.RowType.Equals(RowType.Record) = False Then
                    ' No row selection
                    MessageBox.Show("There is no client selected to display, please select a client and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Try
                End If
            End If

            If grid.SelectedItems.Count > 1 Then
                grid.Row = grid.SelectedItems(0).Position
            End If

            If addingNewClient Then
                oClient = New DispatchGateClient
            Else
                ' The row's bound item is the client object itself, so the card edits that
                ' instance.
                oClient = DirectCast(grid.CurrentRow.DataRow, DispatchGateClient)
            End If

            If oClient Is Nothing Then
                ' The Client can not be created as an object
                Cursor.Current = Cursors.Default
                MessageBox.Show("The client """ & grid.GetValue("cliCompany").ToString() & """ can not be displayed, please reselect and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                ' Client object to be edited...
                Using frmClientCard As New frmClientCard(oClient, True, addingNewClient)
                    frmClientCard.ShowDialog()
                    If frmClientCard.DataChanged Then
                        ' Refills the shared SupportEntities clients the grid is bound to, then
                        ' refetches, so the list shows the added or edited client.
                        SupportEntities.FillClients()
                        Me.gexClients.Refetch()
                    End If
                End Using
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
            MessageBox.Show("An error occurred editing the selected Client." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
