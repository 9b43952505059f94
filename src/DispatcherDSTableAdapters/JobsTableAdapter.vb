Option Strict Off
Option Explicit On

Namespace DispatcherDSTableAdapters
    
    ' Queries whose WHERE text the program builds at run time (the designer cannot hold them).
    Partial Public Class JobsTableAdapter
        
        ''' <summary>Column list and source of the adapter's base query, shared by the raw-WHERE fills.</summary>
        Private Const SelectColumns As String = "jobJobRID, jobJobNumber, jobClientRef, jobFromClient, jobToClient, jobPaymentBy, jobCost,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobVehicle, jobType, jobNotes, jobRep, jobSusRID, jobZonRID, jobDTScheduledTime,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobDTNewJob, jobDTPendingDispatch, jobDTJobReceived, jobDTJobStarted, jobDTJobComplete,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobDTJobClosed, jobDTLatestStatus, jobGroup, jobText1, jobText2, jobText3, jobText4,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobText5, jobText6, jobText7, jobText8, jobText9, jobYesNo1, jobYesNo2, jobYesNo3,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobYesNo4, jobYesNo5, jobYesNo6, jobNumericLong1, jobNumericLong2, jobNumericLong3,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobNumericLong4, jobNumericLong5, jobNumericLong6, jobNumericLong7, jobNumericLong8,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobNumericLong9, jobNumericSng1, jobNumericSng2, jobNumericSng3, jobNumericSng4,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobNumericSng5, jobNumericSng6, jobNumericSng7, jobNumericSng8, jobNumericSng9,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobCurrency1, jobCurrency2, jobCurrency3, jobCurrency4, jobCurrency5, jobCurrency6,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobDate1, jobDate2, jobDate3, jobDateTime1, jobDateTime2, jobDateTime3, jobMemo1,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobProducts, jobToContactName, jobToContactTel, jobToContactMob, jobAccountNumber,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobCustomID, jobLog, jobAccAction, jobPS, jobPO, jobTenantName, jobTenantPhone,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobDTDispatch, jobDTRequired, jobToAddressLine1, jobToAddressLine2, jobToSuburb, jobToCity,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobSiteAddress, jobInvoiceRef, jobEmailStatus, jobResponseTime, jobDTJobAccepted,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobFromAddressLine1, jobFromAddressLine2, jobFromSuburb, jobFromCity, jobFromContactName,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobFromContactTel, jobFromContactMob, jobList1, jobList2, jobList3, jobList4, jobList5,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobList6, jobList7, jobList8, jobList9, jobDTEndTime, jobClientRID, jobExportStatus,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobVehicleOrder, jobEmailAddress, jobToPostCode, jobToState, jobToCountry, jobFromPostCode,"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       jobFromState, jobFromCountry, jobDispatchCentreRID"
        
        ''' <summary>
        ''' Only Jobs is read, with no join, so jobs come back whatever their status and the names
        ''' are unqualified. A whereClause that uses JobStatus columns such as susDisplayName cannot
        ''' run here.
        ''' </summary>
        Private Const SelectFrom As String = " FROM Jobs"
        
        ''' <summary>Fills dataTable with the rows of the base query that whereClause selects. whereClause is
        ''' SQL text built by the program (a condition, optionally followed by ORDER BY) and is used as
        ''' given; callerName names the calling method in the log.</summary>
        Public Overloads Function FillByWhere(ByVal dataTable As DispatcherDS.JobsDataTable, ByVal whereClause As String, ByVal callerName As String) As Integer
            ' The caller goes into {0} and the clause into {1}, and the line is logged before the
            ' query runs.
            LogMessage("WHERE {1} ({0})", callerName, whereClause)
            ' " WHERE " is always added, so an empty whereClause leaves a bare WHERE. For example,
            ' "jobDispatchCentreRID = 2" gives "SELECT jobJobRID, ... jobDispatchCentreRID FROM
            ' Jobs WHERE jobDispatchCentreRID = 2".
            Return Me.FillBySql(dataTable, "SELECT " & SelectColumns & SelectFrom & " WHERE " & whereClause)
        End Function
        
        ''' <summary>Runs sql as the select command of the adapter and fills dataTable (cleared first when
        ''' ClearBeforeFill is set); returns the number of rows added.</summary>
        Private Function FillBySql(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String) As Integer
            ' A new command is built for each fill, so this SQL needs no designer query.
            Dim command As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand()
            command.Connection = Me.Connection
            ' The adapter's transaction is copied because OleDb refuses a command without it on a
            ' connection that has a pending transaction.
            command.Transaction = Me.Transaction
            command.CommandText = sql
            ' Text means CommandText is the SQL itself, not the name of a stored procedure.
            command.CommandType = Global.System.Data.CommandType.Text
            ' The adapter's select command stays set to this SQL after the call.
            Me.Adapter.SelectCommand = command
            ' When it is not cleared, rows already in the table stay there; if the table has a
            ' primary key, matching rows are refreshed rather than duplicated.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens a closed connection and closes it again afterwards, and leaves an open
            ' one open.
            Return Me.Adapter.Fill(dataTable)
        End Function
        
    End Class
    
End Namespace
