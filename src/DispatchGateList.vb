''' <summary>
''' Read-only snapshot of an entry from any of nine list tables. Each constructor takes one of the
''' List1Row to List9Row types and hands it to a shared filler, so all nine produce the same RID,
''' description and order fields. A null description stays empty and a null order stays 0.
''' </summary>
Friend Class DispatchGateList

    Private m_lstRID As Integer
    Private m_lstDescription As String = String.Empty
    Private m_lstListOrder As Integer


    Public ReadOnly Property lstRID() As Integer
        Get
            Return m_lstRID
        End Get
    End Property
    Public ReadOnly Property lstDescription() As String
        Get
            Return m_lstDescription
        End Get
    End Property
    Public ReadOnly Property lstListOrder() As Integer
        Get
            Return m_lstListOrder
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.List1Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List2Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List3Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List4Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List5Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List6Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List7Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List8Row)
        FillProperties(dr)
    End Sub
    Public Sub New(ByVal dr As DispatcherDS.List9Row)
        FillProperties(dr)
    End Sub

    ''' <summary>
    ''' dr is typed as Object, so every member access below is late bound and resolved at run time.
    ''' Each row type must expose lstRID, IslstDescriptionNull, lstDescription, IslstListOrderNull
    ''' and lstListOrder; a row type that lacks one fails only when this call runs, not at compile
    ''' time.
    ''' </summary>
    Private Sub FillProperties(ByVal dr As Object)
        With Me
            .m_lstRID = dr.lstRID
            If Not dr.IslstDescriptionNull Then
                .m_lstDescription = dr.lstDescription
            End If
            If Not dr.IslstListOrderNull Then
                .m_lstListOrder = dr.lstListOrder
            End If
        End With
    End Sub
End Class
