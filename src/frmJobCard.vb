' Shows one job record and its status history in two grids, opened from a parent grid whose name
' controls editing and how response time is shown. The constructor binds a one-item collection
' holding the job and the caller's status list, fills the status lookup list and hides the edit
' button for the archived grid. Load then renames the job grid after the parent grid before
' applying shared grid options. Editing opens a separate job form, raises RecordEdited unless that
' dialog was cancelled, and refetches the grid. The window's close box is disabled, so closing
' goes through the toolbar button.
Imports System.Collections.ObjectModel

Public Class frmJobCard

    ' Declerations
    Private parentGridName As String = String.Empty
    ''' <summary>
    ''' Always holds exactly one record, added in the constructor; it is a collection only so the
    ''' grid can bind to it. Later code reads it as jobRecords(0).
    ''' </summary>
    Private jobRecords As Collection(Of DispatchGateJobRecord) = New Collection(Of DispatchGateJobRecord)
    ''' <summary>
    ''' The constructor replaces this empty list with the caller's StatusHistory, so the grid shows
    ''' that same list.
    ''' </summary>
    Private statusRecords As List(Of DispatchGateStatusHistory) = New List(Of DispatchGateStatusHistory)

#Region "Events"
    Public Event RecordEdited As EventHandler(Of RecordEventArgs)
#End Region

#Region "Startup"

    ''' <summary>
    ''' jobRecordStatus must not be Nothing, since both its JobRecord and StatusHistory are read
    ''' here.
    ''' </summary>
    Public Sub New(ByVal sourceGridName As String, ByVal jobRecordStatus As DispatchGateJobRecordStatusHistory)
        InitializeComponent()

        ' Log
        LogMessage("Job Card loading ({0})", "frmJobCard_New")

        ' Set Parent Grid
        parentGridName = sourceGridName
        ' Set Job Record
        jobRecords.Add(jobRecordStatus.JobRecord)
        ' Set Status History Record
        statusRecords = jobRecordStatus.StatusHistory

        '' Bind the data.
        gexJobRecord.DataSource = jobRecords
        gexStatusHistory.DataSource = statusRecords

        ' Support Tables
        If SupportEntities Is Nothing Then
            ' Created only when nothing has loaded it yet; later cards reuse the shared instance.
            SupportEntities = New SupportTableData()
        End If

        ' Status Value List
        Dim cvStatus As CollectionView = New CollectionView(SupportEntities.JobStatuses)
        ' Makes the sthSusRID column show each status's susDisplayName, looked up by susRID in the
        ' job status table.
        FillValueList(gexStatusHistory, "sthSusRID", "susRID", "susDisplayName", cvStatus, String.Empty, True, 0, String.Empty)
        gexStatusHistory.RootTable.Columns("sthDTStatus").FormatString = SharedUserSettings.ShortDateTimeFormat

        ' Disable ability to edit archived records
        If parentGridName.Equals("gexArchived") Then
            ' The comparison is case-sensitive, so only a parent grid named exactly "gexArchived"
            ' hides editing.
            tsbEditJob.Visible = False
        End If
    End Sub
#End Region

