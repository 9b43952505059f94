''' <summary>
''' 설정화면의 좌측메뉴로, Configuration폴더에 새 폼을 만들면, 각 폼은 UserControl로 작성되어야 한다. Information 속성을 필수로 구현해 주어야한다.
''' </summary>
''' <remarks></remarks>
Public Class UserControlInfo

    ''' <summary>
    ''' All three fields start as empty strings, so an instance made with the parameterless
    ''' constructor holds no Nothing values.
    ''' </summary>
    Private m_Title As String = String.Empty
    Private m_ToolTip As String = String.Empty
    Private m_ToolTipTitle As String = String.Empty

    Public Property Title As String
        Get
            Return m_Title
        End Get
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property

    Public Property ToolTip As String
        Get
            Return m_ToolTip
        End Get
        Set(ByVal value As String)
            m_ToolTip = value
        End Set
    End Property

    Public Property ToolTipTitle As String
        Get
            Return m_ToolTipTitle
        End Get
        Set(ByVal value As String)
            m_ToolTipTitle = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal titleText As String)
        ' Chains to the three-argument constructor with an empty tooltip title and empty tooltip
        ' text.
        Me.New(titleText, "", "")
    End Sub

    ''' <summary>
    ''' Mind the argument order: the second argument becomes ToolTipTitle and the third becomes
    ''' ToolTip, which differs from the order of the fields.
    ''' </summary>
    Public Sub New(ByVal titleText As String, ByVal toolTipTitleText As String, ByVal toolTipContents As String)
        MyBase.New()
        m_Title = titleText
        m_ToolTip = toolTipContents
        m_ToolTipTitle = toolTipTitleText

    End Sub
End Class
