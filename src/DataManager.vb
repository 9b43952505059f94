Imports Lorrinix.dispatchGate.ZenveraLibDSTableAdapters
Imports Lorrinix.dispatchGate.DispatcherDSTableAdapters
Imports System.Text
Imports Janus.Windows.GridEX

''' <summary>
''' Every data method here follows the same pattern. It creates a typed table adapter, points it at
''' the shared DispatcherConn or ZenveraLibConn connection, and runs its query or save inside a Do
''' loop. On an exception it increments TimesTried and asks HandledException whether to go round
''' again. When HandledException returns False, the method itself does not rethrow. It falls back to
''' a default result such as an empty list, False, zero, -1 or Nothing, so callers must treat those
''' values as possible failures.
''' </summary>
Public Class DataManager
    ''' <summary>
    ''' Holds one matched warning together with the similarity score it earned, so GetWarningText
    ''' can sort matches by score before joining them into one string. The fields are set only
    ''' through the three-argument constructor, and the parameterless constructor is private, so
    ''' every instance carries a score and both texts.
    ''' </summary>
    Private Class WarningMessage
        Implements IComparable(Of WarningMessage)

        Private m_Precision As Double
        Private m_SearchText As String = String.Empty
        Private m_WarningText As String = String.Empty

        Public ReadOnly Property Precision() As Double
            Get
                Return m_Precision
            End Get
        End Property
        Public ReadOnly Property SearchText() As String
            Get
                Return m_SearchText
            End Get
        End Property
        Public ReadOnly Property WarningText() As String
            Get
                Return m_WarningText
            End Get
        End Property

        ''' <summary>
        ''' Orders by Precision alone, lowest first, which is the order List.Sort uses in
        ''' GetWarningText. The texts are ignored, so two warnings with equal scores compare as 0
        ''' and their order after sorting is not fixed. A score of 72.5 compared with 90 gives -1;
        ''' 90 compared with 72.5 gives 1.
        ''' </summary>
        Public Function CompareTo(ByVal other As WarningMessage) As Integer Implements System.IComparable(Of WarningMessage).CompareTo
            If m_Precision = other.Precision Then
                Return 0
            Else
                If m_Precision < other.Precision Then
                    Return -1
                End If
                Return 1
            End If
        End Function

        Public Sub New(ByVal precision As Double, ByVal searchText As String, ByVal warningText As String)
            m_Precision = precision
            m_SearchText = searchText
            m_WarningText = warningText
        End Sub

        Private Sub New()
            ' hide
        End Sub
    End Class

#Region " Singleton Pattern "
    ''' <summary>
    ''' Created once when the class is first used, and Instance always hands back this same object.
    ''' The public constructor still allows separate instances to be made.
    ''' </summary>
    Private Shared m_Instance As New DataManager
    Public Shared ReadOnly Property Instance() As DataManager
        Get
            Return m_Instance
        End Get
    End Property

#End Region

#Region " Constructors "
    Public Sub New()
        '' do nothing
    End Sub
#End Region

