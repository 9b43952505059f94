''' <summary>
''' Read-only snapshot of one city row, filled once in the constructor. The RID is always copied,
''' while a null city name leaves ctyCityName as an empty string rather than Nothing.
''' </summary>
Friend Class DispatchGateCity

    Private m_ctyRID As Integer
    Private m_ctyCityName As String = String.Empty


    Public ReadOnly Property ctyRID() As Integer
        Get
            Return m_ctyRID
        End Get
    End Property
    Public ReadOnly Property ctyCityName() As String
        Get
            Return m_ctyCityName
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.CityRow)
        With Me
            .m_ctyRID = dr.ctyRID
            If Not dr.IsctyCityNameNull Then
                .m_ctyCityName = dr.ctyCityName
            End If
        End With
    End Sub

End Class
