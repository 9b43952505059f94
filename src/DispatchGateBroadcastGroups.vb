''' <summary>
''' Read-only snapshot of one broadcast-group row. The constructor copies the RID and, only when the
''' row's name is not null, the group name; a null name leaves bcgGroupName as an empty string.
''' </summary>
Friend Class DispatchGateBroadcastGroups

    Private m_bcgRID As Integer
    Private m_bcgGroupName As String = String.Empty


    Public ReadOnly Property bcgRID() As Integer
        Get
            Return m_bcgRID
        End Get
    End Property
    Public ReadOnly Property bcgGroupName() As String
        Get
            Return m_bcgGroupName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.BroadcastGroupsRow)
        With Me
            .m_bcgRID = dr.bcgRID
            If Not dr.IsbcgGroupNameNull Then
                .m_bcgGroupName = dr.bcgGroupName
            End If
        End With
    End Sub

End Class
