''' <summary>
''' The person using the program. Creating one runs the login: when the Options ask for a user
''' login, frmLogin checks a user name and password against the Users table; otherwise the Windows
''' user is let in with Administrator access, since no Users record limits them.
''' </summary>
Friend Class DispatchGateUser

#Region "Fields"

    Private m_Name As String = String.Empty
    Private m_Password As String = String.Empty
    Private m_AccessLevel As DispatchGateEnums.AccessLevel = DispatchGateEnums.AccessLevel.Disabled
    Private m_LoginResult As DispatchGateEnums.LoginResult = DispatchGateEnums.LoginResult.None
    Private m_DispatchCentreID As Integer
    Private m_ViewAllDispatchCentres As Boolean
    Private m_LoginRequired As Boolean
    ''' <summary>
    ''' Set only on the short-lived user that Authenticate builds: its LogIn checks the name and
    ''' password against this level instead of logging the user in.
    ''' </summary>
    Private m_IsAuthenticating As Boolean
    Private m_RequiredLevel As DispatchGateEnums.AccessLevel

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Runs the login; LoginResult tells the caller whether it succeeded.
    ''' </summary>
    Public Sub New()
        Select Case DataManager.Instance.IsUserLoginRequired()
            Case DispatchGateEnums.LoginRequiredResult.No
                m_Name = Environment.UserName
                m_AccessLevel = DispatchGateEnums.AccessLevel.Administrator
                m_ViewAllDispatchCentres = True
                m_LoginResult = DispatchGateEnums.LoginResult.Success
                LogMessage(LogSeverity.Information, "No user login required, [{1}] logged in ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, m_Name)

            Case DispatchGateEnums.LoginRequiredResult.Yes
                m_LoginRequired = True
                ' The login box opens with the last user name that logged in on this computer.
                m_Name = My.Settings.LastUsedUsername
                Using frm As New frmLogin(Me)
                    frm.ShowDialog()
                End Using
                If m_LoginResult = DispatchGateEnums.LoginResult.Success Then
                    ' Saved with the other settings when the program closes.
                    My.Settings.LastUsedUsername = m_Name
                    LogMessage(LogSeverity.Information, "User [{1}] logged in with access level [{2}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, m_Name, m_AccessLevel.ToString)
                End If

            Case Else
                ' The Options could not be read, so nobody can be let in.
                m_LoginResult = DispatchGateEnums.LoginResult.Failed
        End Select
    End Sub

    Private Sub New(ByVal requiredLevel As DispatchGateEnums.AccessLevel)
        m_IsAuthenticating = True
        m_RequiredLevel = requiredLevel
    End Sub

#End Region

#Region "Properties"

    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property

    Public Property Password() As String
        Get
            Return m_Password
        End Get
        Set(ByVal value As String)
            m_Password = value
        End Set
    End Property

    Public Property AccessLevel() As DispatchGateEnums.AccessLevel
        Get
            Return m_AccessLevel
        End Get
        Set(ByVal value As DispatchGateEnums.AccessLevel)
            m_AccessLevel = value
        End Set
    End Property

    Public Property LoginResult() As DispatchGateEnums.LoginResult
        Get
            Return m_LoginResult
        End Get
        Set(ByVal value As DispatchGateEnums.LoginResult)
            m_LoginResult = value
        End Set
    End Property

    Public Property DispatchCentreID() As Integer
        Get
            Return m_DispatchCentreID
        End Get
        Set(ByVal value As Integer)
            m_DispatchCentreID = value
        End Set
    End Property

    Public Property ViewAllDispatchCentres() As Boolean
        Get
            Return m_ViewAllDispatchCentres
        End Get
        Set(ByVal value As Boolean)
            m_ViewAllDispatchCentres = value
        End Set
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Checks Name and Password in the Users table (frmLogin calls this on OK) and sets
    ''' LoginResult, plus AccessLevel and the dispatch centre for a real login.
    ''' </summary>
    Friend Sub LogIn()
        If m_IsAuthenticating Then
            m_LoginResult = DataManager.Instance.ValidateUserPassword(m_Name, m_Password, m_RequiredLevel)
            If m_LoginResult = DispatchGateEnums.LoginResult.Success Then m_AccessLevel = m_RequiredLevel
        ElseIf Not DataManager.Instance.UserLogin(Me) Then
            m_LoginResult = DispatchGateEnums.LoginResult.Failed
        End If
    End Sub

    ''' <summary>
    ''' Records the logout of a user who logged in through the Users table (frmMain calls this as
    ''' the program ends).
    ''' </summary>
    Friend Sub LogOut()
        If m_LoginRequired Then DataManager.Instance.UserLogout(Me)
    End Sub

    ''' <summary>
    ''' Asks for the name and password of a user with at least the given access level, every
    ''' time it is called. promptFormat takes "Log in" as {0} and becomes the login box's title,
    ''' e.g. "Log in to Import Clients.". Returns True when such a user was given.
    ''' </summary>
    Friend Function Authenticate(ByVal promptFormat As String, ByVal requiredLevel As DispatchGateEnums.AccessLevel) As Boolean
        Dim checkUser As New DispatchGateUser(requiredLevel)
        ' Without user logins the administrator account guards these options, so its name is
        ' offered; otherwise the logged-in user's own.
        checkUser.Name = If(m_LoginRequired, m_Name, "admin")
        Using frm As New frmLogin(checkUser)
            frm.Text = String.Format(promptFormat, "Log in")
            frm.ShowDialog()
        End Using
        Dim allowed As Boolean = checkUser.LoginResult = DispatchGateEnums.LoginResult.Success AndAlso checkUser.AccessLevel >= requiredLevel
        LogMessage(LogSeverity.Information, "Authenticate [{1}] by user [{2}] result [{3}] ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, String.Format(promptFormat, "Log in"), checkUser.Name, allowed.ToString)
        Return allowed
    End Function

    ''' <summary>
    ''' Saves a new password for this user; True when the Users table was updated.
    ''' </summary>
    Friend Function UpdatePassword(ByVal newPassword As String) As Boolean
        Return DataManager.Instance.UserSetPassword(Me, newPassword)
    End Function

#End Region

End Class
