' Shows each vehicle with its current zone and login time in one grid, and the count of open jobs
' per vehicle in another, both read from the dispatcher database. Load binds the two form-level
' tables to the grids once and starts a load. The refresh button and the timer start the same load
' through LoadVehicleZoneData. A BackgroundWorker runs both queries off the UI thread into new
' tables, and RunWorkerCompleted copies them into the bound tables. The button and timer stay
' disabled from the start of a load until it completes, and the IsBusy check adds a second guard
' against overlapping runs.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Text

Public Class frmVehicleZones

#Region "Local variables"

    'variables
    Private dtByZone As New DataTable
    Private dtByVehicle As New DataTable

#End Region

#Region "Local properties"

    'Background worker
    Private WithEvents bgwLoadVehicleZonesData As BackgroundWorker
    ''' <summary>
    ''' Load never starts it. It is enabled only when a load completes, so the first tick comes one
    ''' interval after the first load finishes.
    ''' </summary>
    Private WithEvents tmrRefresh As New Timer

#End Region

#Region "Form events"

    ''' <summary>
    ''' Record form closing event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmVehicleZones_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Placeholder {1} is the close reason and {0} the method name, so the reason is written
        ' first.
        modLogging.LogMessage("Vehicle Zones closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString())
    End Sub

    Private Sub frmVehicleZones_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The field is set to Nothing after disposal. RunWorkerCompleted checks for Nothing
        ' because a load still running at close can complete afterwards.
        Me.tmrRefresh.Dispose()
        Me.tmrRefresh = Nothing
    End Sub

    ''' <summary>
    ''' Form load event to do runtime actions
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmVehicleZones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The splitter gets 65% of the height, e.g. 600 pixels gives 390. The interval setting is
        ' in seconds, e.g. 30 becomes 30000 ms.
        Try

            modLogging.LogMessage("Vehicle Zones loading ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)

            'set the slider to 2/3
            Me.splJobZones.SplitterDistance = CInt(Me.splJobZones.Height * 0.65)

            'create any style changes
            Me.DoGridStyles()

            'bind grid data
            Me.gexByZone.DataSource = dtByZone
            Me.gexByVehicle.DataSource = dtByVehicle

            'setup auto refresh timer
            Me.tmrRefresh.Interval = SharedUserSettings.AutoRefreshInterval * 1000

            'load data
            LoadVehicleZoneData()


        Catch ex As Exception
            ' A failure here is only logged, so the form still opens, possibly without styles or
            ' data.
            modLogging.LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

#End Region

#Region "Local gexByZone events"

    Private Sub LoadVehicleZoneData()

        ' Both triggers are turned off before starting, so neither can request another load.
        ' RunWorkerCompleted turns them back on.
        btnRefresh.Enabled = False
        tmrRefresh.Enabled = False

        If bgwLoadVehicleZonesData Is Nothing Then
            bgwLoadVehicleZonesData = New BackgroundWorker
        End If

        ' RunWorkerAsync throws if the worker is already running, so a busy worker is left alone.
        If Not bgwLoadVehicleZonesData.IsBusy Then
            bgwLoadVehicleZonesData.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Load the data in the backgroundworker
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bgwLoadVehicleZonesData_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadVehicleZonesData.DoWork

        ' Each stays Nothing if an exception occurs before its table is created.
        ' RunWorkerCompleted then leaves the matching bound table as it was.
        Dim zoneTable As DataTable = Nothing
        Dim vehicleTable As DataTable = Nothing

        Try

            'Vehicles by zone
            Dim sql As New StringBuilder
            ' The LEFT OUTER JOIN keeps vehicles with no zone, giving them a null zonDisplayName.
            ' Rows are sorted by vehicle display name.
            sql.Append("SELECT Vehicles.vehDisplayName, Zones.zonDisplayName, Vehicles.vehDTLogin")
            sql.Append(" FROM Vehicles LEFT OUTER JOIN Zones ON Vehicles.vehZonRID = Zones.zonRID")
            sql.Append(" ORDER BY Vehicles.vehDisplayName")

            Using Conn As New OleDbConnection(modDatabaseLocation.DispatcherConn.ConnectionString)
                Using Comm As New OleDbCommand(sql.ToString, Conn)
                    Using Adp As New OleDbDataAdapter(Comm)
                        ' Rows are read into a new table here; RunWorkerCompleted clears and refills
                        ' the bound table in place so the grid bound to it in Load keeps the same
                        ' DataTable. If every attempt below fails, the grid is
                        ' left empty until the next successful load.
                        zoneTable = New DataTable

                        Dim tries As Integer = 0
                        While True
                            Try
                                Conn.Open()

                                ' Clearing before Fill discards any rows that a failed earlier
                                ' attempt may have added.
                                zoneTable.Clear()
                                Adp.Fill(zoneTable)

                                Conn.Close()
                                Exit While
                            Catch ex As Exception
                                ' Each attempt reopens the connection, so it must be closed here
                                ' for the retry's Open to work.
                                If Conn.State <> ConnectionState.Closed Then
                                    Conn.Close()
                                End If

                                tries += 1
                                ' HandledException receives the attempt count and decides whether
                                ' to retry (True) or give up (False). The loop has no limit of its
                                ' own.
                                If modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tries) Then
                                    Continue While
                                Else
                                    Exit While
                                End If
                            End Try
                        End While
                    End Using
                End Using
            End Using

            'Jobs per vehicle
            sql = New StringBuilder
            ' Counts jobs per non-empty vehicle name whose status is one of twelve enum values
            ' cast to integers. For example, a vehicle with three accepted jobs and one started
            ' job gets JobCount 4.
            sql.Append("SELECT Jobs.jobVehicle, Count(Jobs.jobJobRID) AS JobCount")
            sql.Append(" FROM Jobs LEFT JOIN JobStatus ON Jobs.jobSusRID = JobStatus.susRID")
            ' The IN list is built over three appends. The first two end with a comma and the last
            ' one closes the parenthesis.
            sql.AppendFormat(" WHERE jobs.jobVehicle <> '' AND Jobs.jobSusRID IN ({0},{1},{2},{3},", _
                             CInt(DispatchGateEnums.JobStatus.Accepted), _
                             CInt(DispatchGateEnums.JobStatus.Dispatching), _
                             CInt(DispatchGateEnums.JobStatus.Dispatch), _
                             CInt(DispatchGateEnums.JobStatus.Received))
            sql.AppendFormat("{0},{1},{2},{3},", _
                             CInt(DispatchGateEnums.JobStatus.Stalled), _
                             CInt(DispatchGateEnums.JobStatus.Started), _
                             CInt(DispatchGateEnums.JobStatus.UserDefined1), _
                             CInt(DispatchGateEnums.JobStatus.UserDefined2))
            sql.AppendFormat("{0},{1},{2},{3})", _
                             CInt(DispatchGateEnums.JobStatus.UserDefined3), _
                             CInt(DispatchGateEnums.JobStatus.UserDefined4), _
                             CInt(DispatchGateEnums.JobStatus.UserDefined5), _
                             CInt(DispatchGateEnums.JobStatus.WaitingOnDevice))
            sql.Append(" GROUP BY Jobs.jobVehicle")

            Using Conn As New OleDbConnection(modDatabaseLocation.DispatcherConn.ConnectionString)
                Using Comm As New OleDbCommand(sql.ToString, Conn)
                    Using Adp As New OleDbDataAdapter(Comm)
                        ' The same refill and retry rules as the zone query apply here.
                        vehicleTable = New DataTable

                        Dim tries As Integer = 0
                        While True
                            Try
                                Conn.Open()

                                vehicleTable.Clear()
                                Adp.Fill(vehicleTable)

                                Conn.Close()
                                Exit While
                            Catch ex As Exception
                                If Conn.State <> ConnectionState.Closed Then
                                    Conn.Close()
                                End If

                                tries += 1
                                If modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, tries) Then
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
            ' Only exceptions outside the retry loops reach this point. They are logged, and
            ' whatever tables exist are still returned.
            modLogging.LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

        ' Result is set after the Try block, so RunWorkerCompleted always receives a two-element
        ' array: index 0 holds the zone rows and index 1 the job counts.
        e.Result = New DataTable() {zoneTable, vehicleTable}

    End Sub

    Private Sub bgwLoadVehicleZonesData_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadVehicleZonesData.RunWorkerCompleted
        Dim tables As DataTable() = CType(e.Result, DataTable())
        ' Merging into the cleared table copies the rows, and on the first load it also adds the
        ' columns.
        If tables(0) IsNot Nothing Then
            Me.dtByZone.Clear()
            Me.dtByZone.Merge(tables(0))
        End If
        If tables(1) IsNot Nothing Then
            Me.dtByVehicle.Clear()
            Me.dtByVehicle.Merge(tables(1))
        End If
        Me.btnRefresh.Enabled = True
        If Me.tmrRefresh IsNot Nothing Then Me.tmrRefresh.Enabled = True
        ' The field keeps the disposed instance, so the next LoadVehicleZoneData call reuses it
        ' rather than creating a new one.
        Me.bgwLoadVehicleZonesData.Dispose()
    End Sub

    ''' <summary>
    ''' Refresh the contents of the grid
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadVehicleZoneData()
    End Sub

    ''' <summary>
    ''' Record timer auto refresh
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tmrRefresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRefresh.Tick

        ' The timer is disabled while a load runs, so a tick never starts a load on top of
        ' another.
        LoadVehicleZoneData()

    End Sub

    ''' <summary>
    ''' Close the form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        modLogging.LogMessage("Job Zones closing ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        ' Closing raises FormClosing and FormClosed, which log again and dispose the timer.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Setup different style options
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoGridStyles()

        ' This runs before the data is bound. If the vehLogin column is not in the grid layout,
        ' the error is only logged and the date keeps its default format.
        Try

            'format date
            Me.gexByZone.RootTable.Columns("vehDTLogin").FormatString = SharedUserSettings.ShortDateTimeFormat

        Catch ex As Exception
            modLogging.LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
        End Try

    End Sub

    Private Sub tsmExpandAllZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.gexByZone.ExpandGroups()
    End Sub

    Private Sub tsmCollaspeAllZones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.gexByZone.CollapseGroups()
    End Sub

    Private Sub tsmClearSortZones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmClearSortZones.Click

        ' Removes any column sorting the user applied, without reloading the data.
        Me.gexByZone.RootTable.SortKeys.Clear()

    End Sub

    Private Sub tsmClearSortVehicles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmClearSortVehicles.Click

        ' Does the same for the job count grid.
        Me.gexByVehicle.RootTable.SortKeys.Clear()

    End Sub

#End Region

End Class
