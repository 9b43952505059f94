' Edits one dispatch job record in a card-style grid, with side grids of clients, vehicles and job
' types that feed values into it. The job sits alone in a one-item collection bound to the grid,
' and every handler reads and writes index 0 through the grid's GetValue and SetValue, calling
' UpdateData first to push any pending edit into the record. Editing a date, lead time, duration
' or job type sets off helper routines that keep the split date/time columns, dispatch time, end
' time, cost and response time in step with each other. Saving, dispatching or cancelling goes
' through IDJ or DataManager and closes the dialog by setting DialogResult, while the two "and
' New" actions save and then swap in a freshly created job. Client lookup works as a mode: a
' column button records its key, ShowClients hides the other panels, and picking a client copies
' details into the fields named by that key before CloseClients restores the toolbar.
Imports System.Reflection
Imports Lorrinix.Common.ExtensionMethods
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.Dock
#Region "Class frmJobRecord"
Public Class frmJobRecord
    ''' <summary>
    ''' Holds the job being edited; it is the grid's data source and the code only ever uses element
    ''' 0, so it is emptied and refilled in place rather than replaced, which keeps the grid binding
    ''' intact.
    ''' </summary>
    Private jobRecords As New System.Collections.ObjectModel.Collection(Of DispatchGateJobRecord)
    ''' <summary>
    ''' Remembers whether the dispatch actions were allowed when the form opened, so CloseClients
    ''' can re-enable them only for new records after ShowClients has disabled them.
    ''' </summary>
    Private enableDispatchMenuItems As Boolean
    ''' <summary>
    ''' Set by CellUpdated and cleared when a new record is swapped in; the cancel handler uses it
    ''' to decide whether to ask before discarding.
    ''' </summary>
    Private dataHasChanged As Boolean
#Region "Dim Constants"
    ''' <summary>
    ''' Window class style ORed into CreateParams so the form's title bar Close button is disabled,
    ''' leaving the toolbar buttons as the ways to close the dialog.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON As Integer = &H200
#End Region
    ''' <summary>
    ''' One-shot flag set by a column button on a DateTime column; the next EndCustomEdit reads it
    ''' to write a null date instead of the picker value, then clears it.
    ''' </summary>
    Private allowSetDateToNull As Boolean
    ''' <summary>
    ''' Key of the column whose button was last clicked; SetClientDetails uses it to decide which
    ''' job fields a chosen client fills.
    ''' </summary>
    Private buttonClickColKey As String = String.Empty
    ''' <summary>
    ''' Single custom editor reused for every date cell; InitCustomEdit loads it and EndCustomEdit
    ''' reads its DatePicker value back.
    ''' </summary>
    Private dtPicker As New ucDateTimeEditor

