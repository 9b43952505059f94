''' <summary>
''' One status change of a job, as a StatusHistory or ArchivedStatusHistory row holds it.
''' </summary>
Public Class DispatchGateStatusHistory
    Public Property sthRID As Integer
    Public Property sthJobRID As Integer
    Public Property sthSusRID As Integer
    Public Property sthDTStatus As Nullable(Of Date)
    Public Property sthReason As String
End Class

''' <summary>
''' A job together with its status history, as the job card shows them.
''' </summary>
Public Class DispatchGateJobRecordStatusHistory
    Private m_JobRecord As DispatchGateJobRecord
    Private m_StatusHistory As List(Of DispatchGateStatusHistory)

    Public ReadOnly Property JobRecord As DispatchGateJobRecord
        Get
            Return m_JobRecord
        End Get
    End Property
    Public ReadOnly Property StatusHistory As List(Of DispatchGateStatusHistory)
        Get
            Return m_StatusHistory
        End Get
    End Property

    Public Sub New(jobRecord As DispatchGateJobRecord, statusHistory As List(Of DispatchGateStatusHistory))
        m_JobRecord = jobRecord
        m_StatusHistory = statusHistory
    End Sub
End Class