#Region "Standard Events"

    ' FormClosing
    Private Sub frmJobCard_FormClosing(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Log
        LogMessage("Job Card closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString())
    End Sub

    ' Load
    Private Sub frmJobCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set the Grid Name
        gexJobRecord.Name = parentGridName

        ' Set Grid Properties
        DoGridOptions(gexJobRecord)

        ' Disallow Edit
        gexJobRecord.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False

    End Sub

    ' Create
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.LinkDemand, _
        Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adds the Win32 CS_NOCLOSE class style (&H200), which disables the title-bar close
            ' box.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

#End Region

#Region "Menu Bar"

    ' Close Button
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click

        ' Close
        Me.Close()

    End Sub

    ' Print Preview
    Private Sub tsbPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrintPreview.Click

        ' Get the GridEX Print Document
        Dim gpdJobRecord As New Janus.Windows.GridEX.GridEXPrintDocument()

        ' Pass the GridEX.
        With gpdJobRecord
            ' The header reads the grid's current row, so that row must exist. Its jobSusRID text
            ' must parse as a JobStatus name or number, or Enum.Parse throws.
            .GridEX = DirectCast(Me.gexJobRecord, Janus.Windows.GridEX.GridEX)

            ' Set a header for the report.
            .GridEX.Tag = New PrintDocumentHeader( _
                                                    String.Format("Job Number {0} - {1}", _
                                                                                    Me.gexJobRecord.CurrentRow.Cells("jobJobNumber").Value, _
                                                                                    StatusDisplayNameHashtable([Enum].Parse(GetType(DispatchGateEnums.JobStatus), _
                                                                                    CStr(Me.gexJobRecord.CurrentRow.Cells("jobSusRID").Value)))), _
                                                    "", _
                                                    ICU.NullToString(Me.gexJobRecord.CurrentRow.Cells("jobPaymentBy").Value) _
                                                  )

            ' Override Properties
            .CardColumnsPerPage = 1
            .FitColumns = Janus.Windows.GridEX.FitColumnsMode.SizingColumnHeaders
            .GridEX.GridLines = Janus.Windows.GridEX.GridLines.Horizontal
            .PrintBackgroundImage = False
            .PrintCellBackground = False
        End With

        ' Print and Preview
        Using frmPrint As New frmPrintPreview(gpdJobRecord)
            frmPrint.ShowDialog()
            frmPrint.Dispose()
        End Using

    End Sub

    'Cell Edited
    Private Sub gexJobRecord_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexJobRecord.CellUpdated

        With e
            ' Only wrapped columns trigger a full redraw, because the row may need a different
            ' height.
            If .Column.WordWrap = True Then
                gexJobRecord.Refresh()
            End If
        End With

    End Sub

    ' Edit Job Button Clicked
    Private Sub tsbEditJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditJob.Click

        ' Get the job record.
        Using frmJob As New frmJobRecord(jobRecords(0), parentGridName)

            ' Any result other than Cancel counts as an edit. The event carries the grid name,
            ' which Load set to the parent grid's name, so listeners can tell which grid to
            ' reload.
            If frmJob.ShowDialog() <> DialogResult.Cancel Then
                ' Raise the event.
                RaiseEvent RecordEdited(Me, New RecordEventArgs(gexJobRecord.Name))
            End If

            ' Dispose
            frmJob.Dispose()

        End Using

        ' Fetch
        gexJobRecord.Refetch()

    End Sub

#End Region

#Region "GridEX"

    ' Calculated fields

    Private Sub gexJobRecord_LoadingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexJobRecord.LoadingRow

        Select Case e.Row.RowType
            Case Janus.Windows.GridEX.RowType.Record

                ' Response Time
                If parentGridName.Equals("gexToDispatch") Then
                    ' Response time is computed live only for cards opened from the
                    ' "gexToDispatch" grid; other grids show the stored value.
                    Dim dtNewJob As DateTime? = ICU.DBNullToNothing(e.Row.Cells("jobDTNewJob").Value)
                    Dim dtStartJob As DateTime? = ICU.DBNullToNothing(e.Row.Cells("jobDTJobStarted").Value)

                    If dtNewJob.HasValue Then

                        If Not dtStartJob.HasValue Then
                            ' If the job has not started, elapsed time runs to now. For example, a
                            ' job created at 10:00 and viewed at 10:45 shows "00:45:00" from
                            ' TimeSpan.ToString.
                            dtStartJob = ICU.DateNow
                        End If

                        e.Row.Cells("jobResponseTime").Value = dtStartJob.Value.Subtract(dtNewJob.Value).ToString

                    Else
                        ' Without a new-job time there is nothing to subtract from, so the stored
                        ' response time is shown.
                        e.Row.Cells("jobResponseTime").Value = Me.jobRecords(0).jobResponseTime
                    End If
                Else
                    e.Row.Cells("jobResponseTime").Value = Me.jobRecords(0).jobResponseTime
                End If

        End Select

    End Sub

#End Region

End Class
