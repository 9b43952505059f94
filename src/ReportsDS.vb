Option Strict Off
Option Explicit On

Partial Public Class ReportsDS

    Partial Public Class JobCardDataTableDataTable

        ''' <summary>
        ''' Fills the table with the job cards of a Crystal job-card report: one row per job and field, for the
        ''' jobs (Jobs with their status) that whereClause selects and the fields that the stored layout of the
        ''' grid gridName shows, in layout order, under the layout's caption. whereClause is what remains of the
        ''' report's SQL once "SELECT {JobCard} FROM Jobs" and "WHERE" are taken out: a condition, optionally
        ''' followed by ORDER BY, or empty for every job. The job status is given by its display name.
        ''' </summary>
        Public Sub Fill(ByVal whereClause As String, ByVal gridName As String)
            Me.Clear()

            Dim fields As New ZenveraLibDS.zenveraGridPropertiesDataTable
            Using ta As New ZenveraLibDSTableAdapters.zenveraGridPropertiesTableAdapter
                ta.Connection = modDatabaseLocation.ZenveraLibConn
                ' Rows come ordered by grdColPosition.
                ta.FillByGridFormLayout(fields, gridName, "", 1)
            End Using

            Dim jobs As New DispatcherDS.JobsStatusLinkedDataTable
            Using ta As New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
                ta.Connection = modDatabaseLocation.DispatcherConn
                Dim where As String = If(whereClause, String.Empty).Trim
                If where.Length = 0 OrElse where.StartsWith("ORDER BY", StringComparison.OrdinalIgnoreCase) Then
                    where = ("1 = 1 " & where).Trim
                End If
                ta.FillByWhere(jobs, where, "JobCardDataTableDataTable.Fill")
            End Using

            For Each job As DispatcherDS.JobsStatusLinkedRow In jobs
                For Each field As ZenveraLibDS.zenveraGridPropertiesRow In fields
                    If field.IsfsrFieldNameNull OrElse field.IsgrdColVisibleNull OrElse Not field.grdColVisible Then Continue For
                    If Not jobs.Columns.Contains(field.fsrFieldName) Then Continue For

                    Dim value As Object = job(field.fsrFieldName)
                    If field.fsrFieldName = jobs.jobSusRIDColumn.ColumnName AndAlso Not job.IssusDisplayNameNull Then
                        value = job.susDisplayName
                    End If

                    Dim label As String = field.fsrFieldName
                    If Not field.IsflbFieldLabelNull AndAlso Not String.IsNullOrEmpty(field.flbFieldLabel) Then
                        label = field.flbFieldLabel
                    ElseIf Not field.IsfsrDisplayNameNull Then
                        label = field.fsrDisplayName
                    End If

                    Dim text As String
                    If TypeOf value Is Date Then
                        text = CDate(value).ToString(SharedUserSettings.ShortDateTimeFormat)
                    Else
                        text = Convert.ToString(value)
                    End If

                    Me.AddJobCardDataTableRow(job.jobJobRID,
                                              If(job.IsjobJobNumberNull, 0, job.jobJobNumber),
                                              If(field.IsgrdColPositionNull, 0, field.grdColPosition),
                                              field.fsrFieldName, label, text)
                Next
            Next
        End Sub

    End Class

End Class
