' Shows how many active jobs each vehicle holds, both broken down by zone and status and as one
' total per vehicle, and refreshes the counts on a timer or when the user asks. Load styles the
' grids, binds them to two long-lived tables and starts the first load. LoadData disables the
' refresh button and timer and starts a background worker. The worker runs two aggregate queries
' into fresh tables and hands them back through e.Result. On the UI thread the completion handler
' copies those rows into the bound tables and turns the button and timer back on, so each refresh
' waits until the previous one has finished.
Imports System.Data.OleDb
Imports System.Text

Public Class frmJobZones

    ''' <summary>
    ''' Bound to the zone grid for the life of the form. Each refresh replaces its contents with
    ''' Clear and Merge, so the grid's DataSource never has to be reset.
    ''' </summary>
    Private dtByZone As New DataTable
    ''' <summary>
    ''' Bound to the vehicle grid and refreshed the same way as dtByZone.
    ''' </summary>
    Private dtByVehicle As New DataTable

    ''' <summary>
    ''' Created on first use in LoadData and disposed at the end of each completed run. WithEvents
    ''' attaches the DoWork and RunWorkerCompleted handlers when the field is assigned.
    ''' </summary>
    Private WithEvents bgwLoadData As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Stays off while a load is running and is re-enabled in RunWorkerCompleted. FormClosing sets
    ''' it to Nothing, which tells a late completion not to restart it.
    ''' </summary>
    Private WithEvents tmrRefresh As New Timer

    ''' <summary>
    ''' Disposes the timer only when the close actually goes ahead. A cancelled close leaves
    ''' auto-refresh running, and clearing the field stops RunWorkerCompleted from touching the
    ''' disposed timer.
    ''' </summary>
    Private Sub frmJobZones_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Log the event.
        LogMessage("Job Zones closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, CType(e.CloseReason, System.Windows.Forms.CloseReason).ToString)

        ' Stop the refresh timer so no further loads run after the form has gone.
        If Not e.Cancel Then
            tmrRefresh.Dispose()
            tmrRefresh = Nothing
        End If

    End Sub

    Private Sub frmJobZones_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Gives the zone grid 65% of the height, so a 600 pixel form puts the splitter at 390. The
        ' setting is in seconds, so a value of 30 gives a 30000 ms interval. The timer is not
        ' enabled here: it first starts when the initial load completes. Any error is logged and
        ' the form still opens.
        Try

            ' Log the event.
            LogMessage("Job Zones loading ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)

            ' Splitter distance.
            splJobZones.SplitterDistance = CInt(splJobZones.Height * 0.65)

            ' Set the grid styles.
            DoGridStyles()

            ' Set the grid source.
            gexByZone.DataSource = dtByZone
            ' The grids are bound before the first load so that the merge in RunWorkerCompleted
            ' fills tables the grids already show.
            gexByVehicle.DataSource = dtByVehicle

            ' Setup the refresh time.
            tmrRefresh.Interval = SharedUserSettings.AutoRefreshInterval * 1000

            ' Load the data.
            LoadData()

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Shared entry point for the initial load, the refresh button and the timer tick. Disabling
    ''' both triggers first stops a second load from being requested while one is in flight.
    ''' </summary>
    Private Sub LoadData()

        btnRefresh.Enabled = False
        tmrRefresh.Enabled = False

        If bgwLoadData Is Nothing Then bgwLoadData = New System.ComponentModel.BackgroundWorker
        ' If a load is already running, nothing new starts, and the triggers come back on when
        ' that running load completes.
        If bgwLoadData.IsBusy = False Then bgwLoadData.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, so it builds its own tables and never reads or writes controls
    ''' or the bound tables.
    ''' </summary>
    Private Sub bgwLoadData_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork

        ' The bound tables are only touched on the UI thread, in RunWorkerCompleted.
        Dim dtZone As New DataTable
        Dim dtVehicle As New DataTable
        ' The result is set before any query runs, so RunWorkerCompleted always receives two
        ' tables. A query that gives up or throws leaves its table empty instead of leaving the
        ' result unset.
        e.Result = New DataTable() {dtZone, dtVehicle}

        Try

            'Set up the SQL.
            Dim builder As New StringBuilder

            ' Counts jobs for each combination of zone, status and vehicle. The LEFT JOINs keep
            ' jobs that have no matching zone or status row, and those are grouped under a null
            ' display name.
            builder.Append("SELECT Zones.zonDisplayName, Jobs.jobSusRID, JobStatus.susDisplayName, Jobs.jobVehicle, Count(Jobs.jobJobRID) AS [JobCount]")
            builder.Append(" FROM (Jobs LEFT JOIN Zones ON Jobs.jobZonRID = Zones.zonRID) LEFT JOIN JobStatus ON Jobs.jobSusRID = JobStatus.susRID")
            builder.Append(" GROUP BY Zones.zonDisplayName, Jobs.jobSusRID, JobStatus.susDisplayName, Jobs.jobVehicle")

            ' Keeps only groups that have a vehicle and one of twelve active statuses. The list is
            ' spread over three appends: the first two end with a comma and the third closes the
            ' bracket. The values are enum constants converted to integers, so the SQL holds only
            ' numeric literals.
            builder.AppendFormat(" HAVING jobs.jobVehicle <> '' AND Jobs.jobSusRID IN ({0},{1},{2},{3},", CInt(DispatchGateEnums.JobStatus.Accepted), CInt(DispatchGateEnums.JobStatus.Dispatching), CInt(DispatchGateEnums.JobStatus.Dispatch), CInt(DispatchGateEnums.JobStatus.Received))
            builder.AppendFormat("{0},{1},{2},{3},", CInt(DispatchGateEnums.JobStatus.Stalled), CInt(DispatchGateEnums.JobStatus.Started), CInt(DispatchGateEnums.JobStatus.UserDefined1), CInt(DispatchGateEnums.JobStatus.UserDefined2))
            builder.AppendFormat("{0},{1},{2},{3})", CInt(DispatchGateEnums.JobStatus.UserDefined3), CInt(DispatchGateEnums.JobStatus.UserDefined4), CInt(DispatchGateEnums.JobStatus.UserDefined5), CInt(DispatchGateEnums.JobStatus.WaitingOnDevice))

            ' Sets only the initial row order. The grid's own sort keys can change it, and the
            ' Clear Sort menu item removes them.
            builder.Append(" ORDER BY Zones.zonDisplayName, Jobs.jobSusRID")

            ' Each query gets its own connection, opened only for the duration of the fill.
            Using conn As New System.Data.OleDb.OleDbConnection(DispatcherConn.ConnectionString)
                Using comm As New System.Data.OleDb.OleDbCommand(builder.ToString, conn)
                    Using da As New System.Data.OleDb.OleDbDataAdapter(comm)

                        Dim success As Boolean = False
                        Dim tryCount As Integer = 0

                        ' On each failure the connection is closed and tryCount goes up, so the
                        ' first failure passes 1. HandledException decides whether to retry or to
                        ' give up. Giving up leaves dtZone cleared, so the zone grid shows no rows
                        ' for that refresh.
                        While success = False
                            Try

                                conn.Open()
                                ' Clearing the table makes a retry replace the rows of a failed
                                ' fill instead of appending to them.
                                dtZone.Clear()
                                da.Fill(dtZone)
                                ' Closing here on success, and in the Catch on failure, means the
                                ' next Open in a retry always starts from a closed connection.
                                conn.Close()

                                ' We got there, no error, so set the success flag to exit.
                                success = True

                            Catch ex As Exception

                                ' If the connection is open, close it.
                                If conn.State <> ConnectionState.Closed Then conn.Close()

                                ' Otherwise do the error handling...
                                tryCount += 1

                                ' If this returns true then try connecting again.
                                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, tryCount) = True Then
                                    Continue While
                                Else
                                    Exit While
                                End If

                            End Try
                        End While

                    End Using
                End Using
            End Using

            'Set up the SQL.
            builder = New StringBuilder

            ' Totals jobs per vehicle across every zone. The filter is the same as in the zone
            ' query but sits in WHERE, so rows are filtered before grouping.
            builder.Append("SELECT Jobs.jobVehicle, Count(Jobs.jobJobRID) AS JobCount")

            builder.Append(" FROM Jobs LEFT JOIN JobStatus ON Jobs.jobSusRID = JobStatus.susRID")

            builder.AppendFormat(" WHERE jobs.jobVehicle <> '' AND Jobs.jobSusRID IN ({0},{1},{2},{3},", CInt(DispatchGateEnums.JobStatus.Accepted), CInt(DispatchGateEnums.JobStatus.Dispatching), CInt(DispatchGateEnums.JobStatus.Dispatch), CInt(DispatchGateEnums.JobStatus.Received))
            builder.AppendFormat("{0},{1},{2},{3},", CInt(DispatchGateEnums.JobStatus.Stalled), CInt(DispatchGateEnums.JobStatus.Started), CInt(DispatchGateEnums.JobStatus.UserDefined1), CInt(DispatchGateEnums.JobStatus.UserDefined2))
            builder.AppendFormat("{0},{1},{2},{3})", CInt(DispatchGateEnums.JobStatus.UserDefined3), CInt(DispatchGateEnums.JobStatus.UserDefined4), CInt(DispatchGateEnums.JobStatus.UserDefined5), CInt(DispatchGateEnums.JobStatus.WaitingOnDevice))

            ' Grouping by vehicle alone gives one row per vehicle that has at least one job with
            ' an active status.
            builder.Append(" GROUP BY Jobs.jobVehicle")

            Using conn As New System.Data.OleDb.OleDbConnection(DispatcherConn.ConnectionString)
                Using comm As New System.Data.OleDb.OleDbCommand(builder.ToString, conn)
                    Using da As New System.Data.OleDb.OleDbDataAdapter(comm)

                        ' The retry loop behaves exactly like the zone query's loop, but it fills
                        ' dtVehicle.
                        Dim success As Boolean = False
                        Dim tryCount As Integer = 0

                        While success = False
                            Try

                                conn.Open()
                                dtVehicle.Clear()
                                da.Fill(dtVehicle)
                                conn.Close()

                                ' We got there, no error, so set the success flag to exit.
                                success = True

                            Catch ex As Exception

                                ' If the connection is open, close it.
                                If conn.State <> ConnectionState.Closed Then conn.Close()

                                ' Otherwise do the error handling...
                                tryCount += 1

                                ' If this returns true then try connecting again.
                                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, tryCount) = True Then
                                    Continue While
                                Else
                                    Exit While
                                End If

                            End Try
                        End While

                    End Using
                End Using
            End Using

        Catch ex As Exception
            ' Errors outside the retry loops, such as building a connection, are only logged. The
            ' result set earlier still reaches RunWorkerCompleted with whatever was filled.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread, so it is the one place where the bound tables and the controls are
    ''' updated.
    ''' </summary>
    Private Sub bgwLoadData_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted

        ' TryCast yields Nothing if the result is missing or of another type, and in that case the
        ' grids keep their previous rows.
        Dim tables As DataTable() = TryCast(e.Result, DataTable())
        If tables IsNot Nothing Then
            ' Clear followed by Merge keeps the same table object under the grid. On the first
            ' load the empty bound table also takes its columns from the merged table.
            dtByZone.Clear()
            dtByZone.Merge(tables(0))
            dtByVehicle.Clear()
            dtByVehicle.Merge(tables(1))
        End If

        btnRefresh.Enabled = True
        ' The timer is Nothing once the form has closed, so auto-refresh is only restarted while
        ' the form is open.
        If tmrRefresh IsNot Nothing Then tmrRefresh.Enabled = True

        ' Dispose of the background worker.
        bgwLoadData.Dispose()

    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadData()
    End Sub

    Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
        LoadData()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        LogMessage("Job Zones closing ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        ' Close raises FormClosing, which logs the close reason and disposes the timer.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Styles stored in the database are used in place of the defaults, not added to them. The zone
    ''' grid's FormattingRow looks styles up by name, such as "Stalled", so whichever set is loaded
    ''' must contain those names.
    ''' </summary>
    Private Sub DoGridStyles()

        Try

            'pull the style formats from db if any exist
            Dim fs As List(Of Janus.Windows.GridEX.GridEXFormatStyle) = DataManager.Instance.GetGridFormatStyles
            If fs IsNot Nothing AndAlso fs.Count > 0 Then
                ' Both grids then share this one collection through the assignment below, so a
                ' style added to one is visible in the other.
                gexByZone.FormatStyles.AddRange(fs.ToArray)
            Else
                'if there weren't any, use the defaults
                gexByZone.FormatStyles.AddRange(GetDefaultGridFormatStyles.ToArray)
            End If

            ' We'll use the same formatting styles for the two grids.
            gexByVehicle.FormatStyles = gexByZone.FormatStyles

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Styles each row of the zone grid as it is drawn. Group headers get bold text in the label
    ''' colour, and record rows are styled from the jobSusRID column returned by the zone query. For
    ''' example, a record whose jobSusRID equals Stalled gets the "Stalled" style. A status with no
    ''' matching case keeps the grid's default style. Because the query returns only the twelve
    ''' active statuses, cases such as Complete or Deleted are not reached from this data.
    ''' </summary>
    Private Sub gexByZone_FormattingRow(sender As Object, e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexByZone.FormattingRow

        Try
            Dim gex As Janus.Windows.GridEX.GridEX = TryCast(sender, Janus.Windows.GridEX.GridEX)

            If gex IsNot Nothing Then
                'we're just formating group rows and records:
                If e.Row.RowType = Janus.Windows.GridEX.RowType.GroupHeader Then
                    Dim fsGroup As New Janus.Windows.GridEX.GridEXFormatStyle
                    fsGroup.ForeColor = DEFAULT_LABEL_COLOR
                    fsGroup.FontBold = Janus.Windows.GridEX.TriState.True
                    e.Row.RowStyle = fsGroup
                End If

                'set the foreground color of the item text based on the status of the job.
                If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
                    ' Get the current susRID for the row.
                    Dim susRID As Integer = CType(e.Row.Cells("jobSusRID").Value, Integer)

                    Select Case susRID
                        Case DispatchGateEnums.JobStatus.NewJob
                            e.Row.RowStyle = gex.FormatStyles("NewJob")
                        Case DispatchGateEnums.JobStatus.Declined, DispatchGateEnums.JobStatus.Failed
                            e.Row.RowStyle = gex.FormatStyles("RedWhiteBold")
                        Case DispatchGateEnums.JobStatus.Dispatch
                            e.Row.RowStyle = gex.FormatStyles("Dispatch")
                        Case DispatchGateEnums.JobStatus.Received
                            e.Row.RowStyle = gex.FormatStyles("Received")
                        Case DispatchGateEnums.JobStatus.Accepted
                            e.Row.RowStyle = gex.FormatStyles("Accepted")
                        Case DispatchGateEnums.JobStatus.Started
                            e.Row.RowStyle = gex.FormatStyles("Started")
                        Case DispatchGateEnums.JobStatus.Recall
                            e.Row.RowStyle = gex.FormatStyles("Recall")
                        Case DispatchGateEnums.JobStatus.Recalled
                            e.Row.RowStyle = gex.FormatStyles("RedWhiteBold")
                        Case DispatchGateEnums.JobStatus.Complete
                            e.Row.RowStyle = gex.FormatStyles("Complete")
                        Case DispatchGateEnums.JobStatus.NoShow
                            e.Row.RowStyle = gex.FormatStyles("NoShow")
                        Case DispatchGateEnums.JobStatus.Closed
                            e.Row.RowStyle = gex.FormatStyles("Closed")
                        Case DispatchGateEnums.JobStatus.Cancelled
                            e.Row.RowStyle = gex.FormatStyles("Cancelled")
                        Case DispatchGateEnums.JobStatus.Stalled
                            e.Row.RowStyle = gex.FormatStyles("Stalled")
                        Case DispatchGateEnums.JobStatus.Deleted
                            e.Row.RowStyle = gex.FormatStyles("Deleted")
                        Case DispatchGateEnums.JobStatus.WaitingOnDevice
                            e.Row.RowStyle = gex.FormatStyles("WaitingOnDevice")
                        Case DispatchGateEnums.JobStatus.Dispatching
                            e.Row.RowStyle = gex.FormatStyles("Dispatching")
                        Case DispatchGateEnums.JobStatus.UserDefined1
                            e.Row.RowStyle = gex.FormatStyles("User1")
                        Case DispatchGateEnums.JobStatus.UserDefined2
                            e.Row.RowStyle = gex.FormatStyles("User2")
                        Case DispatchGateEnums.JobStatus.UserDefined3
                            e.Row.RowStyle = gex.FormatStyles("User3")
                        Case DispatchGateEnums.JobStatus.UserDefined4
                            e.Row.RowStyle = gex.FormatStyles("User4")
                        Case DispatchGateEnums.JobStatus.UserDefined5
                            e.Row.RowStyle = gex.FormatStyles("User5")
                        Case DispatchGateEnums.JobStatus.Recalling
                            e.Row.RowStyle = gex.FormatStyles("Recalling")
                        Case DispatchGateEnums.JobStatus.NoDebtor
                            e.Row.RowStyle = gex.FormatStyles("NoDebtor")
                    End Select

                End If
            Else
                e.Row.RowStyle = gex.FormatStyles("User1")
            End If

        Catch ex As Exception
            ' A failure on one row, such as a style name missing from the collection, is logged,
            ' and formatting carries on with the next row.
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    Private Sub tsmExpandAllZones_Click(sender As Object, e As EventArgs) Handles tsmExpandAllZones.Click
        ' Grouping comes from the grid layout, not from the query, so this only changes which
        ' groups are open.
        gexByZone.ExpandGroups()
    End Sub

    Private Sub tsmCollaspeAllZones_Click(sender As Object, e As EventArgs) Handles tsmCollaspeAllZones.Click
        gexByZone.CollapseGroups()
    End Sub

    Private Sub tsmClearSortZones_Click(sender As Object, e As EventArgs) Handles tsmClearSortZones.Click
        ' Removing the sort keys returns the rows to the order given by the table.
        gexByZone.RootTable.SortKeys.Clear()
    End Sub

    Private Sub tsmClearSortVehicles_Click(sender As Object, e As EventArgs) Handles tsmClearSortVehicles.Click
        gexByVehicle.RootTable.SortKeys.Clear()
    End Sub
End Class
