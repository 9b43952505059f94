Option Strict Off
Option Explicit On

Namespace DispatcherDSTableAdapters
    
    ' Queries whose WHERE text the program builds at run time (the designer cannot hold them).
    Partial Public Class JobsStatusLinkedTableAdapter
        
        ''' <summary>Column list and source of the adapter's base query, shared by the raw-WHERE fills.</summary>
        Private Const SelectColumns As String = "Jobs.jobJobRID, Jobs.jobJobNumber, Jobs.jobClientRef, Jobs.jobFromClient, Jobs.jobToClient,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobPaymentBy, Jobs.jobCost, Jobs.jobVehicle, Jobs.jobType, Jobs.jobNotes, Jobs.jobRep,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobSusRID, Jobs.jobZonRID, Jobs.jobDTScheduledTime, Jobs.jobDTNewJob,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobDTPendingDispatch, Jobs.jobDTJobReceived, Jobs.jobDTJobStarted,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobDTJobComplete, Jobs.jobDTJobClosed, Jobs.jobDTLatestStatus, Jobs.jobGroup,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobText1, Jobs.jobText2, Jobs.jobText3, Jobs.jobText4, Jobs.jobText5, Jobs.jobText6,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobText7, Jobs.jobText8, Jobs.jobText9, Jobs.jobYesNo1, Jobs.jobYesNo2, Jobs.jobYesNo3,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobYesNo4, Jobs.jobYesNo5, Jobs.jobYesNo6, Jobs.jobNumericLong1, Jobs.jobNumericLong2,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobNumericLong3, Jobs.jobNumericLong4, Jobs.jobNumericLong5, Jobs.jobNumericLong6,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobNumericLong7, Jobs.jobNumericLong8, Jobs.jobNumericLong9, Jobs.jobNumericSng1,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobNumericSng2, Jobs.jobNumericSng3, Jobs.jobNumericSng4, Jobs.jobNumericSng5,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobNumericSng6, Jobs.jobNumericSng7, Jobs.jobNumericSng8, Jobs.jobNumericSng9,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobCurrency1, Jobs.jobCurrency2, Jobs.jobCurrency3, Jobs.jobCurrency4,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobCurrency5, Jobs.jobCurrency6, Jobs.jobDate1, Jobs.jobDate2, Jobs.jobDate3,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobDateTime1, Jobs.jobDateTime2, Jobs.jobDateTime3, Jobs.jobMemo1, Jobs.jobProducts,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobToContactName, Jobs.jobToContactTel, Jobs.jobToContactMob, Jobs.jobAccountNumber,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobCustomID, Jobs.jobLog, Jobs.jobAccAction, Jobs.jobPS, Jobs.jobPO,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobTenantName, Jobs.jobTenantPhone, Jobs.jobDTDispatch, Jobs.jobDTRequired,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobToAddressLine1, Jobs.jobToAddressLine2, Jobs.jobToSuburb, Jobs.jobToCity,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobSiteAddress, Jobs.jobInvoiceRef, Jobs.jobEmailStatus, Jobs.jobResponseTime,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobDTJobAccepted, Jobs.jobFromAddressLine1, Jobs.jobFromAddressLine2,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobFromSuburb, Jobs.jobFromCity, Jobs.jobFromContactName, Jobs.jobFromContactTel,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobFromContactMob, Jobs.jobList1, Jobs.jobList2, Jobs.jobList3, Jobs.jobList4,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobList5, Jobs.jobList6, Jobs.jobList7, Jobs.jobList8, Jobs.jobList9,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobDTEndTime, Jobs.jobClientRID, Jobs.jobExportStatus, JobStatus.susRID,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       JobStatus.susDisplayName, JobStatus.susOfficialName, JobStatus.susGP1, JobStatus.susGP2,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       JobStatus.susShowInList, JobStatus.susStatusOrder, JobStatus.susGP3, Jobs.jobVehicleOrder,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobEmailAddress, Jobs.jobToPostCode, Jobs.jobToState, Jobs.jobToCountry,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       Jobs.jobFromPostCode, Jobs.jobFromState, Jobs.jobFromCountry, Jobs.jobDispatchCentreRID"
        
        ''' <summary>
        ''' The inner join returns only jobs whose jobSusRID matches a JobStatus row, so a job
        ''' without a matching status never appears in these fills. Because both tables are in the
        ''' FROM, SelectColumns qualifies every name with its table. SelectFrom starts with a space
        ''' so that joining the two constants gives "...Jobs.jobDispatchCentreRID FROM Jobs INNER
        ''' JOIN...".
        ''' </summary>
        Private Const SelectFrom As String = " FROM Jobs INNER JOIN JobStatus ON Jobs.jobSusRID = JobStatus.susRID"
        
        ''' <summary>Fills dataTable with the rows of the base query that whereClause selects. whereClause is
        ''' SQL text built by the program (a condition, optionally followed by ORDER BY) and is used as
        ''' given; callerName names the calling method in the log.</summary>
        Public Overloads Function FillByWhere(ByVal dataTable As DispatcherDS.JobsStatusLinkedDataTable, ByVal whereClause As String, ByVal callerName As String) As Integer
            ' callerName fills {0} and whereClause fills {1}, so a call from the job-card report
            ' logs, for example, "WHERE jobSusRID = 3 (JobCardDataTableDataTable.Fill)". The line
            ' is written before the query runs, so the text is logged even when the fill then
            ' throws.
            LogMessage("WHERE {1} ({0})", callerName, whereClause)
            ' " WHERE " is always added, so whereClause must begin with a condition and must not
            ' be empty. For example, "jobVehicle = 'V1' ORDER BY jobJobNumber" gives "SELECT
            ' <columns> FROM Jobs INNER JOIN JobStatus ON ... WHERE jobVehicle = 'V1' ORDER BY
            ' jobJobNumber". This is why ReportsDS.Fill puts "1 = 1" in front of an empty or ORDER
            ' BY-only clause.
            Return Me.FillBySql(dataTable, "SELECT " & SelectColumns & SelectFrom & " WHERE " & whereClause)
        End Function
        
        ''' <summary>As FillByWhere, limited to the first top rows.</summary>
        Public Overloads Function FillTopByWhere(ByVal dataTable As DispatcherDS.JobsStatusLinkedDataTable, ByVal top As Integer, ByVal whereClause As String, ByVal callerName As String) As Integer
            ' Here {1} is the row limit and {2} is the clause, with the caller again in {0}.
            LogMessage("TOP {1} WHERE {2} ({0})", callerName, top, whereClause)
            ' The invariant culture writes top as plain digits whatever the regional settings, so
            ' 50 becomes "SELECT TOP 50 Jobs.jobJobRID, ...". Which rows count as the first ones
            ' follows the ORDER BY inside whereClause; without one, the database chooses.
            Return Me.FillBySql(dataTable, "SELECT TOP " & top.ToString(Global.System.Globalization.CultureInfo.InvariantCulture) & " " & SelectColumns & SelectFrom & " WHERE " & whereClause)
        End Function
        
        ''' <summary>Runs sql as the select command of the adapter and fills dataTable (cleared first when
        ''' ClearBeforeFill is set); returns the number of rows added.</summary>
        Private Function FillBySql(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String) As Integer
            ' A new command is made on every call from the adapter's own connection, so the raw
            ' SQL needs no command prepared in the designer.
            Dim command As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand()
            command.Connection = Me.Connection
            ' The adapter's transaction is copied so that a fill on a connection with a pending
            ' transaction joins it; OleDb rejects a command on such a connection when the command
            ' has no transaction.
            command.Transaction = Me.Transaction
            command.CommandText = sql
            ' Text means CommandText is run as the SQL statement itself, not as the name of a
            ' stored procedure.
            command.CommandType = Global.System.Data.CommandType.Text
            ' The adapter keeps this command as its select command after the call returns.
            Me.Adapter.SelectCommand = command
            ' Without clearing, the new rows are added to those already in the table; if the table
            ' has a primary key, a row whose key is already there is refreshed rather than added
            ' twice.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it again afterwards; a
            ' connection that was already open is left open.
            Return Me.Adapter.Fill(dataTable)
        End Function
        
    End Class
    
End Namespace
