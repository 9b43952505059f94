''' <summary>
''' Read-only snapshot of one suburb row. The constructor copies the RID, and it copies the name and
''' lead time only when they are not null.
''' </summary>
Friend Class DispatchGateSuburb

    Private m_subRID As Integer
    Private m_subSuburbName As String = String.Empty
    Private m_subLeadTime As Integer


    Public ReadOnly Property subRID() As Integer
        Get
            Return m_subRID
        End Get
    End Property
    Public ReadOnly Property subSuburbName() As String
        Get
            Return m_subSuburbName
        End Get
    End Property
    Public ReadOnly Property subLeadTime() As Integer
        Get
            Return m_subLeadTime
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.SuburbRow)
        With Me
            .m_subRID = dr.subRID
            If Not dr.IssubSuburbNameNull Then
                .m_subSuburbName = dr.subSuburbName
            End If
            ' A null lead time leaves 0, the same value as a stored zero lead time; a null name
            ' leaves an empty string.
            If Not dr.IssubLeadTimeNull Then
                .m_subLeadTime = dr.subLeadTime
            End If
        End With
    End Sub

End Class
