''' <summary>
''' Read-only view of one job-status row, copied field by field from a JobStatusRow so that readers
''' do not repeat the row's null checks. Null string columns become empty strings, null flags become
''' False and a null order becomes 0. A second constructor builds a placeholder entry that holds
''' only a caller-given display text and RID 0.
''' </summary>
Friend Class DispatchGateJobStatus
    Private m_susRID As Integer
    Private m_susDisplayName As String = String.Empty
    Private m_susOfficialName As String = String.Empty
    Private m_susGP1 As Boolean
    Private m_susGP2 As Boolean
    Private m_susGP3 As Boolean
    Private m_susShowInList As Boolean
    Private m_susStatusOrder As Integer


    Public ReadOnly Property susRID() As Integer
        Get
            Return m_susRID
        End Get
    End Property
    Public ReadOnly Property susDisplayName() As String
        Get
            Return m_susDisplayName
        End Get
    End Property
    Public ReadOnly Property susOfficialName() As String
        Get
            Return m_susOfficialName
        End Get
    End Property
    Public ReadOnly Property susGP1() As Boolean
        Get
            Return m_susGP1
        End Get
    End Property
    Public ReadOnly Property susGP2() As Boolean
        Get
            Return m_susGP2
        End Get
    End Property
    Public ReadOnly Property susGP3() As Boolean
        Get
            Return m_susGP3
        End Get
    End Property
    Public ReadOnly Property susShowInList() As Boolean
        Get
            Return m_susShowInList
        End Get
    End Property
    Public ReadOnly Property susStatusOrder() As Integer
        Get
            Return m_susStatusOrder
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.JobStatusRow)
        With Me
            ' susRID is read without a null check, so the row must hold a value there; only the
            ' columns below are guarded, and a stored False or 0 looks the same as a null one.
            .m_susRID = dr.susRID
            If Not dr.IssusDisplayNameNull Then
                .m_susDisplayName = dr.susDisplayName
            End If
            If Not dr.IssusOfficialNameNull Then
                .m_susOfficialName = dr.susOfficialName
            End If
            If Not dr.IssusGP1Null Then
                .m_susGP1 = dr.susGP1
            End If
            If Not dr.IssusGP2Null Then
                .m_susGP2 = dr.susGP2
            End If
            If Not dr.IssusGP3Null Then
                .m_susGP3 = dr.susGP3
            End If
            If Not dr.IssusShowInListNull Then
                .m_susShowInList = dr.susShowInList
            End If
            If Not dr.IssusStatusOrderNull Then
                .m_susStatusOrder = dr.susStatusOrder
            End If
        End With
    End Sub
    ''' <summary>
    ''' Placeholder constructor: every field except the display name keeps its default. For example,
    ''' passing "(none)" gives susRID 0, susDisplayName "(none)", an empty susOfficialName, all
    ''' three GP flags and susShowInList False, and susStatusOrder 0.
    ''' </summary>
    Public Sub New(ByVal noneText As String)
        With Me
            .m_susDisplayName = noneText
            .m_susRID = 0
        End With
    End Sub

End Class
