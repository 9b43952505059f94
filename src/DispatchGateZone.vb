''' <summary>
''' Read-only snapshot of one zone row. The RID is always copied, and a null display name leaves
''' zonDisplayName as an empty string, so readers never get Nothing.
''' </summary>
Friend Class DispatchGateZone

    Private m_zonRID As Integer
    Private m_zonDisplayName As String = String.Empty


    Public ReadOnly Property zonRID() As Integer
        Get
            Return m_zonRID
        End Get
    End Property
    Public ReadOnly Property zonDisplayName() As String
        Get
            Return m_zonDisplayName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.ZonesRow)
        With Me
            .m_zonRID = dr.zonRID
            If Not dr.IszonDisplayNameNull Then
                .m_zonDisplayName = dr.zonDisplayName
            End If
        End With
    End Sub

End Class