#Region "Construct"
    ''' <summary>
    ''' Shortcut for a record opened with no parent grid, which the main constructor treats as a new
    ''' record.
    ''' </summary>
    Public Sub New(jd As DispatchGateJobRecord)
        Me.New(jd, String.Empty)
    End Sub

    ''' <summary>
    ''' A parent grid name that is empty or "gexToDispatch" marks the job as new, which shows the
    ''' dispatch buttons; any other name hides them.
    ''' </summary>
    Public Sub New(jd As DispatchGateJobRecord, parentGridName As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        LogMessage("Job Record loading ({0})", "frmJobRecord_New")
        ' Load data.
        jobRecords.Add(jd)
        ' The grid is bound to the collection, not to the record itself, so later Clear and Add
        ' calls on the collection change what the grid shows.
        gexJobRecord.DataSource = jobRecords
        Dim isNewRecord As Boolean = String.IsNullOrEmpty(parentGridName) Or parentGridName.Equals("gexToDispatch")
        ' The grid takes the parent's name for anything other than a new record or
        ' "gexDispatched", and this happens before DoGridOptions so that call works on the grid
        ' under the renamed key.
        If Not isNewRecord AndAlso (Not parentGridName.Equals("gexDispatched")) Then gexJobRecord.Name = parentGridName
        ' Set column captions.
        DoGridOptions(gexJobRecord)
        DoClientsColumnLabels(gexClients)
        ' Sort keys are set before the data sources are bound further down, so the support grids
        ' come up already ordered by name.
        SetGridSortKeys()
        tsbDispatchClose.Visible = isNewRecord
        tsmDispatchNew.Visible = isNewRecord
        enableDispatchMenuItems = isNewRecord
        ' The Enabled state is also driven by the field so that ShowClients and CloseClients can
        ' toggle it and restore the same value.
        tsbDispatchClose.Enabled = enableDispatchMenuItems
        tsmDispatchNew.Enabled = enableDispatchMenuItems
        ' Each optional side panel is both auto-hidden and closed when its option is off, and
        ' shown when the option is on.
        upnVehicles.AutoHide = Not Options.optShowJRVehicles
        upnVehicles.Closed = Not Options.optShowJRVehicles
        upnJobType.AutoHide = Not Options.optShowJRTypes
        upnJobType.Closed = Not Options.optShowJRTypes
        ' SupportEntities is shared state outside this form; it is created here only when nothing
        ' has loaded it yet, otherwise the existing lists are reused.
        If SupportEntities Is Nothing Then SupportEntities = New SupportTableData
        gexClients.DataSource = SupportEntities.Clients
        gexVehicles.DataSource = SupportEntities.Vehicles
        gexJobTypes.DataSource = SupportEntities.JobTypes
    End Sub
#End Region

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.LinkDemand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            ' Starts from the base parameters so only the class style bit changes; every other
            ' window setting stays as the framework builds it.
            Dim param As CreateParams = MyBase.CreateParams
            param.ClassStyle = param.ClassStyle Or CP_NOCLOSE_BUTTON
            Return param
        End Get
    End Property

    Private Sub frmJobRecord_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close reason is logged as placeholder 1 and the method name as placeholder 0,
        ' matching the pattern used by every LogMessage call in this form.
        LogMessage("Job Record closing : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString())
    End Sub

    Private Sub tsbCancel_Click(sender As System.Object, e As System.EventArgs) Handles tsbCancel.Click
        LogMessage("Discarding job record changes ({0})", MethodBase.GetCurrentMethod().Name.ToString())
        ' Committing the pending edit first makes CellUpdated fire for it, so dataHasChanged is
        ' current before it is tested.
        gexJobRecord.UpdateData()
        If dataHasChanged Then
            ' The No button is the default, so pressing Enter keeps the form open with the edits
            ' intact.
            If MessageBox.Show(String.Format("You have selected to Close & Discard changes made to the Job Record.{0}Are you sure you want to continue?", ICU.NewLine(2)), ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                LogMessage("Discarding job record changes cancelled ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                Exit Sub
            End If
        End If
        ' Check is psuedo job number has been issued and cancel the job.
        If jobRecords.Count > 0 AndAlso jobRecords(0).IsNewRecord Then
            ' A new record already has a job row and number issued to it, so cancelling must
            ' delete that job; failure is logged as critical but the dialog still closes as
            ' cancelled.
            If DataManager.Instance.DeleteJob(jobRecords(0).jobJobRID) Then
                LogMessage(LogSeverity.Debug, "Deleted cancelled new job RID [{1}] job number [{2}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), jobRecords(0).jobJobRID, jobRecords(0).jobJobNumber)
            Else
                LogMessage(LogSeverity.Critical, "Failed to delete cancelled new job RID [{1}] job number [{2}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), jobRecords(0).jobJobRID, jobRecords(0).jobJobNumber)
            End If
        End If
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Called as each vehicle row is drawn; the cell gets its own new style object so the grey
    ''' background applies to that cell only.
    ''' </summary>
    Private Sub gexVehicles_FormattingRow(sender As Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexVehicles.FormattingRow
        If e.Row.RowType = RowType.Record Then
            ' Vehicles without a device assigned get a WhiteSmoke name cell, matching the dispatch
            ' check that warns when such a vehicle is chosen.
            If e.Row.Cells("HasDeviceAssigned").Value = False Then
                e.Row.Cells("vehDisplayName").FormatStyle = New GridEXFormatStyle
                e.Row.Cells("vehDisplayName").FormatStyle.BackColor = Color.WhiteSmoke
            End If
        End If
    End Sub

    Private Sub tsbSaveClose_Click(sender As System.Object, e As System.EventArgs) Handles tsbSaveClose.Click
        If jobRecords.Count > 0 Then
            ' Pushes the edit still in the grid into jobRecords(0) so UpdateJob saves what the
            ' user sees.
            gexJobRecord.UpdateData()
            Dim reply As DGJobReply = IDJ.UpdateJob(jobRecords(0))
            ' On failure the reason is logged and shown, yet the dialog still ends with OK below,
            ' so the caller sees the form close either way.
            If Not (reply.Result = DGJobResult.Success) Then
                LogMessage(LogSeverity.Critical, "Update job failed reason {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), reply.Result, reply.Description)
                MessageBox.Show(String.Format("The following error occurred saving the job.{0}{1}", ICU.NewLine(2), reply.Description), ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            LogMessage(LogSeverity.DottedLine, "")
            ' IDJ.Log is written between two dotted separator lines so each update's log block
            ' stands apart in the log.
            LogMessage("Update job log ({0}){2}{1}", MethodBase.GetCurrentMethod().Name.ToString(), IDJ.Log, vbCrLf)
            LogMessage(LogSeverity.DottedLine, "")
        Else
            LogMessage("Record count is 0 no update done ({0})", MethodBase.GetCurrentMethod().Name.ToString())
        End If
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Dispatches and closes: the vehicle name on the job is looked up among the support vehicles,
    ''' and the user is asked to confirm when the vehicle has no device or cannot be found;
    ''' answering No returns before anything is saved.
    ''' </summary>
    Private Sub tsbDispatchClose_Click(sender As System.Object, e As System.EventArgs) Handles tsbDispatchClose.Click
        If jobRecords.Count > 0 Then
            gexJobRecord.UpdateData()
            ' Find returns the first vehicle whose display name equals the job's vehicle text
            ' exactly, via FindVehicleByName; no match gives Nothing and takes the "not assigned"
            ' branch.
            Dim vehicle As DispatchGateVehicle = SupportEntities.Vehicles.Find(PredicateWrapper(Of DispatchGateVehicle, String).ToPredicate(New PredicateWrapper(Of DispatchGateVehicle, String)(jobRecords(0).jobVehicle, AddressOf FindVehicleByName)))
            If Not vehicle Is Nothing AndAlso Not String.IsNullOrEmpty(vehicle.vehDisplayName) Then
                If Not vehicle.HasDeviceAssigned Then
                    If MessageBox.Show(String.Format("Job number {0} is assigned to vehicle {2} with no device setup, the job to will not be sent to a mobile device.{3}Do you want to contine and set the job to {1}?", jobRecords(0).jobJobNumber, StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch), jobRecords(0).jobVehicle, ICU.NewLine(2)), ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                End If
            Else
                If MessageBox.Show(String.Format("Job number {0} is not assigned to a vehicle and will not be sent to a mobile device.{2}Do you want to contine and set the job to {1}?", jobRecords(0).jobJobNumber, StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch), ICU.NewLine(2)), ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
            ' The status is changed only after both confirmation prompts have been passed, and
            ' before UpdateJob so the saved job carries it.
            jobRecords(0).jobSusRID = 2
            Dim reply As DGJobReply = IDJ.UpdateJob(jobRecords(0))
            ' Unlike the save button, a failed dispatch update is only logged, with no message
            ' box, and the dialog still closes with OK.
            If Not (reply.Result = DGJobResult.Success) Then
                LogMessage(LogSeverity.Critical, "Update job failed reason {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), reply.Result, reply.Description)
            End If
            LogMessage(LogSeverity.DottedLine, "")
            LogMessage("Update job log ({0}){2}{1}", MethodBase.GetCurrentMethod().Name.ToString(), IDJ.Log, vbCrLf)
            LogMessage(LogSeverity.DottedLine, "")
        Else
            LogMessage("Record count is 0 no update done ({0})", MethodBase.GetCurrentMethod().Name.ToString())
        End If
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Saves the current job, then replaces it in place with a new job so the form stays open for
    ''' the next entry.
    ''' </summary>
    Private Sub tsmSaveNew_Click(sender As Object, e As System.EventArgs) Handles tsmSaveNew.Click
        If jobRecords.Count > 0 Then
            gexJobRecord.UpdateData()
            Dim reply As DGJobReply = IDJ.UpdateJob(jobRecords(0))
            If Not (reply.Result = DGJobResult.Success) Then
                LogMessage(LogSeverity.Critical, "Update job failed reason {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), reply.Result, reply.Description)
                MessageBox.Show(String.Format("The following error occurred saving the job.{0}{1}", ICU.NewLine(2), reply.Description), ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            LogMessage(LogSeverity.DottedLine, "")
            LogMessage("Update job log ({0}){2}{1}", MethodBase.GetCurrentMethod().Name.ToString(), IDJ.Log, vbCrLf)
            LogMessage(LogSeverity.DottedLine, "")
        Else
            LogMessage("Record count is 0 no update done ({0})", MethodBase.GetCurrentMethod().Name.ToString())
        End If
        ' Clearing and refreshing first means the grid briefly shows no row while the new record
        ' is created below.
        jobRecords.Clear()
        gexJobRecord.Refresh()
        ' Reset to clean un-modified record.
        dataHasChanged = False
        ' AllowBlankClient lets the new record exist without a client until one is chosen.
        Dim nj As New DispatchGateJobRecord
        nj.AllowBlankClient = True
        If Options.optUseDispatchCentre Then
            ' The new job takes the logged-in user's dispatch centre only when dispatch centres
            ' are in use.
            nj.jobDispatchCentreRID = LoggedInUser.DispatchCentreID
        End If
        ' CreateNewJob fills in the new record, and it is added to the collection even when the
        ' reply is not Success; the failure is only logged.
        Dim brep As DGJobReply = IDJ.CreateNewJob(nj)
        jobRecords.Add(nj)
        If Not (brep.Result = DGJobResult.Success) Then
            LogMessage(LogSeverity.Critical, "Create job failed reason {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), brep.Result, brep.Description)
        End If
        LogMessage(LogSeverity.DottedLine, "")
        LogMessage("Create job log ({0}){2}{1}", MethodBase.GetCurrentMethod().Name.ToString(), IDJ.Log, vbCrLf)
        LogMessage(LogSeverity.DottedLine, "")
        ' Second refresh makes the grid pick up the newly added record after it joined the
        ' collection.
        gexJobRecord.Refresh()
    End Sub

    ''' <summary>
    ''' Same confirmation and status change as the Dispatch &amp; Close button, followed by the same
    ''' new-record swap as Save &amp; New; answering No to a prompt exits before the save and before
    ''' the swap.
    ''' </summary>
    Private Sub tsmDispatchNew_Click(sender As Object, e As System.EventArgs) Handles tsmDispatchNew.Click
        If jobRecords.Count > 0 Then
            gexJobRecord.UpdateData()
            Dim vehicle As DispatchGateVehicle = SupportEntities.Vehicles.Find(PredicateWrapper(Of DispatchGateVehicle, String).ToPredicate(New PredicateWrapper(Of DispatchGateVehicle, String)(jobRecords(0).jobVehicle, AddressOf FindVehicleByName)))
            If Not vehicle Is Nothing AndAlso Not String.IsNullOrEmpty(vehicle.vehDisplayName) Then
                If Not vehicle.HasDeviceAssigned Then
                    If MessageBox.Show(String.Format("Job number {0} is assigned to vehicle {2} with no device setup, the job to will not be sent to a mobile device.{3}Do you want to contine and set the job to {1}?", jobRecords(0).jobJobNumber, StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch), jobRecords(0).jobVehicle, ICU.NewLine(2)), ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                End If
            Else
                If MessageBox.Show(String.Format("Job number {0} is not assigned to a vehicle and will not be sent to a mobile device.{2}Do you want to contine and set the job to {1}?", jobRecords(0).jobJobNumber, StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Dispatch), ICU.NewLine(2)), ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
            ' Set after the prompts so a declined dispatch leaves the status unchanged.
            jobRecords(0).jobSusRID = 2
            Dim reply As DGJobReply = IDJ.UpdateJob(jobRecords(0))
            If Not (reply.Result = DGJobResult.Success) Then
                LogMessage(LogSeverity.Critical, "Update job failed reason {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), reply.Result, reply.Description)
            End If
            LogMessage(LogSeverity.DottedLine, "")
            LogMessage("Update job log ({0}){2}{1}", MethodBase.GetCurrentMethod().Name.ToString(), IDJ.Log, vbCrLf)
            LogMessage(LogSeverity.DottedLine, "")
        Else
            LogMessage("Record count is 0 no update done ({0})", MethodBase.GetCurrentMethod().Name.ToString())
        End If
        ' From here on the flow matches tsmSaveNew: the old job is dropped from the grid and a new
        ' job is created and bound.
        jobRecords.Clear()
        gexJobRecord.Refresh()
        ' Reset to clean un-modified record.
        dataHasChanged = False
        Dim nj As New DispatchGateJobRecord
        nj.AllowBlankClient = True
        If Options.optUseDispatchCentre Then
            nj.jobDispatchCentreRID = LoggedInUser.DispatchCentreID
        End If
        Dim brep As DGJobReply = IDJ.CreateNewJob(nj)
        jobRecords.Add(nj)
        If Not (brep.Result = DGJobResult.Success) Then
            LogMessage(LogSeverity.Critical, "Create job failed reason {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), brep.Result, brep.Description)
        End If
        LogMessage(LogSeverity.DottedLine, "")
        LogMessage("Create job log ({0}){2}{1}", MethodBase.GetCurrentMethod().Name.ToString(), IDJ.Log, vbCrLf)
        LogMessage(LogSeverity.DottedLine, "")
        gexJobRecord.Refresh()
    End Sub

    Private Sub gexJobRecord_CellUpdated(sender As Object, e As ColumnActionEventArgs) Handles gexJobRecord.CellUpdated
        ' Word-wrapped columns need a full refresh so the row is redrawn with the new text; every
        ' committed cell change marks the record as changed.
        If e.Column.WordWrap Then gexJobRecord.Refresh()
        dataHasChanged = True
    End Sub

    ''' <summary>
    ''' Column buttons either open client lookup, clear a date, or arm the null-date flag, and the
    ''' key is stored first so later client selection knows which field started the lookup.
    ''' </summary>
    Private Sub gexJobRecord_ColumnButtonClick(sender As Object, e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexJobRecord.ColumnButtonClick
        buttonClickColKey = e.Column.Key
        Select Case e.Column.Key
            Case "jobPaymentBy", "jobFromClient", "jobToClient"
                ' Seeds the client search box with the current field text, which fires TextChanged
                ' and pre-filters the client grid.
                tstSearchClients.Text = CStr(gexJobRecord.GetValue(e.Column.Key))
                ShowClients()
            Case "requireddate", "requiredtime"
                gexJobRecord.EditMode = EditMode.EditOn
                ' The required date and time columns are split views of jobDTRequired, so their
                ' buttons clear the underlying value; UpdateData commits the null at once.
                gexJobRecord.SetValue("jobDTRequired", Nothing)
                gexJobRecord.UpdateData()
            Case "dispatchdate", "dispatchtime"
                gexJobRecord.EditMode = EditMode.EditOn
                gexJobRecord.SetValue("jobDTDispatch", Nothing)
                gexJobRecord.UpdateData()
            Case Else
                ' Any other DateTime column button only arms allowSetDateToNull; the value is
                ' cleared when the custom edit ends.
                If e.Column.DataTypeCode = TypeCode.DateTime Then
                    allowSetDateToNull = True
                    gexJobRecord.EditMode = EditMode.EditOn
                End If
        End Select
    End Sub

    Private Sub gexJobRecord_EndCustomEdit(sender As Object, e As Janus.Windows.GridEX.EndCustomEditEventArgs) Handles gexJobRecord.EndCustomEdit
        ' A cancelled edit leaves the cell untouched and the null flag still armed for the next
        ' edit.
        If Not e.CancelUpdate Then
            If allowSetDateToNull Then
                ' Both e.Value and the cell are set to Nothing so the committed value is null,
                ' then the flag is cleared so the next edit uses the picker again.
                e.Value = Nothing
                gexJobRecord.SetValue(e.Column.Key, Nothing)
                allowSetDateToNull = False
            Else
                ' Otherwise the picker's DatePicker value always wins, replacing a null or
                ' different incoming value; the separate TimePicker value is not read here.
                If e.Value Is Nothing OrElse Not e.Value.Equals(dtPicker.DatePicker.Value) Then
                    e.Value = dtPicker.DatePicker.Value
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the shared picker with the cell's current value, or with the current moment when the
    ''' cell is empty or DBNull, then hands it to the grid as the editor.
    ''' </summary>
    Private Sub gexJobRecord_InitCustomEdit(sender As Object, e As Janus.Windows.GridEX.InitCustomEditEventArgs) Handles gexJobRecord.InitCustomEdit
        With dtPicker
            If Not e.Value Is Nothing AndAlso Not TypeOf e.Value Is DBNull Then
                .DatePicker.Value = CDate(e.Value)
                .TimePicker.Enabled = True
                ' jobDate1, jobDate2 and jobDate3 are treated as date-only, so the time picker is
                ' hidden for them while still enabled.
                .TimePicker.Visible = Not (e.Column.Key.Equals("jobDate1") Or e.Column.Key.Equals("jobDate2") Or e.Column.Key.Equals("jobDate3"))
                .TimePicker.Value = CDate(e.Value)
            Else
                Dim dtn As Date = ICU.DateNow()
                ' Subtracting the current second count drops the seconds, so a moment of 14:37:42
                ' starts the editor at 14:37:00.
                .DatePicker.Value = dtn.AddSeconds(-dtn.Second)
                .TimePicker.Enabled = True
                .TimePicker.Visible = Not (e.Column.Key.Equals("jobDate1") Or e.Column.Key.Equals("jobDate2") Or e.Column.Key.Equals("jobDate3"))
                ' Date-only columns get today's date as the time value; the rest get the same
                ' seconds-trimmed current moment as the date picker.
                .TimePicker.Value = CDate(IIf(Not (e.Column.Key.Equals("jobDate1") Or e.Column.Key.Equals("jobDate2") Or e.Column.Key.Equals("jobDate3")), dtn.AddSeconds(-dtn.Second), ICU.DateToday()))
            End If
        End With
        e.EditControl = dtPicker
    End Sub

    ''' <summary>
    ''' Runs as the job row loads and fills the unbound display columns (split dates, lead time,
    ''' duration, response time) from the stored date values.
    ''' </summary>
    Private Sub gexJobRecord_LoadingRow(sender As Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexJobRecord.LoadingRow
        If e.Row.RowType = RowType.Record Then
            If Not e.Row.Cells("jobJobNumber").Value Is Nothing Then
                ' The panel caption follows the loaded job number, or is blanked when the record
                ' has none yet.
                upnJobRecord.Text = String.Format("Job Number {0}", e.Row.Cells("jobJobNumber").Value)
            Else
                upnJobRecord.Text = String.Empty
            End If

            ' The date and time columns both get the full value and each shows its own part;
            ' CellEdited recombines them later through SetRequiredDate and SetDispatchDate.
            e.Row.Cells("requiredtime").Value = e.Row.Cells("jobDTRequired").Value
            e.Row.Cells("requireddate").Value = e.Row.Cells("jobDTRequired").Value
            e.Row.Cells("dispatchtime").Value = e.Row.Cells("jobDTDispatch").Value
            e.Row.Cells("dispatchdate").Value = e.Row.Cells("jobDTDispatch").Value

            Dim requiredTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTRequired").Value)
            Dim dispatchTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTDispatch").Value)
            Dim endTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTEndTime").Value)

            ' Lead time is required minus dispatch in whole minutes, e.g. required 10:00 and
            ' dispatch 09:15 give 45; a missing value or a dispatch at or after the required time
            ' gives 0.
            If requiredTime.HasValue AndAlso dispatchTime.HasValue AndAlso requiredTime > dispatchTime Then
                Try
                    ' CInt rounds the fractional minutes and throws OverflowException when the
                    ' span exceeds the Integer range, which is caught, logged and shown as 0.
                    e.Row.Cells("leadtime").Value = CInt(requiredTime.Value.Subtract(dispatchTime.Value).TotalMinutes)
                Catch ofex As OverflowException
                    LogException(ofex, MethodBase.GetCurrentMethod().Name.ToString())
                    e.Row.Cells("leadtime").Value = 0
                End Try
            Else
                e.Row.Cells("leadtime").Value = 0
            End If

            ' Duration is end minus required in minutes, e.g. required 09:00 and end 10:30 give
            ' 90, using the same zero and overflow handling as lead time.
            If endTime.HasValue AndAlso requiredTime.HasValue AndAlso endTime > requiredTime Then
                Try
                    e.Row.Cells("duration").Value = CInt(endTime.Value.Subtract(requiredTime.Value).TotalMinutes)
                Catch ofex As OverflowException
                    LogException(ofex, MethodBase.GetCurrentMethod().Name.ToString())
                    e.Row.Cells("duration").Value = 0
                End Try
            Else
                e.Row.Cells("duration").Value = 0
            End If

            ' Response time is shown as a TimeSpan string; a job not yet started is measured
            ' against the current moment, so an open job shows its elapsed wait, e.g. "01:25:00".
            If Options.optCalcJobResponseTime Then
                ' Display the call response time.
                Dim newJob As Nullable(Of Date) = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTNewJob").Value)
                Dim jobStarted As Nullable(Of Date) = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTJobStarted").Value)
                If newJob.HasValue Then
                    If Not jobStarted.HasValue Then jobStarted = ICU.DateNow()
                    e.Row.Cells("jobResponseTime").Value = jobStarted.Value.Subtract(newJob.Value).ToString()
                Else
                    ' Without a new-job time the cell shows a zero span rather than staying empty.
                    e.Row.Cells("jobResponseTime").Value = New TimeSpan().ToString()
                End If
            End If
        End If
    End Sub

    Private Sub tsmPrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles tsmPrintPreview.Click, tsbPrint.Click
        ' Commits any open edit so the printout matches what is on screen.
        If gexJobRecord.EditMode <> EditMode.EditOff Then
            gexJobRecord.UpdateData()
        End If
        Dim gxpd As New GridEXPrintDocument
        With gxpd
            .GridEX = Me.gexJobRecord
            ' The header uses the job number and the status display name, found by parsing the
            ' numeric status RID text into the JobStatus enum; the payment-by text goes in as the
            ' third header value, with null turned into text first.
            .GridEX.Tag = New PrintDocumentHeader(String.Format("Job Number {0} - {1}", gexJobRecord.CurrentRow.Cells("jobJobNumber").Value, StatusDisplayNameHashtable([Enum].Parse(GetType(DispatchGateEnums.JobStatus), CStr(gexJobRecord.CurrentRow.Cells("jobSusRID").Value)))), "", ICU.NullToString(gexJobRecord.CurrentRow.Cells("jobPaymentBy").Value))
            .DefaultPageSettings.Landscape = True
            .CardColumnsPerPage = 1
            ' Landscape with one card column per page and zoom fitting keeps the whole record card
            ' on the page width.
            .FitColumns = FitColumnsMode.Zooming
            .GridEX.GridLines = GridLines.Both
            .PrintBackgroundImage = False
            .PrintCellBackground = False
        End With
        ' The preview is modal, so the print document stays alive until the preview closes.
        Using frm As New frmPrintPreview(gxpd)
            frm.ShowDialog()
            frm.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Exact, case-sensitive comparison of the vehicle display name with the job's vehicle text;
    ''' used as the predicate for Vehicles.Find.
    ''' </summary>
    Private Function FindVehicleByName(obj As DispatchGateVehicle, argument As String) As Boolean
        If obj.vehDisplayName.Equals(argument) Then Return True
        Return False
    End Function

    Private Sub gexVehicles_RowDoubleClick(sender As Object, e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexVehicles.RowDoubleClick
        ' Only a real record row is accepted, and only while a job is loaded, so double-clicking a
        ' header or group row does nothing.
        If jobRecords.Count > 0 AndAlso Not e.Row Is Nothing AndAlso e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            If Not String.IsNullOrEmpty(e.Row.Cells("vehDisplayName").Value.ToString()) Then
                ' An empty display name is ignored so a double-click never blanks the job's
                ' vehicle.
                gexJobRecord.SetValue("jobVehicle", e.Row.Cells("vehDisplayName").Value.ToString())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picking a job type sets it and then reruns cost lookup and response time, the same path
    ''' CellEdited takes when the type is typed in.
    ''' </summary>
    Private Sub gexJobTypes_RowDoubleClick(sender As Object, e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexJobTypes.RowDoubleClick
        If jobRecords.Count > 0 AndAlso Not e.Row Is Nothing AndAlso e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            If Not String.IsNullOrEmpty(e.Row.Cells("typTypeName").Value.ToString()) Then
                Dim jobTypeName As String = e.Row.Cells("typTypeName").Value.ToString()
                gexJobRecord.SetValue("jobType", jobTypeName)
                LookUpCost(jobTypeName)
                ' Response time runs after cost, so a cost prompt, if shown, appears before the
                ' dates move.
                CalculateJobResponseTime(jobTypeName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds an OR of four BeginsWith conditions on the trimmed text, so typing "Sm" keeps clients
    ''' whose account number, company, address or phone starts with "Sm"; blank or whitespace text
    ''' removes the filter.
    ''' </summary>
    Private Sub tstSearchClients_TextChanged(sender As System.Object, e As System.EventArgs) Handles tstSearchClients.TextChanged
        Dim ddb As ToolStripTextBox = TryCast(sender, ToolStripTextBox)
        If ddb IsNot Nothing Then
            If String.IsNullOrEmpty(ddb.Text.Trim) Then
                gexClients.RootTable.FilterCondition = Nothing
            Else
                Dim searchAccNo As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("cliAccountNumber"), ConditionOperator.BeginsWith, ddb.Text.Trim())
                Dim searchName As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("cliCompany"), ConditionOperator.BeginsWith, ddb.Text.Trim())
                Dim searchAddress As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("Address"), ConditionOperator.BeginsWith, ddb.Text.Trim())
                Dim searchPhone As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("cliContactTel"), ConditionOperator.BeginsWith, ddb.Text.Trim())
                Dim filter As New GridEXFilterCondition
                filter.AddCondition(LogicalOperator.Or, searchAccNo)
                filter.AddCondition(LogicalOperator.Or, searchName)
                filter.AddCondition(LogicalOperator.Or, searchAddress)
                filter.AddCondition(LogicalOperator.Or, searchPhone)
                gexClients.RootTable.FilterCondition = filter
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected client into the job before leaving lookup mode, because CloseClients
    ''' clears the search text and with it the client filter.
    ''' </summary>
    Private Sub tsbSelectClient_Click(sender As System.Object, e As System.EventArgs) Handles tsbSelectClient.Click
        SetClientDetails()
        CloseClients()
    End Sub

    ''' <summary>
    ''' With client protection on, editing needs full access; otherwise any user may open the card.
    ''' </summary>
    Private Sub tsbEditClients_Click(sender As System.Object, e As System.EventArgs) Handles tsbEditClients.Click
        ' Check that we have authorization to add/edit.
        If Options.optProtectClients AndAlso Not LoggedInUser.Authenticate("{0} to Edit Clients.", DispatchGateEnums.AccessLevel.Full) Then Exit Sub
        ' Display client card to edit client.
        DisplayClientCardView(gexClients, False)
    End Sub

    ''' <summary>
    ''' Same access check as editing, but the card opens on a blank client.
    ''' </summary>
    Private Sub tsbNewClients_Click(sender As System.Object, e As System.EventArgs) Handles tsbNewClients.Click
        ' Check that we have authorization to add/edit.
        If Options.optProtectClients AndAlso Not LoggedInUser.Authenticate("{0} to Add Clients.", DispatchGateEnums.AccessLevel.Full) Then Exit Sub
        ' Display client card to add client.
        DisplayClientCardView(gexClients, True)
    End Sub

    ''' <summary>
    ''' Opens the client card for the selected client, or for a new one, and reloads the shared
    ''' client list when the card reports a change.
    ''' </summary>
    Private Sub DisplayClientCardView(grid As Janus.Windows.GridEX.GridEX, addingNewClient As Boolean)
        Try
            ' Editing needs a grid with a current record row; adding skips this check because no
            ' selection is used.
            If Not addingNewClient AndAlso ((grid Is Nothing OrElse grid.Row < 0) OrElse (grid.CurrentRow Is Nothing OrElse Not grid.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record))) Then
                MessageBox.Show("There is no client selected to display, please select a client and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                ' Check for multiple selected items set focus on first selection.
                If grid.SelectedItems.Count > 1 Then grid.Row = grid.SelectedItems(0).Position
                Dim client As DispatchGateClient
                If addingNewClient Then
                    client = New DispatchGateClient
                Else
                    ' The bound client object is taken straight from the row, so the card edits
                    ' that same list item.
                    client = grid.CurrentRow.DataRow
                End If
                If client Is Nothing Then
                    Cursor.Current = Cursors.Default
                    MessageBox.Show("The client """ & grid.GetValue("cliCompany").ToString & """ can not be displayed, please reselect and try again.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Else
                    Using frm As New frmClientCard(client, True, addingNewClient)
                        frm.ShowDialog()
                        If frm.DataChanged Then
                            ' FillClients reloads the shared list and Refetch makes the client
                            ' grid read it again, so new or changed clients show at once.
                            SupportEntities.FillClients()
                            gexClients.Refetch()
                        End If
                    End Using
                End If
            End If
        Catch ex As Exception
            ' Any failure while opening or editing the card is logged and shown rather than thrown
            ' out of the click handler.
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
            MessageBox.Show("An error occurred editing the selected Client." & ICU.NewLine(2) & """" & ex.Message & """", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tsbCloseClient_Click(sender As System.Object, e As System.EventArgs) Handles tsbCloseClient.Click
        CloseClients()
    End Sub

    ''' <summary>
    ''' Enters client lookup: the client panel docks on the right and opens, the other panels close,
    ''' and every save, dispatch and cancel action is disabled until CloseClients runs.
    ''' </summary>
    Private Sub ShowClients()
        upgClients.AutoHide = False
        upgClients.DockStyle = PanelDockStyle.Right
        upgClients.Closed = False
        upgVehiclesTypes.Closed = True
        upgJobRecord.Closed = True
        tsbDispatchClose.Enabled = False
        tsbSaveClose.Enabled = False
        tsbActions.Enabled = False
        tsbCancel.Enabled = False
        tsmDispatchNew.Enabled = False
        tsmSaveNew.Enabled = False
    End Sub

    ''' <summary>
    ''' Leaves client lookup and restores the panels and toolbar; dispatch actions come back only
    ''' when the record was opened as new.
    ''' </summary>
    Private Sub CloseClients()
        upgClients.AutoHide = True
        upgClients.Closed = True
        upgVehiclesTypes.Closed = False
        upgJobRecord.Closed = False
        ' Clearing the search text fires TextChanged, which removes the client filter for the next
        ' lookup.
        tstSearchClients.Text = String.Empty
        tsbDispatchClose.Enabled = enableDispatchMenuItems
        tsbSaveClose.Enabled = True
        tsbActions.Enabled = True
        tsbCancel.Enabled = True
        tsmDispatchNew.Enabled = enableDispatchMenuItems
        tsmSaveNew.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the current client row into the job according to which column button opened the
    ''' lookup; with no record row selected only the final UpdateData runs.
    ''' </summary>
    Private Sub SetClientDetails()
        If Not gexClients.CurrentRow Is Nothing AndAlso gexClients.CurrentRow.RowType = RowType.Record Then
            Dim client As DispatchGateClient = DirectCast(gexClients.CurrentRow.DataRow, DispatchGateClient)
            Dim suburbLeadTime As Integer
            ' The suburb lead time comes from the support suburb whose name exactly matches the
            ' client's first suburb; without a match it stays 0.
            Dim suburb As DispatchGateSuburb = SupportEntities.Suburbs.Find(PredicateWrapper(Of DispatchGateSuburb, String).ToPredicate(New PredicateWrapper(Of DispatchGateSuburb, String)(client.cliSuburb1, AddressOf FindSuburbByName)))
            If Not suburb Is Nothing Then suburbLeadTime = suburb.subLeadTime
            Select Case buttonClickColKey
                Case "jobPaymentBy"
                    ' The payment-by client supplies the billing fields: company, client RID,
                    ' email flag as a Short 1 or 0, account number and custom ID.
                    gexJobRecord.SetValue("jobPaymentBy", client.cliCompany)
                    gexJobRecord.SetValue("jobClientRID", client.cliClientRID)
                    gexJobRecord.SetValue("jobEmailStatus", IIf(client.cliSendEmail, 1S, 0S))
                    gexJobRecord.SetValue("jobAccountNumber", client.cliAccountNumber)
                    gexJobRecord.SetValue("jobCustomID", client.cliCustomID)
                    ' The client's email is copied only when the email address option is not 0.
                    If Not Options.optClientEmailAddress.Equals(0) Then gexJobRecord.SetValue("jobEmailAddress", client.cliEmail)
                    If Options.optAccNumWarning AndAlso String.IsNullOrEmpty(client.cliAccountNumber) Then
                        MessageBox.Show("No Account number has been set up for the selected Client.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                    ' Client address goes into the notes only while the notes are still empty, so
                    ' typed notes are kept.
                    If Options.optClientsDetailsToNotes AndAlso String.IsNullOrEmpty(gexJobRecord.GetValue("jobNotes").ToString()) Then
                        gexJobRecord.SetValue("jobNotes", client.FullAddress.Trim())
                    End If
                    ' Option 1 also fills the From side from the paying client, option 2 the To
                    ' side; other values copy nothing extra.
                    Select Case Options.optClientDetails
                        Case 1
                            CopyDefaultClientDetails(client, "From", suburbLeadTime)
                        Case 2
                            CopyDefaultClientDetails(client, "To", suburbLeadTime)
                    End Select
                    ' Recalculated after copying because CopyDefaultClientDetails may have set a
                    ' new lead time, which moves the dispatch time.
                    CalculateLeadTime()
                Case "jobFromClient"
                    CopyDefaultClientDetails(client, "From", suburbLeadTime)
                    CalculateLeadTime()
                Case "jobToClient"
                    CopyDefaultClientDetails(client, "To", suburbLeadTime)
                    CalculateLeadTime()
            End Select
            ' The warnings lookup runs only when the lookup was started from the configured search
            ' field.
            If Options.optUseWarnings AndAlso buttonClickColKey.Equals(Options.WarningsSearchFieldName) Then GetAndSetWarningsText(Options.WarningsSearchFieldName, Options.WarningsTargetFieldName, Options.optWarningsSearchPrecision)
        End If
        ' Commits the values written above into jobRecords(0).
        gexJobRecord.UpdateData()
    End Sub

    ''' <summary>
    ''' Exact, case-sensitive match on suburb name; the predicate behind the suburb lookup in
    ''' SetClientDetails.
    ''' </summary>
    Private Function FindSuburbByName(obj As DispatchGateSuburb, argument As String) As Boolean
        If obj.subSuburbName.Equals(argument) Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Fills the From or To block of the job from a client; field keys are built from the
    ''' destination, so "From" gives "jobFromCity" and the like, and each field is written only when
    ''' it is currently empty so typed values survive.
    ''' </summary>
    Private Sub CopyDefaultClientDetails(client As DispatchGateClient, destination As String, suburbLeadTime As Integer)
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}AddressLine1", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}AddressLine1", destination), client.cliPhysicalAddress1)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}AddressLine2", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}AddressLine2", destination), client.cliPhysicalAddress2)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}City", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}City", destination), client.cliPhysicalCity)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}Client", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}Client", destination), client.cliCompany)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}ContactMob", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}ContactMob", destination), client.cliContactMobile)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}ContactName", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}ContactName", destination), client.cliContact)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}ContactTel", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}ContactTel", destination), client.cliContactTel)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}AddressLine1", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}AddressLine1", destination), client.cliPhysicalAddress1)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}Country", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}Country", destination), client.cliCountry1)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}State", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}State", destination), client.cliState1)
        End If
        If String.IsNullOrEmpty(gexJobRecord.GetValue(String.Format("job{0}Suburb", destination)).ToString) Then
            gexJobRecord.SetValue(String.Format("job{0}Suburb", destination), client.cliSuburb1)
        End If
        ' The job's vehicle takes the client's default vehicle only when none is set yet.
        If String.IsNullOrEmpty(gexJobRecord.GetValue("jobVehicle").ToString) Then
            gexJobRecord.SetValue("jobVehicle", client.cliDefaultVehicle)
        End If
        ' With lead time calculation on, option 1 takes the suburb lead time from the From client
        ' and option 2 from the To client; this overwrites any lead time already there.
        If Options.optCalcLeadTime Then
            Select Case Options.optSuburbLeadtime
                Case 1
                    If destination.Equals("From") Then
                        gexJobRecord.SetValue("leadtime", suburbLeadTime)
                    End If
                Case 2
                    If destination.Equals("To") Then
                        gexJobRecord.SetValue("leadtime", suburbLeadTime)
                    End If
            End Select
        End If
        Select Case Options.optZoneDetails
            Case 1
                ' The zone is copied only while the job's zone RID is still 0, from the From
                ' client for option 1 or the To client for option 2.
                If destination.Equals("From") And gexJobRecord.GetValue("jobZonRID") = 0 Then
                    gexJobRecord.SetValue("jobZonRID", client.cliZonRID)
                End If
            Case 2
                If destination.Equals("To") And gexJobRecord.GetValue("jobZonRID") = 0 Then
                    gexJobRecord.SetValue("jobZonRID", client.cliZonRID)
                End If
        End Select
        ' Unlike the fields above, the site address is overwritten whenever the side matches the
        ' full-address option.
        Select Case Options.optFullAddress
            Case 1
                If destination.Equals("From") Then
                    gexJobRecord.SetValue("jobSiteAddress", client.FullAddress)
                End If
            Case 2
                If destination.Equals("To") Then
                    gexJobRecord.SetValue("jobSiteAddress", client.FullAddress)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Null lead time or duration becomes 0 before the cell commits, so the minute calculations
    ''' that read these cells get a number.
    ''' </summary>
    Private Sub gexJobRecord_UpdatingCell(sender As Object, e As Janus.Windows.GridEX.UpdatingCellEventArgs) Handles gexJobRecord.UpdatingCell
        Select Case e.Column.Key
            Case "leadtime", "duration"
                If e.Value Is Nothing Then e.Value = 0
        End Select
    End Sub

    ''' <summary>
    ''' Central dependency table: each edited column reruns the helpers that derive the other
    ''' columns from it, so required, dispatch and end times, lead time, duration, response time,
    ''' site address and cost stay consistent.
    ''' </summary>
    Private Sub gexJobRecord_CellEdited(sender As Object, e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexJobRecord.CellEdited
        Select Case e.Column.Key
            Case "requiredtime", "requireddate"
                ' Editing one half of the required date rebuilds jobDTRequired first, so
                ' CalculateEndDate reads the new value.
                SetRequiredDate()
                CalculateEndDate()
            Case "jobDTRequired"
                ' Editing the full value re-splits it into the date and time columns, then moves
                ' the end time by the current duration.
                SetRequiredDateAndTime()
                CalculateEndDate()
            Case "dispatchtime", "dispatchdate"
                SetDispatchDate()
            Case "jobDTDispatch"
                SetDispatchDateAndTime()
            Case "leadtime"
                ' A new lead time moves the dispatch time back from the required time.
                CalculateLeadTime()
            Case "jobDTEndTime"
                ' Editing the end time recalculates duration; editing duration recalculates the
                ' end time, so each direction leaves the other column derived.
                CalculateDurationTime()
            Case "duration"
                CalculateEndDate()
            Case "jobDTNewJob", "jobDTJobStarted"
                CalculateResponseTime()
            Case "jobToClient", "jobToAddressLine1", "jobToAddressLine2", "jobToSuburb", "jobToCity", "jobToPostCode"
                ' Site address updates use lower-case "to" and "from", which is what
                ' UpdateSiteAddress compares against.
                UpdateSiteAddress("to")
            Case "jobFromClient", "jobFromAddressLine1", "jobFromAddressLine2", "jobFromSuburb", "jobFromCity", "jobFromPostCode"
                UpdateSiteAddress("from")
            Case "jobType", "jobPaymentBy"
                ' Changing the payment-by client also reprices the job, since client pricing
                ' depends on the client RID.
                Dim jobTypeName As String = CStr(gexJobRecord.GetValue("jobType"))
                LookUpCost(jobTypeName)
                CalculateJobResponseTime(jobTypeName)
        End Select
        ' Any edit to the configured warnings search field refreshes the warning text as well.
        If Options.optUseWarnings AndAlso e.Column.Key.Equals(Options.WarningsSearchFieldName) Then GetAndSetWarningsText(Options.WarningsSearchFieldName, Options.WarningsTargetFieldName, Options.optWarningsSearchPrecision)
    End Sub
    ''' <summary>
    ''' Select only integer key values on time fields.
    ''' </summary>
    Private Sub gexJobRecord_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles gexJobRecord.KeyPress
        Dim grid As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)
        If grid IsNot Nothing Then
            Select Case grid.CurrentColumn.Key
                Case "leadtime", "duration"
                    ' Control characters such as Backspace are allowed so the minute values can
                    ' still be corrected.
                    If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Grid errors are shown to the user and also logged with the exception.
    ''' </summary>
    Private Sub gexJobRecord_Error(sender As Object, e As Janus.Windows.GridEX.ErrorEventArgs) Handles gexJobRecord.Error
        MessageBox.Show(e.ErrorMessage, "Job Record", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        LogException(e.Exception, MethodBase.GetCurrentMethod().Name.ToString())
    End Sub

    ''' <summary>
    ''' Combines the date part of requireddate with the time of day of requiredtime, e.g. date D and
    ''' time 14:30 give D at 14:30; a missing time counts as midnight and a missing date as today,
    ''' and each missing half is filled in on screen.
    ''' </summary>
    Private Sub SetRequiredDate()
        Dim requiredTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("requiredtime"))
        Dim requiredDate As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("requireddate"))
        Dim timePart As New TimeSpan
        If requiredTime.HasValue Then
            timePart = requiredTime.Value.TimeOfDay
        Else
            gexJobRecord.SetValue("requiredtime", ICU.DateToday())
        End If
        If Not requiredDate.HasValue Then
            requiredDate = ICU.DateToday()
            gexJobRecord.SetValue("requireddate", ICU.DateToday())
        End If
        ' Date strips any time carried in the date column, so only the time column's time of day
        ' is added.
        gexJobRecord.SetValue("jobDTRequired", requiredDate.Value.Date.Add(timePart))
    End Sub

    ''' <summary>
    ''' Inverse of SetRequiredDate: both display columns take the full value and each shows only its
    ''' own part.
    ''' </summary>
    Private Sub SetRequiredDateAndTime()
        gexJobRecord.SetValue("requiredtime", gexJobRecord.GetValue("jobDTRequired"))
        gexJobRecord.SetValue("requireddate", gexJobRecord.GetValue("jobDTRequired"))
    End Sub

    ''' <summary>
    ''' Same rebuild as SetRequiredDate for the dispatch pair, producing jobDTDispatch.
    ''' </summary>
    Private Sub SetDispatchDate()
        Dim dispatchTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("dispatchtime"))
        Dim dispatchDate As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("dispatchdate"))
        Dim timePart As New TimeSpan
        If dispatchTime.HasValue Then
            timePart = dispatchTime.Value.TimeOfDay
        Else
            gexJobRecord.SetValue("dispatchtime", ICU.DateToday())
        End If
        If Not dispatchDate.HasValue Then
            dispatchDate = ICU.DateToday()
            gexJobRecord.SetValue("dispatchdate", ICU.DateToday())
        End If
        gexJobRecord.SetValue("jobDTDispatch", dispatchDate.Value.Date.Add(timePart))
    End Sub

    ''' <summary>
    ''' Re-splits jobDTDispatch into its two display columns after it is set from elsewhere, such as
    ''' CalculateLeadTime.
    ''' </summary>
    Private Sub SetDispatchDateAndTime()
        gexJobRecord.SetValue("dispatchtime", gexJobRecord.GetValue("jobDTDispatch"))
        gexJobRecord.SetValue("dispatchdate", gexJobRecord.GetValue("jobDTDispatch"))
    End Sub

    ''' <summary>
    ''' Duration in minutes is end minus required, e.g. 09:00 to 10:30 gives 90; an end at or before
    ''' the required time, a missing value or an overflow gives 0.
    ''' </summary>
    Private Sub CalculateDurationTime()
        Dim requiredTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTRequired"))
        Dim endTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTEndTime"))
        If endTime.HasValue AndAlso requiredTime.HasValue Then
            If endTime > requiredTime Then
                Try
                    gexJobRecord.SetValue("duration", CInt(endTime.Value.Subtract(requiredTime.Value).TotalMinutes))
                Catch ofex As OverflowException
                    LogException(ofex, MethodBase.GetCurrentMethod().Name.ToString())
                    gexJobRecord.SetValue("duration", 0)
                End Try
            Else
                gexJobRecord.SetValue("duration", 0)
            End If
        Else
            gexJobRecord.SetValue("duration", 0)
        End If
    End Sub

    ''' <summary>
    ''' End time is required time plus duration minutes, e.g. 09:00 plus 90 gives 10:30; with no
    ''' required time the end time is left as it was.
    ''' </summary>
    Private Sub CalculateEndDate()
        Dim requiredTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTRequired"))
        Dim requiredDuration As Nullable(Of Integer) = CInt(gexJobRecord.GetValue("duration"))
        If (requiredTime.HasValue AndAlso requiredDuration.HasValue) Then
            Dim durTime As New TimeSpan(0, requiredDuration.Value, 0)
            gexJobRecord.SetValue("jobDTEndTime", requiredTime.Value.Add(durTime))
        End If
    End Sub

    ''' <summary>
    ''' Writes the response time straight to the record rather than through the grid, and only when
    ''' the option is on.
    ''' </summary>
    Private Sub CalculateResponseTime()
        If Options.optCalcJobResponseTime Then
            Dim noJobStartedTime As Boolean
            Dim startTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTNewJob"))
            Dim stopTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTJobStarted"))
            If startTime.HasValue Then
                If Not stopTime.HasValue Then
                    stopTime = ICU.DateNow()
                    noJobStartedTime = True
                End If
                Try
                    Dim response As TimeSpan = stopTime.Value.Subtract(startTime.Value)
                    jobRecords(0).jobResponseTime = response.ToString()
                    ' A job with no start time gets an empty response time here, unlike the row
                    ' load display, which measures to the current moment.
                    If noJobStartedTime Then
                        jobRecords(0).jobResponseTime = String.Empty
                    Else
                        jobRecords(0).jobResponseTime = response.ToString()
                    End If
                Catch ofex As OverflowException
                    LogException(ofex, MethodBase.GetCurrentMethod().Name.ToString())
                    jobRecords(0).jobResponseTime = String.Empty
                End Try
            Else
                jobRecords(0).jobResponseTime = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dispatch time is required time minus lead time, e.g. required 10:00 and lead 30 give 09:30;
    ''' a null lead time counts as 0, so dispatch equals required, and without a required time
    ''' nothing changes.
    ''' </summary>
    Private Sub CalculateLeadTime()
        Dim timeAmount As Nullable(Of Integer) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("leadtime"))
        Dim requiredTime As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTRequired"))
        ' Calculate dispatch date/time.
        If requiredTime.HasValue Then
            Dim dispatchDate As Date = requiredTime.Value.AddMinutes(-timeAmount.GetValueOrDefault())
            gexJobRecord.SetValue("jobDTDispatch", dispatchDate)
            ' Re-splits the new dispatch value so the date and time columns match it.
            SetDispatchDateAndTime()
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the site address from the record's ToAddress or FromAddress, but only for the
    ''' side chosen by the full-address option, 2 for To and 1 for From.
    ''' </summary>
    Private Sub UpdateSiteAddress(destination As String)
        ' Update the site address.
        If destination.Equals("to") Then
            If Options.optFullAddress.Equals(2) Then
                gexJobRecord.SetValue("jobSiteAddress", jobRecords(0).ToAddress)
            End If
        End If
        If destination.Equals("from") Then
            If Options.optFullAddress.Equals(1) Then
                gexJobRecord.SetValue("jobSiteAddress", jobRecords(0).FromAddress)
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the job type has a positive response time, the required time becomes the new-job time
    ''' plus that many minutes, and the split columns, end time and dispatch time are rebuilt from
    ''' it.
    ''' </summary>
    Private Sub CalculateJobResponseTime(jobTypeName As String)
        If Options.optCalcJobResponseTime Then
            Dim types As New CollectionView(SupportEntities.JobTypes)
            ' The job type is found by filtering a view over the shared list on the type name;
            ' only the first match is used.
            types.ApplyFilter("typTypeName", jobTypeName)
            If types.Count > 0 Then
                Dim jobType As DispatchGateJobType = DirectCast(types(0), DispatchGateJobType)
                If jobType.typResponseTime > 0 Then
                    Dim newJob As Nullable(Of Date) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobDTNewJob"))
                    Dim reqTime As Date = newJob.GetValueOrDefault().AddMinutes(jobType.typResponseTime)
                    gexJobRecord.SetValue("jobDTRequired", reqTime)
                    ' The order matters: the required time is set before the end and dispatch
                    ' times, because both of those read jobDTRequired.
                    SetRequiredDateAndTime()
                    CalculateEndDate()
                    CalculateLeadTime()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' With auto cost on, sets the cost from the client's price for the job type, falling back to
    ''' the type's own amount when the client price is 0.
    ''' </summary>
    Private Sub LookUpCost(jobTypeName As String)
        If Options.optJRAutoCost Then
            ' Check if job has previous cost, if true check if user wishes to recalculate the job cost.
            Dim cost As Nullable(Of Decimal) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobCost"))
            ' Only an existing positive cost prompts; a null or zero cost is replaced without
            ' asking, and answering No keeps the old cost.
            If cost > 0 Then
                If MessageBox.Show("Do you want to recalculate the Job Cost?", ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
            If Not String.IsNullOrEmpty(jobTypeName) Then
                Dim types As New CollectionView(SupportEntities.JobTypes)
                types.ApplyFilter("typTypeName", jobTypeName)
                If types.Count > 0 Then
                    Dim jobType As DispatchGateJobType = DirectCast(types(0), DispatchGateJobType)
                    ' Get the client pricing.
                    Dim clientRID As Nullable(Of Integer) = ClassHelper.DBNullToNothing(gexJobRecord.GetValue("jobClientRID"))
                    ' A job with no client passes RID 0 to the pricing lookup.
                    Dim price As Decimal = DataManager.Instance.GetClientPricing(clientRID.GetValueOrDefault(), jobType.typTypeRID)
                    If price.Equals(0) Then price = jobType.typTypeAmount
                    gexJobRecord.SetValue("jobCost", price)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a client does the same as the Select button.
    ''' </summary>
    Private Sub gexClients_RowDoubleClick(sender As Object, e As RowActionEventArgs) Handles gexClients.RowDoubleClick
        SetClientDetails()
        CloseClients()
    End Sub

    ''' <summary>
    ''' Looks up warning text for the current value of the search field and writes it to the target
    ''' field; empty search text or an empty result leaves the target unchanged.
    ''' </summary>
    Private Sub GetAndSetWarningsText(searchFieldName As String, targetFieldName As String, searchPrecision As Double)
        If Not String.IsNullOrEmpty(searchFieldName) AndAlso Not String.IsNullOrEmpty(targetFieldName) Then
            LogMessage("Getting warnings for field name [{1}] with precision [{2}] to target field [{3}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), searchFieldName, searchPrecision, targetFieldName)
            Dim searchText As String = ICU.NullToString(gexJobRecord.GetValue(searchFieldName))
            If Not String.IsNullOrEmpty(searchText) Then
                Dim warningText As String = DataManager.Instance.GetWarningText(searchText, searchPrecision)
                If Not String.IsNullOrEmpty(warningText) Then
                    gexJobRecord.SetValue(targetFieldName, warningText)
                End If
            End If
        Else
            LogMessage(LogSeverity.Critical, "Use warnings [True] but null or empty searchFieldName or targetFieldName ({0})", MethodBase.GetCurrentMethod().Name.ToString())
        End If
    End Sub

    ''' <summary>
    ''' Reads the named property from jobRecords(0) by reflection and returns its text, or an empty
    ''' string, with a log entry, when the name is empty, the property is missing or unreadable, or
    ''' the value is null or empty.
    ''' </summary>
    Private Function GetWarningSearchText(searchFieldName As String) As String
        Dim result As String
        If Not String.IsNullOrEmpty(searchFieldName) Then
            ' Get the property info.
            Dim pi As PropertyInfo = jobRecords(0).GetType().GetProperty(searchFieldName)
            If Not pi Is Nothing Then
                If pi.CanRead Then
                    ' Get the current property information value.
                    Dim searchText As Object = pi.GetValue(jobRecords(0), Nothing)
                    If Not searchText Is Nothing AndAlso Not String.IsNullOrEmpty(searchText.ToString()) Then
                        LogMessage(LogSeverity.Debug, "Get warning for search field [{1}] search text [{2}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), searchFieldName, searchText.ToString())
                        result = searchText.ToString()
                    Else
                        LogMessage(LogSeverity.Debug, "Get warning for search field [{1}] returned null of empty search text ({0})", MethodBase.GetCurrentMethod().Name.ToString(), searchFieldName)
                        result = String.Empty
                    End If
                Else
                    LogMessage(LogSeverity.Critical, "Get warning search text failed for search field [{1}] CanRead [{2}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), searchFieldName, pi.CanRead)
                    result = String.Empty
                End If
            Else
                LogMessage(LogSeverity.Critical, "Get warning search text failed for search field [{1}] property info is nothing ({0})", MethodBase.GetCurrentMethod().Name.ToString(), searchFieldName)
                result = String.Empty
            End If
        Else
            LogMessage(LogSeverity.Critical, "Get warning search text failed null or empty search field ({0})", MethodBase.GetCurrentMethod().Name.ToString())
            result = String.Empty
        End If
        Return result
    End Function

    ''' <summary>
    ''' A single click on a vehicle cell sets the job's vehicle, in addition to the double-click
    ''' handler.
    ''' </summary>
    Private Sub gexVehicles_Click(sender As Object, e As System.EventArgs) Handles gexVehicles.Click
        If jobRecords.Count > 0 Then
            ' Get the sender grid.
            Dim sG As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)
            ' Only execute if we are clicking on the cell area.
            If sG.HitTest() = Janus.Windows.GridEX.GridArea.Cell Then
                ' HitTest limits this to clicks on a cell, so clicking headers or empty grid space
                ' leaves the job's vehicle as it is.
                gexJobRecord.SetValue("jobVehicle", sG.GetValue("vehDisplayName").ToString())
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single click on a job type cell sets the type and reruns cost and response time, like the
    ''' double-click handler.
    ''' </summary>
    Private Sub gexJobTypes_Click(sender As Object, e As System.EventArgs) Handles gexJobTypes.Click
        If jobRecords.Count > 0 Then
            ' Get the sender grid.
            Dim sG As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)
            ' Only execute if we are clicking on the cell area.
            If sG.HitTest() = Janus.Windows.GridEX.GridArea.Cell Then
                Dim jobTypeName As String = sG.GetValue("typTypeName").ToString()
                gexJobRecord.SetValue("jobType", jobTypeName)
                LookUpCost(jobTypeName)
                CalculateJobResponseTime(jobTypeName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces any sorting or grouping on the three support grids with ascending name order,
    ''' clients by company and then contact; a failure is logged and the form still opens.
    ''' </summary>
    Private Sub SetGridSortKeys()
        Try
            With gexClients.RootTable
                .SortKeys.Clear()
                .Groups.Clear()
                .SortKeys.Add("cliCompany", Janus.Windows.GridEX.SortOrder.Ascending)
                .SortKeys.Add("cliContact", Janus.Windows.GridEX.SortOrder.Ascending)
            End With
            With gexJobTypes.RootTable
                .SortKeys.Clear()
                .Groups.Clear()
                .SortKeys.Add("typTypeName", Janus.Windows.GridEX.SortOrder.Ascending)
            End With
            With gexVehicles.RootTable
                .SortKeys.Clear()
                .Groups.Clear()
                .SortKeys.Add("vehDisplayName", Janus.Windows.GridEX.SortOrder.Ascending)
            End With
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod().Name.ToString())
        End Try
    End Sub

    Private Sub frmJobRecord_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Moves the client grid to its first row when it has a current row, so the client grid
        ' starts at the top of the sorted list.
        If gexClients.Row >= 0 Then gexClients.Row = 0
    End Sub

    ''' <summary>
    ''' Reloads all support lists into a fresh shared instance and rebinds the three side grids so
    ''' they show the reloaded data.
    ''' </summary>
    Private Sub tsmRefreshSupportGrids_Click(sender As System.Object, e As System.EventArgs) Handles tsmRefreshSupportGrids.Click
        SupportEntities = New SupportTableData
        gexClients.DataSource = SupportEntities.Clients
        gexVehicles.DataSource = SupportEntities.Vehicles
        gexJobTypes.DataSource = SupportEntities.JobTypes
    End Sub
End Class
#End Region
