''' <summary>
''' Read-only snapshot of one job-type row. The RID, name, amount and response time are copied once
''' in the constructor and cannot change afterwards; null columns keep the field defaults.
''' </summary>
Friend Class DispatchGateJobType

    Private m_typTypeRID As Integer
    Private m_typTypeName As String = String.Empty
    Private m_typTypeAmount As Decimal
    Private m_typResponseTime As Integer


    Public ReadOnly Property typTypeRID() As Integer
        Get
            Return m_typTypeRID
        End Get
    End Property
    Public ReadOnly Property typTypeName() As String
        Get
            Return m_typTypeName
        End Get
    End Property
    Public ReadOnly Property typTypeAmount() As Decimal
        Get
            Return m_typTypeAmount
        End Get
    End Property
    Public ReadOnly Property typResponseTime() As Integer
        Get
            Return m_typResponseTime
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.TypesRow)
        With Me
            ' typTypeRID is read without a null check, so the row must hold it; a null amount
            ' gives 0D and a null response time gives 0, the same values as stored zeros.
            .m_typTypeRID = dr.typTypeRID
            If Not dr.IstypTypeNameNull Then
                .m_typTypeName = dr.typTypeName
            End If
            If Not dr.IstypTypeAmountNull Then
                .m_typTypeAmount = dr.typTypeAmount
            End If
            If Not dr.IstypResponseTimeNull Then
                .m_typResponseTime = dr.typResponseTime
            End If
        End With
    End Sub

End Class