#Region " Option Records "

    ''' <summary>
    ''' Update the current options for the settings form.
    ''' Specific methods are required for each field type.
    ''' </summary>
    ''' <param name="databaseFieldName"></param>
    ''' <param name="dataValue"></param>
    ''' <remarks>option settings form only</remarks>
    Friend Sub UpdateOptionValue(ByVal databaseFieldName As String, ByVal dataValue As Object)
        ' The UPDATE is built by hand because the target column changes from call to call. The
        ' statement has no WHERE clause, so it applies to every row in Options, while the reads
        ' elsewhere take only the first row. For example, a field named optFoo with the Integer 5
        ' produces UPDATE Options SET optFoo = 5.
        Dim strSQL As New System.Text.StringBuilder("UPDATE Options SET ")
        strSQL.AppendFormat("{0} = ", databaseFieldName)
        ' The branch is chosen by comparing type names, so only an exact Integer, Boolean or
        ' String is written. A Long, Short, Double or Decimal falls to Case Else and is logged and
        ' skipped. A Nothing dataValue throws from GetType here, before the retry loop, so that
        ' exception reaches the caller.
        Select Case dataValue.GetType().ToString
            Case GetType(Integer).ToString
                strSQL.Append(dataValue)
            Case GetType(Boolean).ToString
                ' Format item 1 appears on both sides of item 0, so the Boolean's text form (True
                ' or False) is wrapped in SqlBooleanDelimiter at each end.
                strSQL.AppendFormat("{1}{0}{1}", dataValue, SqlBooleanDelimiter)
            Case GetType(String).ToString
                ' Strings go in as an OleDb positional placeholder and the value is bound as a
                ' parameter below. Quotes inside the text therefore need no escaping.
                strSQL.Append("?")
            Case Else
                LogMessage("Unknown datatype of {1} data not updated for {2} value {3} ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, dataValue.GetType.ToString, databaseFieldName, dataValue.ToString)
                Return
        End Select
        LogMessage("SQL Options update : {1} ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, strSQL.ToString)
        Using CMD As New OleDb.OleDbCommand(strSQL.ToString, DispatcherConn)
            ' Only the String branch wrote a placeholder into the SQL, so a parameter is added
            ' only in that case, keeping placeholders and parameters one to one.
            If TypeOf dataValue Is String Then CMD.Parameters.AddWithValue("?", CStr(dataValue))
            Dim TimesTried As Integer
            Dim RecordsAffected As Integer
            ' Each pass through the loop is one attempt with the same command object; only an
            ' exception leads back here, and every other outcome returns.
            Do
                Try
                    ' The connection is opened inside the Try on every attempt. The Finally below
                    ' closes it after success, a zero-row result and an exception alike, so a
                    ' retry never calls Open on a connection that is already open.
                    DispatcherConn.Open()
                    RecordsAffected = CMD.ExecuteNonQuery()
                    ' Zero affected rows, for instance when Options is empty, is logged as
                    ' Critical and ends the method without a retry, because no exception was
                    ' raised.
                    If RecordsAffected < 1 Then
                        LogMessage("An error occurred data not updated for " & databaseFieldName & " value " & dataValue.ToString & " (" & Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                        Return
                    End If
                    Return
                Catch ex As Exception
                    TimesTried += 1
                    ' HandledException receives the method name and the attempt count. True sends
                    ' control back to the top of the loop to reopen and rerun the same command.
                    ' False ends the method with the value not written.
                    If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                    Return
                Finally
                    If DispatcherConn.State <> ConnectionState.Closed Then DispatcherConn.Close()
                End Try
            Loop

        End Using
    End Sub

    ''' <summary>
    ''' Gets the current database settings or updates the 
    ''' form settings to include the default database settings.
    ''' </summary>
    ''' <returns>an options settings class or null if an error occurred</returns>
    ''' <remarks>OptionsForm only</remarks>
    Friend Function GetOptionsDatabaseSettings() As DispatchGateOptionSettings
        ' Returns Nothing when Options has no rows, or when HandledException gives up before a row
        ' is read, so callers must check for Nothing before using the settings.
        Dim TimesTried As Integer
        Dim settings As DispatchGateOptionSettings = Nothing
        Do
            Try
                Using taOptions As New OptionsTableAdapter
                    taOptions.Connection = dispatcherConn
                    Dim dtOptions As New DispatcherDS.OptionsDataTable
                    taOptions.Fill(dtOptions)
                    If dtOptions.Rows.Count > 0 Then
                        ' Only the first Options row is used. The three warning field settings
                        ' hold field IDs, and each is turned into a field name read through the
                        ' ZenveraLib connection. GetZenveraFieldSource handles its own errors, so
                        ' a failed lookup leaves an empty name instead of aborting the settings
                        ' read.
                        settings = New DispatchGateOptionSettings(dtOptions.Rows(0))
                        If settings IsNot Nothing Then
                            settings.WarningsFromFieldName = GetZenveraFieldSource(settings.optWarningsFromField)
                            settings.WarningsSearchFieldName = GetZenveraFieldSource(settings.optWarningsSearchField)
                            settings.WarningsTargetFieldName = GetZenveraFieldSource(settings.optWarningsTargetField)
                        End If
                    End If
                    ' Leaving the loop from inside the Using still disposes the adapter before
                    ' settings is returned.
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop

        Return settings
    End Function
    ''' <summary>
    ''' Looks up one field ID and returns its trimmed name. It returns an empty string when no row
    ''' matches, the name column is null, or retries are given up, and it never returns Nothing, so
    ''' callers can use the result directly.
    ''' </summary>
    Private Function GetZenveraFieldSource(ByVal fieldID As Integer) As String
        Dim TimesTried As Integer
        Dim fieldName As String = String.Empty
        Do
            Try
                Using taSource As New zenveraFieldSourceTableAdapter
                    taSource.Connection = ZenveraLibConn
                    Dim dtSource As New ZenveraLibDS.zenveraFieldSourceDataTable
                    taSource.FillByFieldID(dtSource, fieldID)
                    If dtSource.Rows.Count > 0 Then
                        Dim drSource As ZenveraLibDS.zenveraFieldSourceRow = dtSource.Rows(0)
                        If Not drSource.IsfsrFieldNameNull Then
                            fieldName = drSource.fsrFieldName.Trim
                        End If
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop

        Return fieldName
    End Function

    ''' <summary>
    ''' Updates the options values based on the sender (row ID). Once
    ''' updated the options write the new records back to the local
    ''' data area
    ''' </summary>
    ''' <param name="databaseFieldName">field to update</param>
    ''' <param name="dataValue">new value</param>
    ''' <remarks>options settings form only</remarks>
    Friend Sub UpdateOptionsDatabaseSettings(ByVal databaseFieldName As String, ByVal dataValue As Object)
        ' Builds and runs the same statement as UpdateOptionValue, with the same type rules,
        ' parameter binding, connection handling and retry loop; only the method name in its log
        ' lines differs. A change to the SQL rules in one method is not picked up by the other.
        Dim strSQL As New System.Text.StringBuilder("UPDATE Options SET ")
        strSQL.AppendFormat("{0} = ", databaseFieldName)
        Select Case dataValue.GetType().ToString
            Case GetType(Integer).ToString
                strSQL.Append(dataValue)
            Case GetType(Boolean).ToString
                strSQL.AppendFormat("{1}{0}{1}", dataValue, SqlBooleanDelimiter)
            Case GetType(String).ToString
                strSQL.Append("?")
            Case Else
                LogMessage("Unknown datatype of {1} data not updated for {2} value {3} ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, dataValue.GetType.ToString, databaseFieldName, dataValue.ToString)
                Return
        End Select
        LogMessage("SQL Options update : {1} ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, strSQL.ToString)
        Using CMD As New OleDb.OleDbCommand(strSQL.ToString, DispatcherConn)
            If TypeOf dataValue Is String Then CMD.Parameters.AddWithValue("?", CStr(dataValue))
            Dim TimesTried As Integer
            Dim RecordsAffected As Integer
            Do
                Try
                    ' Open and the Finally close bracket each attempt, as in UpdateOptionValue, so
                    ' every retry starts from a closed connection.
                    DispatcherConn.Open()
                    RecordsAffected = CMD.ExecuteNonQuery()
                    If RecordsAffected < 1 Then
                        LogMessage("An error occurred data not updated for " & databaseFieldName & " value " & dataValue.ToString & " (" & Reflection.MethodBase.GetCurrentMethod.Name.ToString & ")", LogSeverity.Critical)
                        Return
                    End If
                    Return
                Catch ex As Exception
                    TimesTried += 1
                    If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                    Return
                Finally
                    If DispatcherConn.State <> ConnectionState.Closed Then DispatcherConn.Close()
                End Try
            Loop

        End Using
    End Sub

#End Region

#Region " Grid Record Methods "

    ''' <summary>
    ''' Get the current format styles
    ''' </summary>
    ''' <returns></returns>
    Friend Function GetGridFormatStyles() As List(Of GridEXFormatStyle)
        ' Turns each FormatStyles row into a Janus GridEXFormatStyle. A style property is set only
        ' when all of its source columns are non-null, so a partly filled colour leaves that
        ' colour at the Janus default instead of guessing the missing channels.
        Dim TimesTried As Integer
        Dim formatStyleList As New List(Of GridEXFormatStyle)
        Do
            Try
                Using taFormat As New FormatStylesTableAdapter
                    taFormat.Connection = dispatcherConn
                    Dim dtFormat As New DispatcherDS.FormatStylesDataTable
                    taFormat.Fill(dtFormat)
                    For Each drFormat As DispatcherDS.FormatStylesRow In dtFormat
                        Dim nf As New GridEXFormatStyle
                        ' Key is set only from a non-empty name. A row with no name still produces
                        ' a style, just one without a key.
                        If Not drFormat.IsfmsStyleNameNull AndAlso Not String.IsNullOrEmpty(drFormat.fmsStyleName) Then nf.Key = drFormat.fmsStyleName
                        ' Color.FromArgb takes alpha, red, green and blue in that order; for
                        ' example A=255, R=255, G=0, B=0 gives opaque red. Any channel outside 0
                        ' to 255 makes it throw ArgumentException, which lands in the catch below.
                        If Not drFormat.IsfmsBackColorANull AndAlso _
                           Not drFormat.IsfmsBackColorRNull AndAlso _
                           Not drFormat.IsfmsBackColorGNull AndAlso _
                           Not drFormat.IsfmsBackColorBNull Then nf.BackColor = Drawing.Color.FromArgb(drFormat.fmsBackColorA, drFormat.fmsBackColorR, drFormat.fmsBackColorG, drFormat.fmsBackColorB)
                        If Not drFormat.IsfmsForeColorANull AndAlso _
                           Not drFormat.IsfmsForeColorRNull AndAlso _
                           Not drFormat.IsfmsForeColorGNull AndAlso _
                           Not drFormat.IsfmsForeColorBNull Then nf.ForeColor = Drawing.Color.FromArgb(drFormat.fmsForeColorA, drFormat.fmsForeColorR, drFormat.fmsForeColorG, drFormat.fmsForeColorB)
                        ' Bold is only ever switched on. A false or null flag leaves FontBold at
                        ' its default instead of forcing it off.
                        If Not drFormat.IsfmsFontBoldNull AndAlso drFormat.fmsFontBold Then
                            nf.FontBold = Janus.Windows.GridEX.TriState.True
                        End If
                        formatStyleList.Add(nf)
                    Next
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                ' When retries are given up, any styles built so far are discarded and the list
                ' from GetDefaultGridFormatStyles is returned instead, so callers get a complete
                ' default set rather than a partial one.
                formatStyleList = GetDefaultGridFormatStyles()
                Exit Do
            End Try
        Loop

        Return formatStyleList
    End Function

#End Region

#Region " Status History Record Methods "

    ''' <summary>
    ''' Writes one status change row for a job. The insert keys on jobRID; jobNumber appears only in
    ''' the warning text.
    ''' </summary>
    Friend Sub InsertStatusHistory(ByVal jobRID As Integer, ByVal jobNumber As Integer, ByVal statusID As Integer, ByVal statusDate As Date, ByVal reason As String)
        Dim TimesTried As Integer
        Using TASH As New StatusHistoryTableAdapter
            TASH.Connection = dispatcherConn
            Do
                Try
                    ' Insert returns the affected row count. Zero or less is logged as a warning
                    ' and the method returns without retrying, because no exception occurred.
                    If TASH.Insert(jobRID, statusID, statusDate, reason) <= 0 Then
                        LogMessage(LogSeverity.Warning, "Failed to insert status history for job RID [{1}] job number [{2}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, jobRID, jobNumber)
                    End If
                    Return
                Catch ex As Exception
                    TimesTried += 1
                    If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                    ' After HandledException declines a retry, the error is logged again as a
                    ' warning and the history row is dropped. The caller is not told.
                    LogMessage(LogSeverity.Warning, "Error occurred inserting status history [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, ex.Message)
                    Return
                End Try
            Loop

        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Maps each JobStatus value to the text to show for it. The display name is preferred, and the
    ''' official name is used when the display name is null or empty. On give-up the table keeps
    ''' whatever entries were added before the failure.
    ''' </summary>
    Friend Function GetStatusDisplayNameHashtable() As Hashtable
        Dim TimesTried As Integer
        Dim returnHash As New Hashtable
        Using TAStackTypes As New JobStatusTableAdapter
            TAStackTypes.Connection = dispatcherConn
            Dim DTStackTypes As New DispatcherDS.JobStatusDataTable
            Do
                Try
                    TAStackTypes.Fill(DTStackTypes)
                    For Each dr As DispatcherDS.JobStatusRow In DTStackTypes
                        If Not dr.IssusDisplayNameNull _
                        AndAlso Not String.IsNullOrEmpty(dr.susDisplayName) Then
                            ' Enum.Parse turns the row's susRID into a JobStatus value, so the
                            ' keys are enum values rather than integers and lookups must use the
                            ' enum. Hashtable.Add throws ArgumentException on a repeated key, so
                            ' two rows parsing to the same status send control to the catch.
                            returnHash.Add(DirectCast([Enum].Parse(GetType(DispatchGateEnums.JobStatus), dr.susRID), DispatchGateEnums.JobStatus), dr.susDisplayName)
                        Else
                            returnHash.Add(DirectCast([Enum].Parse(GetType(DispatchGateEnums.JobStatus), dr.susRID), DispatchGateEnums.JobStatus), dr.susOfficialName)
                        End If
                    Next
                    Exit Do
                Catch ex As Exception
                    TimesTried += 1
                    If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                    Exit Do
                End Try
            Loop

        End Using
        Return returnHash
    End Function

    ''' <summary>
    ''' Loads the grid properties for the grid named gexClients and maps each source field name to
    ''' its label. flbFieldLabel is preferred, with fsrDisplayName used when the label is null or
    ''' empty. A repeated field name makes Hashtable.Add throw and go through the retry path.
    ''' </summary>
    Friend Function GetClientsFieldLabelsHashtable() As Hashtable
        Dim TimesTried As Integer
        Dim returnHash As New Hashtable
        Using taLabels As New zenveraGridPropertiesTableAdapter
            taLabels.Connection = ZenveraLibConn
            Dim dtLabels As New ZenveraLibDS.zenveraGridPropertiesDataTable
            Do
                Try
                    taLabels.FillByGridName(dtLabels, "gexClients")
                    For Each drLabel As ZenveraLibDS.zenveraGridPropertiesRow In dtLabels
                        If Not drLabel.IsflbFieldLabelNull _
                        AndAlso Not String.IsNullOrEmpty(drLabel.flbFieldLabel) Then
                            returnHash.Add(drLabel.fsrFieldName, drLabel.flbFieldLabel)
                        Else
                            returnHash.Add(drLabel.fsrFieldName, drLabel.fsrDisplayName)
                        End If
                    Next
                    Exit Do
                Catch ex As Exception
                    TimesTried += 1
                    If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                    Exit Do
                End Try
            Loop

        End Using
        Return returnHash
    End Function
    ''' <summary>
    ''' Moves every job in Failed status back to Dispatch after the user confirms, and writes one
    ''' status history row per job. Returns True when there was nothing to do or the update ran, and
    ''' False when the user declined or retries were given up. The confirmation sits inside the
    ''' retry loop, so a retried attempt reloads the failed jobs and asks the user again.
    ''' </summary>
    Friend Function ReDispatchFailedJobs() As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taFailedJobs As New JobsTableAdapter
                    taFailedJobs.Connection = dispatcherConn
                    Dim dtFailedJobs As New DispatcherDS.JobsDataTable
                    taFailedJobs.FillByStatusID(dtFailedJobs, DispatchGateEnums.JobStatus.Failed)
                    Dim iCount As Integer = dtFailedJobs.Rows.Count
                    ' An empty result shows an information box and returns True, so callers treat
                    ' having no failed jobs as success.
                    If iCount > 0 Then
                        Dim strMessage As String = String.Format("You are about to re-dispatch {0} Failed job records.", iCount)
                        If MessageBox.Show(strMessage & ICU.NewLine & "Do you want to continue?", ProductTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            LogMessage("User choose to re-dispatch {1} failed job records ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, iCount)

                            Using stHistAdaptor As New StatusHistoryTableAdapter
                                stHistAdaptor.Connection = dispatcherConn
                                Dim failedHistories As New DispatcherDS.StatusHistoryDataTable
                                ' One timestamp is taken before the loop so each job's pending
                                ' dispatch and latest status times, and each history row's status
                                ' time, all hold the same value.
                                Dim dateTemp As Date = ICU.DateNow
                                For Each failedJob As DispatcherDS.JobsRow In dtFailedJobs
                                    failedJob.jobSusRID = DispatchGateEnums.JobStatus.Dispatch
                                    failedJob.jobDTPendingDispatch = dateTemp
                                    failedJob.jobDTLatestStatus = dateTemp
                                    ' History rows go into a separate in-memory StatusHistory
                                    ' table. Rows added there are in the Added state, so the
                                    ' adapter's Update below inserts them.
                                    Dim newHistory As DispatcherDS.StatusHistoryRow = failedHistories.NewStatusHistoryRow
                                    With newHistory
                                        .sthDTStatus = dateTemp
                                        .sthJobRID = failedJob.jobJobRID
                                        .sthReason = ICU.FormatEx("{0} user re-dispatched failed jobs", 255, LoggedInUser.Name)
                                        .sthSusRID = DispatchGateEnums.JobStatus.Dispatch
                                    End With
                                    failedHistories.AddStatusHistoryRow(newHistory)
                                Next

                                ' The jobs are saved first and the history rows second, as two
                                ' separate Update calls. Each returned count is only logged before
                                ' True is returned. For four failed jobs, four jobs change status
                                ' and four history rows are inserted.
                                Dim iReturn As Integer = taFailedJobs.Update(dtFailedJobs)
                                LogMessage("Re-dispatch failed jobs updated {1} records to Dispatch ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, iReturn)
                                iReturn = stHistAdaptor.Update(failedHistories)
                                LogMessage("Re-dispatch failed jobs inserted {1} records to status history ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, iReturn)

                                Return True
                            End Using

                        Else
                            LogMessage("User choose not to re-dispatch failed job records ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                            Return False
                        End If
                    Else
                        LogMessage("No failed records found, no records re-dispatched ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                        MessageBox.Show("There are no failed job records to re-dispatch.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return True
                    End If
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
    End Function
    ''' <summary>
    ''' Moves the Complete jobs selected by FillByStatusIDBeforeLastStatusDate with completeDate to
    ''' Closed, stamps the close and latest status times, and adds a history row for each. It asks
    ''' for no confirmation. Returns 0 when nothing matches, -1 when retries are given up, and
    ''' otherwise the count from the history Update rather than the jobs Update.
    ''' </summary>
    Friend Function CloseJobs(ByVal completeDate As Date) As Integer
        Dim TimesTried As Integer
        Do
            Try
                Using taCompletedJobs As New JobsTableAdapter
                    taCompletedJobs.Connection = dispatcherConn
                    Dim dtCompleteJobs As New DispatcherDS.JobsDataTable
                    taCompletedJobs.FillByStatusIDBeforeLastStatusDate(dtCompleteJobs, DispatchGateEnums.JobStatus.Complete, completeDate)
                    Dim iCount As Integer = dtCompleteJobs.Rows.Count
                    If iCount > 0 Then
                        LogMessage("User choose to close {1} completed job records ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, iCount)

                        Using stHistAdaptor As New StatusHistoryTableAdapter
                            stHistAdaptor.Connection = dispatcherConn
                            Dim failedHistories As New DispatcherDS.StatusHistoryDataTable
                            ' A single timestamp keeps jobDTJobClosed, jobDTLatestStatus and each
                            ' history sthDTStatus identical across the batch. For three matching
                            ' jobs, three history rows are inserted and 3 is returned when all are
                            ' saved.
                            Dim dateTemp As Date = ICU.DateNow
                            For Each failedJob As DispatcherDS.JobsRow In dtCompleteJobs
                                failedJob.jobSusRID = DispatchGateEnums.JobStatus.Closed
                                failedJob.jobDTJobClosed = dateTemp
                                failedJob.jobDTLatestStatus = dateTemp
                                Dim newHistory As DispatcherDS.StatusHistoryRow = failedHistories.NewStatusHistoryRow
                                With newHistory
                                    .sthDTStatus = dateTemp
                                    .sthJobRID = failedJob.jobJobRID
                                    .sthReason = ICU.FormatEx("{0} user closed completed jobs", 255, LoggedInUser.Name)
                                    .sthSusRID = DispatchGateEnums.JobStatus.Closed
                                End With
                                failedHistories.AddStatusHistoryRow(newHistory)
                            Next

                            Dim iReturn As Integer = taCompletedJobs.Update(dtCompleteJobs)
                            LogMessage("Close completed jobs updated {1} records to Closed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, iReturn)
                            iReturn = stHistAdaptor.Update(failedHistories)
                            LogMessage("Close completed jobs inserted {1} records to status history ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, iReturn)

                            Return iReturn
                        End Using

                    Else
                        LogMessage("No completed records found, no records closed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                        Return 0
                    End If
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return -1
            End Try
        Loop
    End Function

#Region " Client Records "

    ''' <summary>
    ''' Deletes by client RID and reports nothing back. A RID with no row deletes nothing silently,
    ''' and a give-up is not reported to the caller.
    ''' </summary>
    Friend Sub DeleteClient(ByVal clientRID As Integer)
        Dim TimesTried As Integer
        Do
            Try
                Using taClientDataset As New ClientsTableAdapter
                    taClientDataset.Connection = DispatcherConn
                    taClientDataset.Delete(clientRID)
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub


    ''' <summary>
    ''' Re-reads the stored row for client.cliClientRID, applies the client's data to it with
    ''' SyncClientRecordData, and saves through the adapter, so only that row's changes are sent.
    ''' Returns False for a Nothing client, an unknown RID, zero rows saved or a give-up.
    ''' </summary>
    Friend Function UpdateClient(ByVal client As DispatchGateClient) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                If client IsNot Nothing Then
                    With client
                        Using taClientDataset As New ClientsTableAdapter
                            taClientDataset.Connection = DispatcherConn
                            Dim dtClientDataset As DispatcherDS.ClientsDataTable = New DispatcherDS.ClientsDataTable
                            taClientDataset.FillByClientRID(dtClientDataset, client.cliClientRID)
                            If dtClientDataset.Rows.Count > 0 Then
                                Dim drClientDataset As DispatcherDS.ClientsRow = dtClientDataset.Rows(0)
                                drClientDataset.SyncClientRecordData(client)
                                If taClientDataset.Update(dtClientDataset) > 0 Then
                                    Return True
                                Else
                                    LogMessage("Client RID [{1}] record could not be updated in the database, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, client.cliClientRID)
                                    Return False
                                End If
                            Else
                                LogMessage("Client RID [{1}] could not be found in the database, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, client.cliClientRID)
                                Return False
                            End If
                        End Using
                    End With
                Else
                    LogMessage("Client was empty or null, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Return False
                End If
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Adds a new client row and returns DataInsertResult carrying the new RID. Every failure path
    ''' returns False with RID 0, because GetValueOrDefault of an unset Integer? is 0.
    ''' </summary>
    Friend Function InsertClient(ByVal client As DispatchGateClient) As DataInsertResult
        Dim TimesTried As Integer
        Dim newClientRID As Integer?
        Do
            Try
                If client IsNot Nothing Then
                    With client
                        Using taClientDataset As New ClientsTableAdapter
                            taClientDataset.Connection = DispatcherConn
                            Dim dtClientDataset As New DispatcherDS.ClientsDataTable
                            Dim drClientDataset As DispatcherDS.ClientsRow = dtClientDataset.NewClientsRow
                            drClientDataset.SyncClientRecordData(client)
                            dtClientDataset.AddClientsRow(drClientDataset)
                            ' The connection is opened by hand so it stays open across the
                            ' adapter's Update and the identity query. A DataAdapter leaves an
                            ' already-open connection open, and SELECT @@IDENTITY reports the
                            ' identity generated on that same connection. The Finally below closes
                            ' it on every path, so a retry can open it again.
                            DispatcherConn.Open()
                            If taClientDataset.Update(dtClientDataset) > 0 Then
                                Using cmdIdentity As New OleDb.OleDbCommand("SELECT @@IDENTITY", DispatcherConn)
                                    ' CInt converts the scalar into the new client's RID, which
                                    ' DataInsertResult carries back so the caller can refer to the
                                    ' inserted client.
                                    newClientRID = CInt(cmdIdentity.ExecuteScalar())
                                End Using
                                Return New DataInsertResult(True, newClientRID.GetValueOrDefault)
                            Else
                                LogMessage("New Client [{1}] record could not be inserted into the database, insert failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, client.cliCompany)
                                Return New DataInsertResult(False, newClientRID.GetValueOrDefault)
                            End If
                        End Using
                    End With
                Else
                    LogMessage("Client was empty or null, insert failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Return New DataInsertResult(False, newClientRID.GetValueOrDefault)
                End If
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return New DataInsertResult(False, newClientRID.GetValueOrDefault)
            Finally
                If DispatcherConn.State <> ConnectionState.Closed Then DispatcherConn.Close()
            End Try
        Loop
    End Function

#End Region

#Region " Status History "
    ''' <summary>
    ''' Returns one DispatchGateStatusHistory per archived history row for the job, in the order the
    ''' adapter returns them, each converted by ClassHelper.CStatusHistory.
    ''' </summary>
    Friend Function GetArchivedJobStatusHistory(ByVal jobRID As Integer) As List(Of DispatchGateStatusHistory)
        Dim TimesTried As Integer
        Dim shlist As New List(Of DispatchGateStatusHistory)
        Do
            Try
                Using taHistory As New ArchivedStatusHistoryTableAdapter
                    taHistory.Connection = DispatcherConn
                    Dim dtHistory As New DispatcherDS.ArchivedStatusHistoryDataTable
                    taHistory.FillByJobRID(dtHistory, jobRID)
                    For Each drHistory As DispatcherDS.ArchivedStatusHistoryRow In dtHistory
                        shlist.Add(ClassHelper.CStatusHistory(drHistory))
                    Next
                End Using
                Exit Do
            Catch ex As Exception
                ' The list is cleared before deciding on a retry, so a rerun does not append
                ' duplicates after a partial read, and a give-up returns an empty list rather than
                ' a partial one.
                shlist.Clear()
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return shlist
    End Function

#End Region

#Region " Job details "
    ''' <summary>
    ''' Inserts a recurring job into the dispatchGate database.
    ''' </summary>
    ''' <param name="jd">job object to be inserted.</param>
    ''' <returns>true if the insert operation is successful</returns>
    Public Function InsertRecurringJob(ByVal jd As DispatchGateJobRecord) As DataInsertResult
        ' Inserts one recurring job row built from jd by SyncJobRecordData. Returns success with
        ' the new RID, or failure with RID 0 for a Nothing jd, zero rows saved or a give-up.
        Dim TimesTried As Integer
        Dim newJobRID As Integer?
        Do
            Try
                If jd IsNot Nothing Then
                    With jd
                        Using taRecurringDataset As New RecurringJobsTableAdapter
                            taRecurringDataset.Connection = DispatcherConn
                            Dim dtRecurringJobs As New DispatcherDS.RecurringJobsDataTable
                            Dim drRecurringJob As DispatcherDS.RecurringJobsRow = dtRecurringJobs.NewRecurringJobsRow
                            drRecurringJob.SyncJobRecordData(jd)
                            dtRecurringJobs.AddRecurringJobsRow(drRecurringJob)
                            If taRecurringDataset.Update(dtRecurringJobs) > 0 Then
                                ' The new RID is read through GetMaxRID once the insert has
                                ' succeeded. A null result becomes 0 through GetValueOrDefault.
                                newJobRID = taRecurringDataset.GetMaxRID
                                Return New DataInsertResult(True, newJobRID.GetValueOrDefault)
                            Else
                                LogMessage("New Recurring Job [{1}] record could not be inserted into the database, insert failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, jd.jobPaymentBy)
                                Return New DataInsertResult(False, newJobRID.GetValueOrDefault)
                            End If
                        End Using
                    End With
                Else
                    LogMessage("Job record was empty or null, insert failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Return New DataInsertResult(False, newJobRID.GetValueOrDefault)
                End If
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return New DataInsertResult(False, newJobRID.GetValueOrDefault)
            End Try
        Loop
    End Function
    ''' <summary>
    ''' Updates a recurring job in the dispatchGate database.
    ''' </summary>
    ''' <param name="job">job object to be updated.</param>
    ''' <returns>true if the update operation is successful</returns>
    Public Function UpdateRecurringJob(ByVal job As DispatchGateJobRecord) As Boolean
        ' Follows the same read, apply and save sequence as UpdateClient, but on RecurringJobs
        ' keyed by job.jobJobRID. False covers a Nothing job, an unknown RID, zero rows saved or a
        ' give-up.
        Dim TimesTried As Integer
        Do
            Try
                If job IsNot Nothing Then
                    With job
                        Using taJobDataset As New RecurringJobsTableAdapter
                            taJobDataset.Connection = DispatcherConn
                            Dim dtJobDataset As DispatcherDS.RecurringJobsDataTable = New DispatcherDS.RecurringJobsDataTable
                            taJobDataset.FillByJobRID(dtJobDataset, job.jobJobRID)
                            If dtJobDataset.Rows.Count > 0 Then
                                Dim drJobDataset As DispatcherDS.RecurringJobsRow = dtJobDataset.Rows(0)
                                ' SyncJobRecordData writes the job's values onto the row just
                                ' read, so the adapter sees it as a modified row and issues an
                                ' update rather than an insert.
                                drJobDataset.SyncJobRecordData(job)
                                If taJobDataset.Update(dtJobDataset) > 0 Then
                                    Return True
                                Else
                                    LogMessage("Recurring Job RID [{1}] record could not be updated in the database, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, job.jobJobRID)
                                    Return False
                                End If
                            Else
                                LogMessage("Recurring Job RID [{1}] could not be found in the database, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, job.jobJobRID)
                                Return False
                            End If
                        End Using
                    End With
                Else
                    LogMessage("Recurring Job was empty or null, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Return False
                End If
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Builds a new RecurrencePattern row from rp through SyncRecurrencePatternData and inserts it.
    ''' Unlike InsertRecurringJob, it returns only True or False and not the new RID.
    ''' </summary>
    Friend Function InsertRecurrencePattern(ByVal rp As DispatchGateRecurringPattern) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                If rp IsNot Nothing Then
                    With rp
                        Using taRecurringDataset As New RecurrencePatternTableAdapter
                            taRecurringDataset.Connection = dispatcherConn
                            Dim dtRecurringPatterns As New DispatcherDS.RecurrencePatternDataTable
                            Dim drRecurrencePattern As DispatcherDS.RecurrencePatternRow = dtRecurringPatterns.NewRecurrencePatternRow
                            drRecurrencePattern.SyncRecurrencePatternData(rp)
                            dtRecurringPatterns.AddRecurrencePatternRow(drRecurrencePattern)
                            If taRecurringDataset.Update(dtRecurringPatterns) > 0 Then
                                Return True
                            Else
                                LogMessage("New Recurrence Pattern for job RID [{1}] record could not be inserted into the database, insert failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, rp.repJobRID)
                                Return False
                            End If
                        End Using
                    End With
                Else
                    LogMessage("Recurrence Pattern was empty or null, insert failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Return False
                End If
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
    End Function
    ''' <summary>
    ''' Looks the pattern up by rp.repRID, while the log messages report rp.repJobRID. Returns False
    ''' for a Nothing pattern, no matching row, zero rows saved or a give-up.
    ''' </summary>
    Friend Function UpdateRecurrencePattern(ByVal rp As DispatchGateRecurringPattern) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                If rp IsNot Nothing Then
                    With rp
                        Using taRPDataset As New RecurrencePatternTableAdapter
                            taRPDataset.Connection = DispatcherConn
                            Dim dtRPDataset As DispatcherDS.RecurrencePatternDataTable = New DispatcherDS.RecurrencePatternDataTable
                            taRPDataset.FillByRID(dtRPDataset, rp.repRID)
                            If dtRPDataset.Rows.Count > 0 Then
                                Dim drRPDataset As DispatcherDS.RecurrencePatternRow = dtRPDataset.Rows(0)
                                drRPDataset.SyncRecurrencePatternData(rp)
                                If taRPDataset.Update(dtRPDataset) > 0 Then
                                    Return True
                                Else
                                    LogMessage("Recurrence Pattern for job RID [{1}] record could not be updated in the database, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, rp.repJobRID)
                                    Return False
                                End If
                            Else
                                LogMessage("Recurrence Pattern for job RID [{1}] could not be found in the database, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, rp.repJobRID)
                                Return False
                            End If
                        End Using
                    End With
                Else
                    LogMessage("Recurrence Pattern was empty or null, update failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Return False
                End If
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
    End Function
    ''' <summary>
    ''' Returns True only when the delete removed at least one row. A RID with no row leaves the
    ''' loop and reaches the final Return False, as does a give-up.
    ''' </summary>
    Friend Function DeleteRecurrencePattern(ByVal patternRID As Integer) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taPattern As New RecurrencePatternTableAdapter
                    taPattern.Connection = dispatcherConn
                    If taPattern.Delete(patternRID) > 0 Then
                        Return True
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
        Return False
    End Function

#End Region

#Region "User record processing"

    ''' <summary>
    ''' Validates a specified username and password
    ''' </summary>
    ''' <param name="userName">user name</param>
    ''' <param name="password">user password</param>
    ''' <returns>login result based on validation</returns>
    Friend Function ValidateUserPassword(ByVal userName As String, ByVal password As String, ByVal accessLevel As Integer) As DispatchGateEnums.LoginResult
        ' Checks a user name, password and required access level against the first matching Users
        ' row and returns a LoginResult. The password comparison uses String.Equals, so it is
        ' ordinal and case-sensitive. Nothing is written back to the user or the database;
        ' UserLogin is the method that records the level and the login time.
        Dim TimesTried As Integer
        ' Failed is the fallback. It is returned on give-up, for a null stored password, and when
        ' the password matches but usrDesktopAccLv is null, because that branch sets nothing.
        Dim returnValue As DispatchGateEnums.LoginResult = DispatchGateEnums.LoginResult.Failed
        Do
            Try
                Using taUsers As New UsersTableAdapter
                    taUsers.Connection = dispatcherConn
                    Dim DTUsers As New DispatcherDS.UsersDataTable
                    taUsers.FillBy(DTUsers, userName)
                    If DTUsers.Rows.Count > 0 Then
                        Dim drUser As DispatcherDS.UsersRow = DTUsers.Rows(0)
                        If Not drUser.IsusrPasswordNull Then
                            If drUser.usrPassword.Equals(password) Then
                                LogMessage("The username [{1}] has been validated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, userName)

                                If Not drUser.IsusrDesktopAccLvNull Then
                                    ' The stored level must be at least the requested one: a
                                    ' stored 3 against a requested 2 is Success, and a stored 1
                                    ' against a requested 2 is InvalidAccess. The success log
                                    ' shows the requested level's enum name, not the stored level.
                                    If drUser.usrDesktopAccLv >= accessLevel Then
                                        LogMessage("The user has an access level [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, [Enum].Parse(GetType(DispatchGateEnums.AccessLevel), accessLevel))
                                        returnValue = DispatchGateEnums.LoginResult.Success
                                    Else
                                        LogMessage("The user has an invalid access level [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, accessLevel.ToString)
                                        returnValue = DispatchGateEnums.LoginResult.InvalidAccess
                                    End If
                                End If
                                Exit Do
                            Else
                                LogMessage("The entered password is invalid ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                                returnValue = DispatchGateEnums.LoginResult.InvalidPassword
                                Exit Do
                            End If
                        Else
                            LogMessage("The password is null in the database validation failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                            returnValue = DispatchGateEnums.LoginResult.Failed
                            Exit Do
                        End If
                    Else
                        LogMessage("The username [{1}] can not be found in the database validation failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, userName)
                        returnValue = DispatchGateEnums.LoginResult.InvalidUserName
                        Exit Do
                    End If
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return returnValue
    End Function

    ''' <summary>
    ''' Reads the stored password of the user named admin. An empty result means the row is missing,
    ''' the password is null, or retries were given up, and callers cannot tell these cases from an
    ''' empty stored password.
    ''' </summary>
    Friend Function GetAdminPassword() As String
        Dim TimesTried As Integer
        Dim tValue As String = String.Empty
        Do
            Try
                Using taUsers As New UsersTableAdapter
                    taUsers.Connection = dispatcherConn
                    Dim DTUsers As New DispatcherDS.UsersDataTable
                    Dim strUserName As String = "admin"
                    taUsers.FillBy(DTUsers, strUserName)
                    If DTUsers.Rows.Count > 0 Then
                        Dim drUser As DispatcherDS.UsersRow = DTUsers.Rows(0)
                        If Not drUser.IsusrPasswordNull Then
                            Return drUser.usrPassword
                        Else
                            LogMessage("The password is null in the database returning empty string ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                            Return String.Empty
                        End If
                    Else
                        LogMessage("The username [{1}] can not be found in the database returning empty string ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, strUserName)
                        Return String.Empty
                    End If
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return tValue
    End Function

    ''' <summary>
    ''' Overwrites the admin user's password and returns True only when the adapter saved at least
    ''' one row. A missing admin row or a give-up returns False and creates no user.
    ''' </summary>
    Friend Function SetAdminPassword(ByVal password As String) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taUsers As New UsersTableAdapter
                    taUsers.Connection = dispatcherConn
                    Dim DTUsers As New DispatcherDS.UsersDataTable
                    Dim strUserName As String = "admin"
                    taUsers.FillBy(DTUsers, strUserName)
                    If DTUsers.Rows.Count > 0 Then
                        Dim drUser As DispatcherDS.UsersRow = DTUsers.Rows(0)
                        drUser.usrPassword = password
                        If taUsers.Update(DTUsers) > 0 Then
                            LogMessage("The password for username [{1}] was updated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, strUserName)
                            Return True
                        Else
                            LogMessage("The password for username [{1}] failed to be updated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, strUserName)
                            Return False
                        End If
                    Else
                        LogMessage("The username [{1}] can not be found in the database password not updated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, strUserName)
                        Return False
                    End If
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return False
    End Function

    ''' <summary>
    ''' Starts from a report built from the number alone, so a missing row or a give-up still
    ''' returns a non-null report. A found row replaces it with a report built from that row.
    ''' </summary>
    Friend Function GetGridReport(ByVal reportNumber As Integer) As DispatchGateGridReport
        Dim TimesTried As Integer
        Dim dsr As New DispatchGateGridReport(reportNumber)
        Do
            Try
                Using taRPT As New zenveraGridReportsTableAdapter
                    taRPT.Connection = ZenveraLibConn
                    Dim DTRPT As New ZenveraLibDS.zenveraGridReportsDataTable
                    taRPT.FillByReportID(DTRPT, reportNumber)
                    If DTRPT.Rows.Count > 0 Then
                        dsr = New DispatchGateGridReport(DTRPT.Rows(0))
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return dsr
    End Function

#End Region

    ''' <summary>
    ''' Reports whether the earliest relevant job date has already entered the third-warning window.
    ''' When both escalation options are on, the dispatch-time query wins because the ElseIf is
    ''' never reached.
    ''' </summary>
    Friend Function CheckJobEscalations() As Boolean
        Dim TimesTried As Integer
        Do
            Try
                If Options.optDispatchTimeEscaln OrElse Options.optRequiredTimeEscaln Then
                    Using taJobMin As New JobsTableAdapter
                        taJobMin.Connection = dispatcherConn
                        Dim dtmMin As Date?
                        If Options.optDispatchTimeEscaln = True Then
                            ' Both queries return the earliest date among the jobs they select
                            ' against optResponseStatus, or no value when no job matches.
                            dtmMin = taJobMin.GetMinDispatchDateLessThenStatusRID(Options.optResponseStatus)
                        ElseIf Options.optRequiredTimeEscaln = True Then
                            dtmMin = taJobMin.GetMinRequiredDateLessThenStatusRID(Options.optResponseStatus)
                        End If
                        If dtmMin.HasValue = True Then
                            Dim dtmEnd As Date = dtmMin.Value
                            ' The earliest date is moved back by optThirdWarning minutes and
                            ' compared with the current time. For an earliest date of 10:00 and an
                            ' optThirdWarning of 15, the cut-off is 09:45, so the function returns
                            ' True at 09:50 and False at 09:40.
                            Dim dtmEndMinusMinutes As Date = dtmEnd.AddMinutes(-Options.optThirdWarning)
                            Return (DateTime.Compare(dtmEndMinusMinutes, Date.Now) < 0)
                        End If
                    End Using
                End If
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        ' Reached when neither option is on, no date was found, or retries were given up. Nothing
        ' converts to False for a Boolean return.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns True only when the total job count is above 30: 31 jobs gives True and 30 gives
    ''' False. A null count is treated as 0, and the final Return Nothing yields False.
    ''' </summary>
    Friend Function IsSpecialTrialLimitExceeded() As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taJobCount As New JobsTableAdapter
                    taJobCount.Connection = dispatcherConn
                    Dim intJobCount As Integer? = taJobCount.GetTotalJobCount
                    If intJobCount.GetValueOrDefault > 30 Then
                        Return True
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns True when at least one job row was deleted. An unknown RID and a give-up both return
    ''' False.
    ''' </summary>
    Friend Function DeleteJob(ByVal jobRID As Integer) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taJobData As New JobsTableAdapter
                    taJobData.Connection = dispatcherConn
                    If taJobData.Delete(jobRID) > 0 Then Return True
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return False
    End Function

    ''' <summary>
    ''' Stores the response time text for one job exactly as passed, so the caller decides its
    ''' format. Zero rows affected is logged as a warning without a retry.
    ''' </summary>
    Friend Sub UpdateResponseTime(ByVal jobRID As Integer, ByVal timespan As String)
        Dim TimesTried As Integer
        Do
            Try
                Using taResponse As New JobsTableAdapter
                    taResponse.Connection = dispatcherConn
                    If taResponse.UpdateResponseTime(timespan, jobRID) <= 0 Then
                        LogMessage(LogSeverity.Warning, "Response time failed to be updated for job RID [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, jobRID)
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Gets the Client pricing for the specified job creation
    ''' </summary>
    ''' <param name="clientRID">Client RID</param>
    ''' <param name="jobTypeRID">Job Type RID</param>
    ''' <returns>price defined or 0 if nul or not found</returns>
    Friend Function GetClientPricing(ByVal clientRID As Integer, ByVal jobTypeRID As Integer) As Decimal
        ' Uses the first price row for the client and job type pair. A missing row, a null amount
        ' and a give-up all return 0, so callers cannot tell a zero price from no price.
        Dim TimesTried As Integer
        Dim pricingValue As Decimal = 0.0
        Do
            Try
                Using taPricing As New Lorrinix.dispatchGate.DispatcherDSTableAdapters.PriceTableAdapter
                    taPricing.Connection = dispatcherConn
                    Dim dtPricing As New DispatcherDS.PriceDataTable
                    taPricing.FillByClientRIDJobTypeRID(dtPricing, clientRID, jobTypeRID)
                    If dtPricing.Rows.Count > 0 Then
                        Dim drPricing As DispatcherDS.PriceRow = dtPricing.Rows(0)
                        If Not drPricing.IsprcAmountNull Then
                            pricingValue = drPricing.prcAmount
                        End If
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return pricingValue
    End Function

    ''' <summary>
    ''' Use the specified text to pull back warnings and compare
    ''' their respective fuzzy precision before returning the 
    ''' sorted list
    ''' </summary>
    ''' <param name="searchText">text to search for</param>
    ''' <param name="searchPrecision">precision level of search in %</param>
    ''' <returns></returns>
    Friend Function GetWarningText(ByVal searchText As String, ByVal searchPrecision As Double) As String
        ' Fetches candidate warnings from the database and scores each against the original search
        ' text with LetterPairSimilarity.CompareStrings. Only those scoring at least
        ' searchPrecision are kept, and they are joined into one string with the best score first.
        ' An empty string means no warning passed the threshold or the read was given up.
        Dim TimesTried As Integer
        Dim sb As New System.Text.StringBuilder
        Do
            Try
                Using taWarnings As New WarningsTableAdapter
                    taWarnings.Connection = dispatcherConn
                    Dim dtWarnings As New DispatcherDS.WarningsDataTable

                    ' The Equals test chooses between an exact-text query on the raw searchText
                    ' and the broader LIKE query below. Both paths go through the same scoring, so
                    ' the database query only narrows the candidates.
                    If searchPrecision.Equals(100D) Then
                        LogMessage(LogSeverity.Debug, "Getting warnings for exact match to [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, searchText)
                        taWarnings.FillBySearchText(dtWarnings, searchText)
                    Else
                        ' The LIKE pattern wraps a short letter run taken from the normalised
                        ' text, so the database returns a wide set to score. For a normalised
                        ' value of A1BCDEF, GetFirstFourAlphaChars yields BCD and the pattern is
                        ' %BCD%. Scoring later uses the original searchText, not the normalised
                        ' one.
                        Dim likeSearchText As String = String.Format("%{0}%", GetFirstFourAlphaChars(LetterPairSimilarity.ToUpperAndReplaceWithAbbrev(searchText)))
                        LogMessage(LogSeverity.Debug, "Getting warnings for like match to [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, likeSearchText)
                        taWarnings.FillByLikeSearchText(dtWarnings, likeSearchText)
                    End If


                    If dtWarnings.Rows.Count > 0 Then
                        LogMessage(LogSeverity.Debug, "Comparing [{1}] warning records ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, dtWarnings.Rows.Count)
                        Dim lstWarnings As New List(Of WarningMessage)
                        Dim dWarnCompare As Double
                        For Each drWarning As DispatcherDS.WarningsRow In dtWarnings
                            ' Rows with a null search text, a null message or a blank message are
                            ' skipped, so no empty warning reaches the output.
                            If Not drWarning.IswrnSearchTextNull _
                            AndAlso Not drWarning.IswrnMessageNull _
                            AndAlso Not String.IsNullOrEmpty(drWarning.wrnMessage.Trim) Then
                                dWarnCompare = LetterPairSimilarity.CompareStrings(searchText, drWarning.wrnSearchText.Trim)
                                ' The threshold is inclusive, so a score exactly equal to
                                ' searchPrecision is kept.
                                If dWarnCompare >= searchPrecision Then
                                    LogMessage(LogSeverity.Debug, "Comparing strings [{1}] [{2}] precision match [{3}]% ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, searchText, drWarning.wrnSearchText.Trim, dWarnCompare.ToString("F"))
                                    lstWarnings.Add(New WarningMessage(dWarnCompare, drWarning.wrnSearchText.Trim, drWarning.wrnMessage.Trim))
                                End If
                            End If
                        Next

                        ' Sort orders the matches by score, lowest first, and each entry is then
                        ' inserted at the front of the builder, so the output runs highest first.
                        ' Scores of 60, 90 and 75 sort to 60, 75, 90 and come out as 90, 75, 60.
                        lstWarnings.Sort()
                        For Each wm As WarningMessage In lstWarnings
                            ' Each entry is the search text, a space, the message and three
                            ' trailing spaces as a separator. The Trim on return removes the
                            ' separator left after the last entry.
                            sb.Insert(0, String.Format("{0} {1}   ", wm.SearchText.Trim, wm.WarningText.Trim))
                        Next
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return sb.ToString.Trim
    End Function

    ''' <summary>
    ''' Gets the first four characters of a specified search that
    ''' is not a number
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Private Function GetFirstFourAlphaChars(ByVal value As String) As String
        ' Values of four characters or fewer are returned unchanged. Longer values yield the first
        ' run of consecutive letters that reaches the limit: three letters when the value is under
        ' 12 characters, four from 12 on. Any non-letter restarts the run, so ROAD WORKS NORTH
        ' gives ROAD and A1BCDEF gives BCD. If no run is long enough, the letters after the last
        ' non-letter are returned, so AB-12-C gives C. A Nothing value throws on Length.
        If value.Length > 4 Then
            Dim sb As New Text.StringBuilder
            Dim intTest As Integer = 0
            Dim maxLength As Integer = 4
            If value.Length < 12 Then
                maxLength = 3
            End If
            For Each c As Char In value.ToCharArray
                ' The limit is checked before the next character is used, so the loop stops as
                ' soon as the run is complete instead of extending it.
                If intTest = maxLength Then Exit For
                If Char.IsLetter(c) Then
                    sb.Append(c)
                    intTest += 1
                Else
                    ' A fresh builder drops the partial run, so letters on either side of a digit
                    ' or space are never joined into one run.
                    sb = New Text.StringBuilder
                    intTest = 0
                End If
            Next
            Return sb.ToString
        Else
            Return value
        End If
    End Function

#Region "Vehicle Counts "
    ''' <summary>
    ''' Gets the total number of assigned vehicles
    ''' </summary>
    ''' <returns></returns>
    Friend Function GetAssignedVehicleCount() As Integer
        ' A null count from the query and a give-up both produce 0, which callers cannot tell from
        ' having no assigned vehicles.
        Dim TimesTried As Integer
        Dim iCount As Integer
        Do
            Try
                Using taVehicle As New VehiclesTableAdapter
                    taVehicle.Connection = DispatcherConn
                    iCount = taVehicle.GetCountOfAssignedVehicles.GetValueOrDefault
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return iCount
    End Function
    ''' <summary>
    ''' Gets the Total number of licenced vehicles
    ''' </summary>
    ''' <returns></returns>
    Friend Function GetLicencedVehicleCount() As Integer
        Dim TimesTried As Integer
        ' The value -1 is kept when the property row is missing, its value is null or not an
        ' integer, or retries are given up. A stored value of 12 returns 12, while abc returns -1.
        Dim iVehicleCount As Integer = -1 ' valid vehicle count is greater then 0
        Do
            Try
                Using taProperty As New DispatcherDSTableAdapters.LorrinixPropertiesTableAdapter
                    taProperty.Connection = DispatcherConn
                    Dim DTProperties As New DispatcherDS.LorrinixPropertiesDataTable
                    taProperty.FillByProperty(DTProperties, "Terminal_Count")
                    If DTProperties.Rows.Count > 0 Then
                        Dim drProperty As DispatcherDS.LorrinixPropertiesRow = DTProperties.Rows(0)
                        If Not drProperty.IsipsValueNull Then
                            Dim parsedCount As Integer
                            If Integer.TryParse(drProperty.ipsValue, parsedCount) Then iVehicleCount = parsedCount
                        End If
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return iVehicleCount
    End Function

#End Region

#Region " Licence Details "
    ''' <summary>
    ''' Returns the database licence byte array.
    ''' </summary>
    ''' <returns>database byte array representing licence data</returns>
    Friend Function GetLicenceData() As Byte()
        ' Returns the stored bytes of the licence object row, or Nothing when there is no row, the
        ' data column is null, or retries were given up.
        Dim TimesTried As Integer
        Dim licenceSerialData As Byte() = Nothing
        Do
            Try
                Using taLicence As New LorrinixObjectsTableAdapter
                    taLicence.Connection = DispatcherConn
                    Dim dtLicence As New DispatcherDS.LorrinixObjectsDataTable
                    taLicence.FillByTypeIdName(dtLicence, 1, "ICR_Data")
                    If dtLicence.Rows.Count > 0 Then
                        Dim drLicence As DispatcherDS.LorrinixObjectsRow = dtLicence.Rows(0)
                        If Not drLicence.IsobjDataNull Then
                            licenceSerialData = drLicence.objData
                        End If
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return licenceSerialData
    End Function
    ''' <summary>
    ''' Fill the licence data description into the database
    ''' </summary>
    ''' <param name="licenceData">byte array describing the licence</param>
    ''' <remarks></remarks>
    Friend Sub SetLicenceData(ByVal licenceData As Byte())
        ' Writes the licence bytes as an update-or-insert. The matching row is updated first, and
        ' a new row is inserted only when that update touches no rows, so a second call updates
        ' the row the first call inserted instead of adding another.
        Dim TimesTried As Integer
        Do
            Try
                Using taLicence As New LorrinixObjectsTableAdapter
                    taLicence.Connection = DispatcherConn
                    If taLicence.UpdateByTypeIdName(licenceData, 1, "ICR_Data") <= 0 Then
                        taLicence.Insert(1, "ICR_Data", licenceData)
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
    End Sub

#End Region 'Licence details

#Region " Login "

    ''' <summary>
    ''' Checks to see if a user login is required. This is dependant on 
    ''' the general options setting being enabled.
    ''' </summary>
    ''' <returns>login result</returns>
    Friend Function IsUserLoginRequired() As DispatchGateEnums.LoginRequiredResult
        ' No is the default, returned when Options is empty or the flag is null or false. Yes is
        ' returned only when the first row's flag is true, and Error only when retries are given
        ' up, so callers can tell a failed read from a setting of No.
        Dim TimesTried As Integer
        Dim returnValue As DispatchGateEnums.LoginRequiredResult = DispatchGateEnums.LoginRequiredResult.No
        Do
            Try
                Using taOptions As New OptionsTableAdapter
                    taOptions.Connection = dispatcherConn
                    Dim dtOptions As New DispatcherDS.OptionsDataTable
                    taOptions.Fill(dtOptions)
                    If dtOptions.Rows.Count > 0 Then
                        Dim optRow As DispatcherDS.OptionsRow = dtOptions.Rows(0)
                        If Not optRow.IsoptRequireUserLoginNull AndAlso optRow.optRequireUserLogin Then
                            returnValue = DispatchGateEnums.LoginRequiredResult.Yes
                        End If
                    End If
                    Exit Do
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                returnValue = DispatchGateEnums.LoginRequiredResult.Error
                Exit Do
            End Try
        Loop
        Return returnValue
    End Function
    ''' <summary>
    ''' Validate user name and password from the user database
    ''' </summary>
    ''' <param name="user"></param>
    ''' <returns></returns>
    ''' <remarks>modifies the user parameter to include the database user access level</remarks>
    Friend Function UserLogin(ByVal user As DispatchGateUser) As Boolean
        ' Fills in the passed user object instead of returning a login result: AccessLevel,
        ' DispatchCentreID, ViewAllDispatchCentres and LoginResult are set from the matching Users
        ' row. The Boolean is True whenever the lookup ran, even for a wrong password, and False
        ' only on give-up, so callers must read user.LoginResult.
        Dim TimesTried As Integer
        Do
            Try
                ' AccessLevel is reset to Disabled before the lookup, so any path that never
                ' reaches the stored level leaves the user disabled. That includes a wrong
                ' password, an unknown name and each retried attempt.
                user.AccessLevel = DispatchGateEnums.AccessLevel.Disabled
                Using taUsers As New UsersTableAdapter
                    taUsers.Connection = dispatcherConn
                    Dim DTUsers As New DispatcherDS.UsersDataTable
                    taUsers.FillBy(DTUsers, user.Name)
                    If DTUsers.Rows.Count > 0 Then
                        Dim drUser As DispatcherDS.UsersRow = DTUsers.Rows(0)
                        If Not drUser.IsusrPasswordNull Then
                            If drUser.usrPassword.Equals(user.Password) Then
                                LogMessage("The username [{1}] has been validated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                                If Not drUser.IsusrDesktopAccLvNull Then
                                    ' The stored level is copied before the centre fields, so the
                                    ' check below uses the database value rather than whatever the
                                    ' caller passed in.
                                    user.AccessLevel = drUser.usrDesktopAccLv
                                    LogMessage("The user has an access level [{1}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, [Enum].Parse(GetType(DispatchGateEnums.AccessLevel), user.AccessLevel))
                                    If Not drUser.IsusrDispatchCentreRIDNull Then
                                        user.DispatchCentreID = drUser.usrDispatchCentreRID
                                    End If
                                    If Not drUser.IsusrViewAllDispatchCentresNull Then
                                        user.ViewAllDispatchCentres = drUser.usrViewAllDispatchCentres
                                    End If
                                    ' Only a level above Disabled counts as a successful login.
                                    ' Then the login time is stamped, the logout time is set to
                                    ' null, and the row is saved; the result of that save is not
                                    ' checked.
                                    If user.AccessLevel > DispatchGateEnums.AccessLevel.Disabled Then
                                        user.LoginResult = DispatchGateEnums.LoginResult.Success
                                        drUser.usrLoginDateTime = ICU.DateNow
                                        drUser.SetusrLogoutDateTimeNull()
                                        taUsers.Update(DTUsers)
                                    Else
                                        user.LoginResult = DispatchGateEnums.LoginResult.InvalidAccess
                                    End If
                                Else
                                    LogMessage("The password is null in the database validation failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                                    ' A null stored access level is reported as InvalidAccess, and
                                    ' AccessLevel stays Disabled from the reset above.
                                    user.LoginResult = DispatchGateEnums.LoginResult.InvalidAccess
                                End If
                            Else
                                LogMessage("The entered password is invalid ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                                user.LoginResult = DispatchGateEnums.LoginResult.InvalidPassword
                            End If
                        Else
                            LogMessage("The password is null in the database validation failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                            user.LoginResult = DispatchGateEnums.LoginResult.Failed
                        End If
                    Else
                        LogMessage("The username [{1}] can not be found in the database validation failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                        user.LoginResult = DispatchGateEnums.LoginResult.InvalidUserName
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Stamps the logout time on the user's first matching row. An unknown user sets
    ''' user.LoginResult to InvalidUserName yet still returns True; False comes only from a give-up.
    ''' </summary>
    Friend Function UserLogout(ByVal user As DispatchGateUser) As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taUsers As New UsersTableAdapter
                    taUsers.Connection = dispatcherConn
                    Dim DTUsers As New DispatcherDS.UsersDataTable
                    taUsers.FillBy(DTUsers, user.Name)
                    If DTUsers.Rows.Count > 0 Then
                        Dim drUser As DispatcherDS.UsersRow = DTUsers.Rows(0)
                        LogMessage("The username [{1}] has been logged out ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                        drUser.usrLogoutDateTime = ICU.DateNow
                        taUsers.Update(DTUsers)
                    Else
                        LogMessage("The username [{1}] can not be found in the database logout failed ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                        user.LoginResult = DispatchGateEnums.LoginResult.InvalidUserName
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Return False
            End Try
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Allows for a user to set their own password
    ''' </summary>
    ''' <param name="user">user to update</param>
    ''' <param name="newPassword">new password to set</param>
    ''' <returns>true if successful</returns>
    Friend Function UserSetPassword(ByVal user As DispatchGateUser, ByVal newPassword As String) As Boolean
        ' Works like SetAdminPassword but for user.Name. Returns True only when the adapter saved
        ' the row, and False for an unknown name, zero rows saved or a give-up.
        Dim TimesTried As Integer
        Do
            Try
                Using taUsers As New UsersTableAdapter
                    taUsers.Connection = dispatcherConn
                    Dim DTUsers As New DispatcherDS.UsersDataTable
                    taUsers.FillBy(DTUsers, user.Name)
                    If DTUsers.Rows.Count > 0 Then
                        Dim drUser As DispatcherDS.UsersRow = DTUsers.Rows(0)
                        drUser.usrPassword = newPassword
                        If taUsers.Update(DTUsers) > 0 Then
                            LogMessage("The password for username [{1}] was updated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                            Return True
                        Else
                            LogMessage("The password for username [{1}] failed to be updated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                            Return False
                        End If
                    Else
                        LogMessage("The username [{1}] can not be found in the database password not updated ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, user.Name)
                        Return False
                    End If
                End Using
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return False
    End Function

#End Region


#Region " Dispatch Centre "
    ''' <summary>
    ''' Gets a list of the Dispatch Centres ordered by name
    ''' </summary>
    ''' <returns>Dispatch Centre list</returns>
    Friend Function GetDispatchCentres() As List(Of DispatchGateDispatchCentre)
        ' Keeps the order that FillByOrderByName returns, with one DispatchGateDispatchCentre per
        ' row. A give-up returns whatever was added before the failure.
        Dim TimesTried As Integer
        Dim dcList As New List(Of DispatchGateDispatchCentre)
        Do
            Try
                Using taDispatchCentre As New DispatchCentreTableAdapter
                    taDispatchCentre.Connection = DispatcherConn
                    Dim dtDispatchCentre As New DispatcherDS.DispatchCentreDataTable
                    taDispatchCentre.FillByOrderByName(dtDispatchCentre)
                    For Each drDispatchCentre As DispatcherDS.DispatchCentreRow In dtDispatchCentre
                        dcList.Add(New DispatchGateDispatchCentre(drDispatchCentre))
                    Next
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return dcList
    End Function
#End Region

    ''' <summary>
    ''' Checks to see if the field agent is active for use on the platform.
    ''' </summary>
    ''' <returns>if the field agent is enabled then true otherwise false</returns>
    Friend Function IsFieldAgentActive() As Boolean
        Dim TimesTried As Integer
        Do
            Try
                Using taEngines As New EngineTypeTableAdapter
                    taEngines.Connection = DispatcherConn
                    ' GetIsEngineAllowed returns a nullable count. Comparing Nothing with 0 gives
                    ' Nothing, which If treats as False, so a null result falls through to Return
                    ' False just as a zero does.
                    Dim iAllowed As Integer? = taEngines.GetIsEngineAllowed(9)
                    If iAllowed > 0 Then
                        Return True
                    End If
                End Using
                Exit Do
            Catch ex As Exception
                TimesTried += 1
                If HandledException(ex, Reflection.MethodBase.GetCurrentMethod.Name.ToString, TimesTried) Then Continue Do
                Exit Do
            End Try
        Loop
        Return False
    End Function

End Class
