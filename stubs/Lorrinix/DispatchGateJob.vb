' Stand-in for the maker's Lorrinix.dispatchGateJob job engine (the program's IDJ object):
' DispatchGateJob creates, saves and reads jobs in the Dispatcher database through System.Data.OleDb
' on the connection string the program passes (Jobs and StatusHistory tables, column names as the
' program's typed DataSet has them), with DGJobReply / DGJobResult for the outcome and Log for a
' trace of the last call. All values go in as ? parameters.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Reflection
Imports System.Text

Namespace Global.Lorrinix.dispatchGateJob

    ''' <summary>Outcome of a job-engine call.</summary>
    Public Enum DGJobResult As Integer
        Success = 0
        NoClient = 1
        ClientNotFound = 2
        JobNotFound = 3
        InvalidJobXml = 4
        DatabaseError = 5
    End Enum

    Public Class DGJobReply
        Public Sub New(result As DGJobResult, description As String)
            Me.Result = result
            Me.Description = description
        End Sub
        Public ReadOnly Property Result As DGJobResult
        ''' <summary>Why the call failed; empty on success.</summary>
        Public ReadOnly Property Description As String
    End Class

    Public Class DispatchGateJob

        Private ReadOnly m_UserText As String
        Private ReadOnly m_ConnectionString As String
        Private ReadOnly m_Log As New StringBuilder

        ''' <summary>The Jobs columns: every job* property of the record.</summary>
        Private Shared ReadOnly JobColumns As PropertyInfo() =
            GetType(DispatchGateJobRecord).GetProperties().Where(Function(p) p.Name.StartsWith("job") AndAlso p.CanWrite).ToArray()

        ''' <summary>The library key is not checked; userText names the acting user in the status
        ''' history; the ZenveraLib connection string is not needed.</summary>
        Public Sub New(libraryKey As String, userText As String, dispatcherConnectionString As String, zenveraLibConnectionString As String)
            m_UserText = If(userText, String.Empty)
            m_ConnectionString = dispatcherConnectionString
        End Sub

        ''' <summary>Trace of the last call.</summary>
        Public ReadOnly Property Log As String
            Get
                Return m_Log.ToString()
            End Get
        End Property

        ''' <summary>Creates the job from the XML form of a DispatchGateJobRecord (element names =
        ''' property names; booleans true/false, dates ISO, numbers in the current culture).</summary>
        Public Function CreateNewJob(jobXml As String) As DGJobReply
            m_Log.Clear()
            Dim job As New DispatchGateJobRecord
            Try
                For Each el As XElement In XElement.Parse(jobXml).Elements()
                    Dim pi As PropertyInfo = GetType(DispatchGateJobRecord).GetProperty(el.Name.LocalName)
                    If pi Is Nothing OrElse Not pi.CanWrite Then Return Fail(DGJobResult.InvalidJobXml, String.Format("Unknown job field [{0}].", el.Name.LocalName))
                    pi.SetValue(job, ParseText(el.Value, pi.PropertyType), Nothing)
                Next
            Catch ex As Exception
                Return Fail(DGJobResult.InvalidJobXml, "The job XML could not be read: " & ex.Message)
            End Try
            AddLog("Job record read from XML")
            Return Create(job)
        End Function

        ''' <summary>Inserts the job as a new Jobs row with the next job number, status New (unless
        ''' the record has a status) and its time, and a StatusHistory row. The new RID and number
        ''' are written back into job, which is then marked IsNewRecord.</summary>
        Public Function CreateNewJob(job As DispatchGateJobRecord) As DGJobReply
            m_Log.Clear()
            Return Create(job)
        End Function

        Private Function Create(job As DispatchGateJobRecord) As DGJobReply
            If job Is Nothing Then Return Fail(DGJobResult.InvalidJobXml, "No job record was given.")
            Dim oldNumber As Integer = job.jobJobNumber
            Dim oldRID As Integer = job.jobJobRID
            Try
                Using cn As New OleDbConnection(m_ConnectionString)
                    cn.Open()
                    If job.jobClientRID <> 0 AndAlso String.IsNullOrEmpty(job.jobPaymentBy) Then
                        If Not FillClient(cn, job) Then Return Fail(DGJobResult.ClientNotFound, String.Format("Client RID {0} was not found.", job.jobClientRID))
                    End If
                    If Not job.AllowBlankClient AndAlso job.jobClientRID = 0 AndAlso String.IsNullOrEmpty(job.jobPaymentBy) Then
                        Return Fail(DGJobResult.NoClient, "The job has no client.")
                    End If
                    Dim now As Date = StripMs(Date.Now)
                    If job.jobSusRID = 0 Then job.jobSusRID = StatusNewJob
                    If Not job.jobDTNewJob.HasValue Then job.jobDTNewJob = now
                    If Not job.jobDTLatestStatus.HasValue Then job.jobDTLatestStatus = now
                    If job.Duration > 0 AndAlso job.jobDTRequired.HasValue Then job.jobDTEndTime = job.jobDTRequired.Value.AddMinutes(job.Duration)

                    Dim maxNumber As Object = Scalar(cn, "SELECT MAX(jobJobNumber) FROM Jobs")
                    job.jobJobNumber = If(maxNumber Is Nothing OrElse TypeOf maxNumber Is DBNull, 0, Convert.ToInt32(maxNumber)) + 1
                    AddLog("Next job number {0}", job.jobJobNumber)

                    Dim cols As PropertyInfo() = JobColumns.Where(Function(p) p.Name <> "jobJobRID").ToArray()
                    Using cmd As New OleDbCommand(String.Format("INSERT INTO Jobs ({0}) VALUES ({1})",
                                                                String.Join(", ", cols.Select(Function(p) p.Name)),
                                                                String.Join(", ", cols.Select(Function(p) "?"))), cn)
                        For Each p As PropertyInfo In cols
                            AddParameter(cmd, p, job)
                        Next
                        cmd.ExecuteNonQuery()
                    End Using
                    job.jobJobRID = Convert.ToInt32(Scalar(cn, "SELECT jobJobRID FROM Jobs WHERE jobJobNumber = ?", job.jobJobNumber))
                    AddLog("Inserted Jobs row RID {0} job number {1} status {2}", job.jobJobRID, job.jobJobNumber, job.jobSusRID)

                    AddStatusHistory(cn, job.jobJobRID, job.jobSusRID, job.jobDTLatestStatus.Value, "{0} created job")
                End Using
                job.IsNewRecord = True
                Return Succeeded()
            Catch ex As Exception
                job.jobJobNumber = oldNumber
                job.jobJobRID = oldRID
                Return Fail(DGJobResult.DatabaseError, "Creating the job failed: " & ex.Message)
            End Try
        End Function

        ''' <summary>Saves every job field to the Jobs row of job.jobJobRID. When the status differs
        ''' from the stored one, that status's time column and jobDTLatestStatus are set to now and a
        ''' StatusHistory row is added.</summary>
        Public Function UpdateJob(job As DispatchGateJobRecord) As DGJobReply
            m_Log.Clear()
            If job Is Nothing Then Return Fail(DGJobResult.JobNotFound, "No job record was given.")
            Try
                Using cn As New OleDbConnection(m_ConnectionString)
                    cn.Open()
                    Dim stored As Object = Scalar(cn, "SELECT jobSusRID FROM Jobs WHERE jobJobRID = ?", job.jobJobRID)
                    If stored Is Nothing Then Return Fail(DGJobResult.JobNotFound, String.Format("Job RID {0} job number {1} was not found.", job.jobJobRID, job.jobJobNumber))
                    Dim oldStatus As Integer = If(TypeOf stored Is DBNull, 0, Convert.ToInt32(stored))
                    Dim statusChanged As Boolean = (oldStatus <> job.jobSusRID)
                    Dim now As Date = StripMs(Date.Now)
                    If statusChanged Then
                        Dim stampColumn As String = StatusTimeColumn(job.jobSusRID)
                        If stampColumn IsNot Nothing Then GetType(DispatchGateJobRecord).GetProperty(stampColumn).SetValue(job, CType(now, Date?), Nothing)
                        job.jobDTLatestStatus = now
                        AddLog("Status {0} -> {1}, stamped {2}", oldStatus, job.jobSusRID, If(stampColumn, "jobDTLatestStatus only"))
                    End If

                    Dim cols As PropertyInfo() = JobColumns.Where(Function(p) p.Name <> "jobJobRID").ToArray()
                    Dim rows As Integer
                    Using cmd As New OleDbCommand(String.Format("UPDATE Jobs SET {0} WHERE jobJobRID = ?",
                                                                String.Join(", ", cols.Select(Function(p) p.Name & " = ?"))), cn)
                        For Each p As PropertyInfo In cols
                            AddParameter(cmd, p, job)
                        Next
                        cmd.Parameters.AddWithValue("?", job.jobJobRID)
                        rows = cmd.ExecuteNonQuery()
                    End Using
                    If rows < 1 Then Return Fail(DGJobResult.JobNotFound, String.Format("Job RID {0} was not updated.", job.jobJobRID))
                    AddLog("Updated Jobs row RID {0} job number {1}", job.jobJobRID, job.jobJobNumber)

                    If statusChanged Then AddStatusHistory(cn, job.jobJobRID, job.jobSusRID, now, "{0} updated status")
                End Using
                job.IsNewRecord = False
                Return Succeeded()
            Catch ex As Exception
                Return Fail(DGJobResult.DatabaseError, "Saving the job failed: " & ex.Message)
            End Try
        End Function

        ''' <summary>The job with that job number (not RID), or Nothing when there is none.</summary>
        Public Function GetJob(jobNumber As Integer) As DispatchGateJobRecord
            m_Log.Clear()
            Try
                Using cn As New OleDbConnection(m_ConnectionString)
                    cn.Open()
                    Using cmd As New OleDbCommand("SELECT * FROM Jobs WHERE jobJobNumber = ?", cn)
                        cmd.Parameters.AddWithValue("?", jobNumber)
                        Using rd As OleDbDataReader = cmd.ExecuteReader()
                            If Not rd.Read() Then
                                AddLog("Job number {0} was not found", jobNumber)
                                Return Nothing
                            End If
                            Dim job As New DispatchGateJobRecord
                            For i As Integer = 0 To rd.FieldCount - 1
                                Dim pi As PropertyInfo = GetType(DispatchGateJobRecord).GetProperty(rd.GetName(i))
                                If pi IsNot Nothing AndAlso pi.CanWrite Then pi.SetValue(job, ToPropertyValue(rd.GetValue(i), pi.PropertyType), Nothing)
                            Next
                            AddLog("Read job number {0} RID {1}", job.jobJobNumber, job.jobJobRID)
                            Return job
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                AddLog("Reading job number {0} failed: {1}", jobNumber, ex.Message)
                Return Nothing
            End Try
        End Function

#Region "Helpers"

        Private Shared ReadOnly Property StatusNewJob As Integer
            Get
                Return CInt(Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.NewJob)
            End Get
        End Property

        ''' <summary>The time column a status stamps, as the program's own status code does.</summary>
        Private Shared Function StatusTimeColumn(status As Integer) As String
            Select Case CType(status, Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus)
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.NewJob : Return "jobDTNewJob"
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Dispatch : Return "jobDTPendingDispatch"
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Received : Return "jobDTJobReceived"
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Accepted : Return "jobDTJobAccepted"
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Started : Return "jobDTJobStarted"
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Complete : Return "jobDTJobComplete"
                Case Global.Lorrinix.dispatchGate.DispatchGateEnums.JobStatus.Closed : Return "jobDTJobClosed"
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>Jobs text column sizes (the rest are 50; memo columns have none).</summary>
        Private Shared Function MaxLength(column As String) As Integer
            Select Case column
                Case "jobNotes", "jobMemo1", "jobProducts", "jobLog", "jobSiteAddress" : Return Integer.MaxValue
                Case "jobEmailAddress" : Return 255
                Case "jobPS", "jobPO" : Return 100
                Case "jobAccountNumber", "jobCustomID", "jobResponseTime" : Return 20
                Case Else : Return If(column.StartsWith("jobText"), 255, 50)
            End Select
        End Function

        Private Sub AddParameter(cmd As OleDbCommand, p As PropertyInfo, job As DispatchGateJobRecord)
            Dim v As Object = p.GetValue(job, Nothing)
            If TypeOf v Is String Then
                Dim s As String = CStr(v)
                Dim max As Integer = MaxLength(p.Name)
                If s.Length > max Then
                    AddLog("{0} cut to {1} characters", p.Name, max)
                    s = s.Substring(0, max)
                    p.SetValue(job, s, Nothing)
                End If
                v = s
            ElseIf TypeOf v Is Date Then
                v = StripMs(CDate(v))
            End If
            cmd.Parameters.AddWithValue("?", If(v, DBNull.Value))
        End Sub

        Private Sub AddStatusHistory(cn As OleDbConnection, jobRID As Integer, status As Integer, statusTime As Date, reasonFormat As String)
            Dim reason As String = String.Format(reasonFormat, m_UserText)
            If reason.Length > 255 Then reason = reason.Substring(0, 255)
            Using cmd As New OleDbCommand("INSERT INTO StatusHistory (sthJobRID, sthSusRID, sthDTStatus, sthReason) VALUES (?, ?, ?, ?)", cn)
                cmd.Parameters.AddWithValue("?", jobRID)
                cmd.Parameters.AddWithValue("?", status)
                cmd.Parameters.AddWithValue("?", statusTime)
                cmd.Parameters.AddWithValue("?", reason)
                cmd.ExecuteNonQuery()
            End Using
            AddLog("Added StatusHistory job RID {0} status {1} [{2}]", jobRID, status, reason)
        End Sub

        ''' <summary>Fills the paying client from Clients when only jobClientRID is given.</summary>
        Private Function FillClient(cn As OleDbConnection, job As DispatchGateJobRecord) As Boolean
            Using cmd As New OleDbCommand("SELECT cliCompany, cliSendEmail, cliAccountNumber, cliCustomID, cliEmail FROM Clients WHERE cliClientRID = ?", cn)
                cmd.Parameters.AddWithValue("?", job.jobClientRID)
                Using rd As OleDbDataReader = cmd.ExecuteReader()
                    If Not rd.Read() Then Return False
                    job.jobPaymentBy = CStr(ToPropertyValue(rd.GetValue(0), GetType(String)))
                    job.jobEmailStatus = If(CBool(ToPropertyValue(rd.GetValue(1), GetType(Boolean))), 1S, 0S)
                    If String.IsNullOrEmpty(job.jobAccountNumber) Then job.jobAccountNumber = CStr(ToPropertyValue(rd.GetValue(2), GetType(String)))
                    If String.IsNullOrEmpty(job.jobCustomID) Then job.jobCustomID = CStr(ToPropertyValue(rd.GetValue(3), GetType(String)))
                    If String.IsNullOrEmpty(job.jobEmailAddress) Then job.jobEmailAddress = CStr(ToPropertyValue(rd.GetValue(4), GetType(String)))
                End Using
            End Using
            AddLog("Client RID {0} [{1}] set as paying client", job.jobClientRID, job.jobPaymentBy)
            Return True
        End Function

        ''' <summary>First value of the first row, or Nothing when there is no row.</summary>
        Private Shared Function Scalar(cn As OleDbConnection, sql As String, ParamArray values() As Object) As Object
            Using cmd As New OleDbCommand(sql, cn)
                For Each v As Object In values
                    cmd.Parameters.AddWithValue("?", v)
                Next
                Using rd As OleDbDataReader = cmd.ExecuteReader()
                    If Not rd.Read() Then Return Nothing
                    Return rd.GetValue(0)
                End Using
            End Using
        End Function

        ''' <summary>A database value as the property type (DBNull gives an empty string for text, Nothing / the default otherwise).</summary>
        Private Shared Function ToPropertyValue(value As Object, propertyType As Type) As Object
            Dim t As Type = If(Nullable.GetUnderlyingType(propertyType), propertyType)
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                If t Is GetType(String) Then Return String.Empty
                Return If(t Is propertyType AndAlso t.IsValueType, Activator.CreateInstance(t), Nothing)
            End If
            If t Is GetType(Date) AndAlso TypeOf value Is String Then Return Date.Parse(CStr(value), CultureInfo.InvariantCulture)
            If t Is GetType(Boolean) AndAlso TypeOf value Is String Then Return CStr(value) = "1" OrElse String.Equals(CStr(value), "true", StringComparison.OrdinalIgnoreCase)
            Return Convert.ChangeType(value, t, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>An XML element's text as the property type.</summary>
        Private Shared Function ParseText(text As String, propertyType As Type) As Object
            Dim t As Type = If(Nullable.GetUnderlyingType(propertyType), propertyType)
            If t Is GetType(String) Then Return text
            If String.IsNullOrEmpty(text) Then Return If(t Is propertyType, Activator.CreateInstance(t), Nothing)
            If t Is GetType(Boolean) Then Return System.Xml.XmlConvert.ToBoolean(text.Trim().ToLowerInvariant())
            If t Is GetType(Date) Then Return Date.Parse(text, CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind)
            Return Convert.ChangeType(Decimal.Parse(text, NumberStyles.Any, CultureInfo.CurrentCulture), t, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function StripMs(d As Date) As Date
            Return d.AddTicks(-(d.Ticks Mod TimeSpan.TicksPerSecond))
        End Function

        Private Sub AddLog(format As String, ParamArray args() As Object)
            m_Log.AppendLine(String.Format(CultureInfo.InvariantCulture, format, args))
        End Sub

        Private Function Fail(result As DGJobResult, description As String) As DGJobReply
            AddLog("Failed {0}: {1}", result, description)
            Return New DGJobReply(result, description)
        End Function

        Private Function Succeeded() As DGJobReply
            AddLog("Result {0}", DGJobResult.Success)
            Return New DGJobReply(DGJobResult.Success, String.Empty)
        End Function

#End Region

    End Class

End Namespace
