Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports ClosedXML.Excel
Imports Lorrinix.dispatchGate.DispatcherDS
Imports Lorrinix.dispatchGateJob
Imports Janus.Windows.GridEX
Imports Janus.Windows.UI
Imports Janus.Windows.UI.Dock
Imports Janus.Windows.UI.StatusBar
Imports Lorrinix.Common

Partial Public Class frmMain

    ''' <summary>
    ''' Loads the job and client grids in the background, saves edited job tables back to the
    ''' database, turns the search grid's filter row into a WHERE clause and runs it, and colours
    ''' grid rows by job status. Each background worker's DoWork fills a fresh typed table off the
    ''' UI thread and stores it in a form field. Its RunWorkerCompleted then binds that field to a
    ''' grid on the UI thread, stops the loading timer, refreshes the status label and disposes the
    ''' worker. Database calls loop through modDatabaseErrorHandler.HandledException, which gets a
    ''' growing attempt count and decides whether to try again. Searching runs
    ''' GetCurrentSearchCriteria to write currentSearchWhere and then LoadSearchData to read it,
    ''' while row colouring looks up named styles that DoGridStyles shares across five grids.
    ''' </summary>
    Private WithEvents bgwArchived As System.ComponentModel.BackgroundWorker
    Private WithEvents bgwClients As System.ComponentModel.BackgroundWorker
    Private WithEvents bgwRecurring As System.ComponentModel.BackgroundWorker

#Region "datasets"
    ''' <summary>
    ''' Runs on the UI thread after the closed-jobs worker ends: it binds whatever dtClosed holds,
    ''' moves to the first row, clears the loading text and reports the job number, and only logs a
    ''' DoWork failure passed in e.Error.
    ''' </summary>
    Private Sub bgwClosed_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwClosed.RunWorkerCompleted
        Try
            ' The loading timer is stopped, disposed and released here, so the next load must
            ' create a new one.
            tmrClosed.Enabled = False
            tmrClosed.Dispose()
            tmrClosed = Nothing

            gexClosed.DataSource = dtClosed
            ' Row is only reset when the grid already has a current row, so an empty grid is left
            ' as it is.
            If gexClosed.Row >= 0 Then
                gexClosed.Row = 0
            End If

            loadingClosedText = Nothing

            UpdateLabelToJobNumber(tslClosedStatus, gexClosed)

            If Not IsNothing(e.Error) Then
                LogException(e.Error, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        Finally
            ' The worker is disposed whether or not binding succeeded, so each load needs a new
            ' BackgroundWorker.
            bgwClosed.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and fills a local table, so the grid's bound table is only swapped
    ''' once RunWorkerCompleted runs on the UI thread.
    ''' </summary>
    Private Sub bgwArchived_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwArchived.DoWork
        Dim myTable As New ArchivedJobsDataTable

        Dim attempt As Integer

        ' Loops until a fill succeeds or HandledException declines another try; attempt counts the
        ' failures, starting at 1 for the first.
        Do
            Try

                ' With dispatch centres on and a user who may not see them all, only that user's
                ' centre is loaded, which matches the filter the search code adds.
                If Options.optUseDispatchCentre AndAlso Not LoggedInUser.ViewAllDispatchCentres Then
                    taArchived.FillByDispatchCentreID(myTable, LoggedInUser.DispatchCentreID)
                Else
                    taArchived.Fill(myTable)
                End If

                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop

        ' Assigned even when the loop gave up, so the grid is then bound to whatever rows the
        ' failed fill left in myTable, possibly none.
        dtArchived = myTable
    End Sub

    ''' <summary>
    ''' Same completion pattern as the closed-jobs worker: stop the timer, bind dtArchived, select
    ''' the first row, clear the loading text, update the label and log any DoWork error.
    ''' </summary>
    Private Sub bgwArchived_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwArchived.RunWorkerCompleted
        Try
            tmrArchived.Enabled = False
            tmrArchived.Dispose()
            tmrArchived = Nothing

            gexArchived.DataSource = dtArchived

            If gexArchived.Row >= 0 Then
                gexArchived.Row = 0
            End If

            loadingArchivedText = Nothing

            UpdateLabelToJobNumber(tslArchivedStatus, gexArchived)

            If Not IsNothing(e.Error) Then
                LogException(e.Error, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        Finally
            bgwArchived.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds SupportEntities.Clients in place on the worker thread, so the grid keeps its
    ''' binding and only needs a Refetch when the worker completes.
    ''' </summary>
    Private Sub bgwClients_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwClients.DoWork
        SupportEntities.Clients.Clear()

        SupportEntities.FillClients()
    End Sub

    ''' <summary>
    ''' Unlike the job workers, this does not rebind the grid; it blanks the status label, refetches
    ''' the refilled client list and then reselects the remembered client.
    ''' </summary>
    Private Sub bgwClients_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwClients.RunWorkerCompleted
        Try
            tmrClients.Enabled = False
            tmrClients.Dispose()
            tmrClients = Nothing

            loadingClientsText = Nothing

            UpdateToolStripLabel(tslClientsStatus, String.Empty, DEFAULT_LABEL_COLOR, Nothing)

            If Not IsNothing(e.Error) Then
                LogException(e.Error, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            End If

            ' Refetch is needed because the client list was cleared and refilled underneath the
            ' existing binding.
            gexClients.Refetch()

            ' A positive selectedClientRID means a client was selected before the reload, so the
            ' grid searches cliClientRID for an equal value to restore that selection; otherwise
            ' the first row is taken.
            If selectedClientRID > 0 Then
                gexClients.Find(gexClients.RootTable.Columns("cliClientRID"), ConditionOperator.Equal, selectedClientRID, -1, 1)
            Else
                If gexClients.Row >= 0 Then
                    gexClients.Row = 0
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        Finally
            bgwClients.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills recurring jobs with the same retry loop as the archived worker but with no
    ''' dispatch-centre filter, so every recurring job is loaded.
    ''' </summary>
    Private Sub bgwRecurring_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwRecurring.DoWork
        Dim myTable As New RecurringJobsDataTable
        Dim attempt As Integer

        Do
            Try
                taRecurring.Fill(myTable)
                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop

        dtRecurring = myTable
    End Sub

    ''' <summary>
    ''' Binds dtRecurring and then restores the previously selected recurring job by searching
    ''' jobJobRID, falling back to the first row when selectedRecurringJobRID is zero or less.
    ''' </summary>
    Private Sub bgwRecurring_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwRecurring.RunWorkerCompleted
        Try
            tmrRecurring.Enabled = False
            tmrRecurring.Dispose()
            tmrRecurring = Nothing

            gexRecurring.DataSource = dtRecurring

            loadingRecurringText = Nothing

            UpdateLabelToJobNumber(tslRecurringStatus, gexRecurring)

            If Not IsNothing(e.Error) Then
                LogException(e.Error, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            End If

            If selectedRecurringJobRID > 0 Then
                gexRecurring.Find(gexRecurring.RootTable.Columns("jobJobRID"), ConditionOperator.Equal, selectedRecurringJobRID, -1, 1)
            Else
                If gexRecurring.Row >= 0 Then
                    gexRecurring.Row = 0
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        Finally
            bgwRecurring.Dispose()
        End Try
    End Sub




    ''' <summary>
    ''' Writes pending edits in dtToDispatch back through its table adapter, retrying on database
    ''' errors as HandledException allows.
    ''' </summary>
    Private Sub UpdateToDispatchData()
        Dim attempt As Integer
        Do
            Try
                ' updatingToDispatchData stays True for the whole save and is reset in Finally, so
                ' other code reading it can tell a save is in progress even if it throws.
                updatingToDispatchData = True

                ' GetChanges returns Nothing when no row was added, edited or deleted, so the
                ' adapter is only called when there is work.
                Dim dtChanges As JobsStatusLinkedDataTable = dtToDispatch.GetChanges

                If Not dtChanges Is Nothing AndAlso dtChanges.Rows.Count > 0 Then
                    ' The full table is passed rather than dtChanges, so the adapter updates the
                    ' bound rows themselves and accepts their changes after a successful save.
                    Me.taToDispatch.Update(dtToDispatch)
                End If

                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            Finally
                updatingToDispatchData = False
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Same save pattern as UpdateToDispatchData for dtDispatched, guarded by the
    ''' updatingDispatchedData flag.
    ''' </summary>
    Private Sub UpdateDispatchedData()
        Dim attempt As Integer
        Do
            Try
                updatingDispatchedData = True

                Dim dtChanges As JobsStatusLinkedDataTable = dtDispatched.GetChanges



                If Not dtChanges Is Nothing AndAlso dtChanges.Rows.Count > 0 Then


                    Me.taDispatched.Update(dtDispatched)

                End If

                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            Finally
                updatingDispatchedData = False
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Saves dtClosed the same way but sets no in-progress flag.
    ''' </summary>
    Private Sub UpdateClosedData()

        Dim attempt As Integer
        Do
            Try


                Dim dtChanges As JobsStatusLinkedDataTable = dtClosed.GetChanges

                If Not dtChanges Is Nothing AndAlso dtChanges.Rows.Count > 0 Then

                    Me.taClosed.Update(dtClosed)

                End If

                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Saves edits to the archived jobs table, using its own ArchivedJobsDataTable type for the
    ''' change check; no in-progress flag is set.
    ''' </summary>
    Private Sub UpdateArchivedData()
        Dim attempt As Integer
        Do
            Try
                Dim dtChanges As ArchivedJobsDataTable = dtArchived.GetChanges

                If Not dtChanges Is Nothing AndAlso dtChanges.Rows.Count > 0 Then
                    Me.taArchived.Update(dtArchived)

                End If

                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Saves edits to the recurring jobs table with the same change check and retry loop.
    ''' </summary>
    Private Sub UpdateRecurringData()
        Dim attempt As Integer
        Do
            Try
                Dim dtChanges As RecurringJobsDataTable = dtRecurring.GetChanges

                If Not dtChanges Is Nothing AndAlso dtChanges.Rows.Count > 0 Then
                    Me.taRecurring.Update(dtRecurring)

                End If
                Exit Do
            Catch ex As Exception
                attempt += 1
                If Not modDatabaseErrorHandler.HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, attempt) Then
                    Exit Do
                End If
            End Try
        Loop
    End Sub

#End Region

#Region "search"

    ''' <summary>
    ''' Runs the search held in currentSearchWhere against dtSearch, asking first when the criteria
    ''' add nothing beyond the user's dispatch-centre restriction.
    ''' </summary>
    Private Sub LoadSearchData()
        LogMessage("Loading search criteria [{1}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, currentSearchWhere)

        Try

            ' Built the same way as in GetCurrentSearchCriteria, so a search holding only the
            ' centre condition counts as having no criteria.
            Dim defaultSearchCriteria As String = String.Empty

            If Options.optUseDispatchCentre AndAlso Not LoggedInUser.ViewAllDispatchCentres Then
                defaultSearchCriteria = String.Format("jobDispatchCentreRID = {0}", LoggedInUser.DispatchCentreID)
            End If


            If String.IsNullOrEmpty(currentSearchWhere) OrElse currentSearchWhere.Equals(defaultSearchCriteria) Then

                Dim msgResult As MsgBoxResult = MessageBox.Show("There is no search criteria entered, this may result in all records being returned, do you want to proceed?", My.Application.Info.Title, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                ' Declining refills dtSearch with the condition jobJobRID = 0 instead of the real
                ' search, so the earlier results are replaced before returning.
                If msgResult = Windows.Forms.DialogResult.No Then
                    Me.taSearch.FillByWhere(dtSearch, "jobJobRID = 0", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
                    Exit Sub
                End If

            End If

            Cursor.Current = Cursors.WaitCursor

            ' An empty where clause loads the whole search query; otherwise the built condition is
            ' handed to FillByWhere together with the caller's method name.
            If String.IsNullOrEmpty(currentSearchWhere) Then
                Me.taSearch.Fill(dtSearch)
            Else
                Me.taSearch.FillByWhere(dtSearch, currentSearchWhere, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
            End If

            gexSearch.Row = -2

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)

        End Try

        ' Placed after the Try block so the wait cursor is reset whether or not the fill threw.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Drops the grid filters, resets currentSearchWhere to just the dispatch-centre condition (or
    ''' empty), and clears dtSearch so no old results stay shown until the next search.
    ''' </summary>
    Private Sub tsbSearchClearFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbSearchClearFilter.Click
        LogMessage("Grid gexSearch clear filter ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)

        Me.gexSearch.RemoveFilters()

        If Options.optUseDispatchCentre AndAlso Not LoggedInUser.ViewAllDispatchCentres Then
            currentSearchWhere = String.Format("jobDispatchCentreRID = {0}", LoggedInUser.DispatchCentreID)
        Else
            currentSearchWhere = String.Empty
        End If

        dtSearch.Clear()
        Me.gexSearch.Refetch()
    End Sub

    ''' <summary>
    ''' The order matters: GetCurrentSearchCriteria must rebuild currentSearchWhere from the filter
    ''' row before LoadSearchData reads it.
    ''' </summary>
    Private Sub gexSearch_FilterApplied(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexSearch.FilterApplied
        LogMessage("Grid gexSearch filter applied ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)

        GetCurrentSearchCriteria()

        LoadSearchData()
    End Sub

    Private Sub gexSearch_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gexSearch.SelectionChanged
        Dim lCurrentGrid As GridEX = TryCast(sender, GridEX)

        UpdateLabelToJobNumber(tslSearchStatus, lCurrentGrid)
    End Sub

    ''' <summary>
    ''' Turns every bound column's filter-row value into a SQL condition and joins them with AND
    ''' after the optional dispatch-centre condition, storing the result in currentSearchWhere.
    ''' </summary>
    Private Sub GetCurrentSearchCriteria()
        Dim currentSortWhere As String = String.Empty

        If Options.optUseDispatchCentre AndAlso Not LoggedInUser.ViewAllDispatchCentres Then
            currentSortWhere = String.Format("jobDispatchCentreRID = {0}", LoggedInUser.DispatchCentreID)
        End If

        For Each lColumn As GridEXColumn In gexSearch.RootTable.Columns

            ' Unbound columns and columns without a DataMember are skipped because there is no
            ' database field to compare against.
            If lColumn.BoundMode = ColumnBoundMode.Bound AndAlso Not String.IsNullOrEmpty(lColumn.DataMember) Then
                Dim lValue As Object = gexSearch.GetValue(lColumn)

                ' Nothing, DBNull and blank or whitespace values add no condition, so empty filter
                ' cells do not narrow the search.
                If Not lValue Is Nothing AndAlso Not lValue Is DBNull.Value AndAlso Not String.IsNullOrEmpty(lValue.ToString.Trim) Then

                    'build a where condition based on column type
                    If lColumn.HasValueList AndAlso lColumn.FilterEditType = FilterEditType.Combo Then

                        ' For combo filters the value list is looked up with the chosen text, and
                        ' its Value replaces lValue, so the condition compares the stored value
                        ' and the type switch below sees that value's type.
                        lValue = lColumn.ValueList(lValue.ToString).Value

                    End If

                    ' " AND " is only added when something is already there, so the first
                    ' condition has no leading joiner.
                    If currentSortWhere.Length > 0 Then
                        currentSortWhere = String.Format("{0} AND ", currentSortWhere)
                    End If

                    Select Case lValue.GetType.ToString
                        Case GetType(String).ToString
                            ' Strings become a contains match with single quotes doubled, so a
                            ' value a'b produces Like '%a''b%'.
                            currentSortWhere = String.Format("{0}{1} Like '%{2}%'", currentSortWhere, lColumn.DataMember, lValue.ToString.Replace("'", "''"))
                        Case GetType(DateTime).ToString
                            ' A date becomes a whole-day range from 00:00:00 to 23:59:59 of that
                            ' day in yyyy-MM-dd form, with SqlDateDelimiter written around each
                            ' bound.
                            currentSortWhere = String.Format("{0}{1} >= {3}{2} 00:00:00{3} AND {1} <= {3}{2} 23:59:59{3}", currentSortWhere, lColumn.DataMember, CType(lValue, DateTime).ToString("yyyy-MM-dd"), SqlDateDelimiter)
                        Case GetType(Boolean).ToString
                            ' Booleans are written with SqlBooleanDelimiter on both sides of the
                            ' value.
                            currentSortWhere = String.Format("{0}{1} = {3}{2}{3}", currentSortWhere, lColumn.DataMember, lValue, SqlBooleanDelimiter)
                        Case Else
                            ' Other types, such as numbers, are written as an unquoted equality
                            ' using the value's ToString.
                            currentSortWhere = String.Format("{0}{1} = {2}", currentSortWhere, lColumn.DataMember, lValue)
                    End Select

                End If
            End If
        Next

        ' An all-blank result is stored as String.Empty, which LoadSearchData treats as no
        ' criteria.
        If Not String.IsNullOrEmpty(currentSortWhere.Trim) Then
            currentSearchWhere = currentSortWhere
        Else
            currentSearchWhere = String.Empty
        End If

    End Sub

#End Region

#Region "grid data and style setup"

    ''' <summary>
    ''' Order matters: general options go on all seven grids first, then the shared format styles,
    ''' then each grid's default layout, and finally the pricing value lists on gexJobPrice.
    ''' </summary>
    Private Sub SetGridOptions()
        DoGridOptions(gexToDispatch)
        DoGridOptions(gexDispatched)
        DoGridOptions(gexSearch)
        DoGridOptions(gexClosed)
        DoGridOptions(gexArchived)
        DoGridOptions(gexRecurring)
        DoGridOptions(gexClients)

        DoGridStyles()

        SetListByStatus(gexToDispatch)
        SetListByStatus(gexDispatched)
        SetListByStatus(gexSearch)
        SetListByCustomer(gexClients)
        SetListByLastStatusDate(gexClosed)
        SetListByLastStatusDate(gexArchived)

        LoadPricingValueLists(gexJobPrice)

    End Sub

    ''' <summary>
    ''' Loads the format styles once into gexToDispatch, falling back to GetDefaultGridFormatStyles
    ''' when DataManager returns none or an empty list.
    ''' </summary>
    Private Sub DoGridStyles()
        Try

            Dim gridFormatStyles As List(Of GridEXFormatStyle) = DataManager.Instance.GetGridFormatStyles

            If Not gridFormatStyles Is Nothing AndAlso gridFormatStyles.Count > 0 Then
                gexToDispatch.FormatStyles.AddRange(gridFormatStyles.ToArray)
            Else
                gexToDispatch.FormatStyles.AddRange(GetDefaultGridFormatStyles.ToArray)
            End If

            ' The other grids are given the same collection rather than their own, so all five
            ' handled by gex_FormattingRow can look up the same style names.
            gexDispatched.FormatStyles = gexToDispatch.FormatStyles
            gexClosed.FormatStyles = gexToDispatch.FormatStyles
            gexArchived.FormatStyles = gexToDispatch.FormatStyles
            gexSearch.FormatStyles = gexToDispatch.FormatStyles

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Colours each row as the grid formats it: column headers get a bold size-10 font, and each
    ''' record is styled by its jobSusRID status code, with time-based warning styles for jobs
    ''' approaching their required or dispatch time.
    ''' </summary>
    Private Sub gex_FormattingRow(ByVal sender As Object, ByVal e As RowLoadEventArgs) Handles gexToDispatch.FormattingRow, gexDispatched.FormattingRow, gexClosed.FormattingRow, gexArchived.FormattingRow, gexSearch.FormattingRow
        Try
            Dim lCurrentGrid As GridEX = TryCast(sender, GridEX)

            If Not lCurrentGrid Is Nothing Then
                If e.Row.RowType = RowType.ColumnHeader Then
                    ' A new header style is built on every header row, so changing
                    ' DEFAULT_LABEL_COLOR takes effect on the next redraw.
                    Dim clmHeader As New GridEXFormatStyle
                    clmHeader.FontSize = 10
                    clmHeader.ForeColor = DEFAULT_LABEL_COLOR
                    clmHeader.FontBold = Janus.Windows.GridEX.TriState.True
                    e.Row.RowStyle = clmHeader
                End If


                If e.Row.RowType = RowType.Record Then
                    ' Now is read once per row so both countdowns below measure from the same
                    ' instant.
                    Dim currentTime As DateTime = DateTime.Now
                    Dim jobStatusID As Integer = e.Row.Cells("jobSusRID").Value

                    Dim checkReqWarning As Boolean = False
                    Dim minsToRequired As Double

                    ' The required-time check applies only when that escalation option is on and
                    ' the status is below optResponseStatus.
                    If Options.optRequiredTimeEscaln AndAlso jobStatusID < Options.optResponseStatus Then
                        Dim dtRequired As DateTime? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTRequired").Value)

                        If dtRequired IsNot Nothing Then
                            ' Minutes left until the required time, negative once it has passed;
                            ' checkReqWarning is set only when it falls below optThirdWarning.
                            minsToRequired = (dtRequired.Value - currentTime).TotalMinutes

                            If minsToRequired < Options.optThirdWarning Then
                                checkReqWarning = True
                            End If
                        End If
                    End If

                    Select Case jobStatusID
                        Case Is < Options.optResponseStatus And checkReqWarning = True
                            ' Within this branch fewer minutes than optFinalWarning gives Warning1
                            ' and fewer than optThirdWarning gives Warning3, otherwise NewJob;
                            ' minsToRequired stays 0 when no required time was read.
                            If minsToRequired < Options.optFinalWarning Then
                                e.Row.RowStyle = lCurrentGrid.FormatStyles("Warning1")
                            ElseIf minsToRequired < Options.optThirdWarning Then
                                e.Row.RowStyle = lCurrentGrid.FormatStyles("Warning3")
                            Else
                                e.Row.RowStyle = lCurrentGrid.FormatStyles("NewJob")
                            End If
                        Case 1
                            ' Status 1 rows are styled by how soon their dispatch time comes, or
                            ' as NewJob when the option is off or the time is missing.
                            If Options.optDispatchTimeEscaln Then
                                Dim dtDispatch As DateTime? = ClassHelper.DBNullToNothing(e.Row.Cells("jobDTDispatch").Value)

                                If dtDispatch IsNot Nothing Then
                                    Dim minsToWaiting As Double = (dtDispatch.Value - currentTime).TotalMinutes

                                    ' Cases are checked from optFinalWarning upward and the first
                                    ' match wins, so with thresholds of 0, 5, 10 and 15 a job 3
                                    ' minutes from dispatch gets Warning2, one 12 minutes away
                                    ' Warning4 and one 20 minutes away NewJob.
                                    Select Case minsToWaiting
                                        Case Is < Options.optFinalWarning
                                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Warning1")
                                        Case Is < Options.optThirdWarning
                                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Warning2")
                                        Case Is < Options.optSecondWarning
                                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Warning3")
                                        Case Is < Options.optFirstWarning
                                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Warning4")
                                        Case Else
                                            e.Row.RowStyle = lCurrentGrid.FormatStyles("NewJob")
                                    End Select
                                Else
                                    e.Row.RowStyle = lCurrentGrid.FormatStyles("NewJob")
                                End If
                            Else
                                e.Row.RowStyle = lCurrentGrid.FormatStyles("NewJob")
                            End If
                        ' Statuses 4 and 20, like 10 below, share the RedWhiteBold style; each
                        ' remaining status code maps to one named style.
                        Case 4, 20
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("RedWhiteBold")
                        Case 2
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Dispatch")
                        Case 3
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Received")
                        Case 5
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Accepted")
                        Case 6
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Started")
                        Case 9
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Recall")
                        Case 10
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("RedWhiteBold")
                        Case 7
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Complete")
                        Case 21
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("NoShow")
                        Case 8
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Closed")
                        Case 11
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Cancelled")
                        Case 12
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Stalled")
                        Case 25
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Deleted")
                        Case 26
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("WaitingOnDevice")
                        Case 23
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Dispatching")

                        ' Statuses 14 to 18 map to the style slots User1 to User5 in order.
                        Case 14
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("User1")
                        Case 15
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("User2")
                        Case 16
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("User3")
                        Case 17
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("User4")
                        Case 18
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("User5")

                        Case 24
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("Recalling")
                        ' A status matching no case leaves the row's style unchanged.
                        Case 22
                            e.Row.RowStyle = lCurrentGrid.FormatStyles("NoDebtor")
                    End Select
                End If
            Else
                e.Row.RowStyle = lCurrentGrid.FormatStyles("Default")
            End If


        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        End Try
    End Sub


#End Region

End Class
