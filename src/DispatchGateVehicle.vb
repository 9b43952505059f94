''' <summary>
''' Read-only snapshot of one vehicle row, copied once in the constructor, with empty strings, zeros
''' or Nothing in place of null columns. HasDeviceAssigned then uses the engine type to decide which
''' copied field must be filled for the vehicle to count as having a device. Depending on the type,
''' that field is the scanner ID, the email, the mobile number or a positive terminal ID.
''' </summary>
Friend Class DispatchGateVehicle

    Private m_vehRID As Integer
    Private m_vehDisplayName As String = String.Empty
    Private m_vehPassword As String = String.Empty
    Private m_vehDriverName As String = String.Empty
    Private m_vehArea As String = String.Empty
    Private m_vehMobile As String = String.Empty
    Private m_vehTerminalID As Integer
    Private m_vehEmail As String = String.Empty
    Private m_vehScannerID As String = String.Empty
    Private m_vehZonRID As Integer
    Private m_vehBcgRID As Integer
    Private m_vehEngineType As DispatchGateEnums.EngineType
    ''' <summary>
    ''' Nullable, so a login or logout column that is null stays Nothing, a state a plain DateTime
    ''' field could not hold.
    ''' </summary>
    Private m_vehDTLogin As DateTime?
    Private m_vehDTLogout As DateTime?


    Public ReadOnly Property vehRID() As Integer
        Get
            Return m_vehRID
        End Get
    End Property
    Public ReadOnly Property vehDisplayName() As String
        Get
            Return m_vehDisplayName
        End Get
    End Property
    Public ReadOnly Property vehPassword() As String
        Get
            Return m_vehPassword
        End Get
    End Property
    Public ReadOnly Property vehDriverName() As String
        Get
            Return m_vehDriverName
        End Get
    End Property
    Public ReadOnly Property vehArea() As String
        Get
            Return m_vehArea
        End Get
    End Property
    Public ReadOnly Property vehMobile() As String
        Get
            Return m_vehMobile
        End Get
    End Property
    Public ReadOnly Property vehTerminalID() As Integer
        Get
            Return m_vehTerminalID
        End Get
    End Property
    Public ReadOnly Property vehEmail() As String
        Get
            Return m_vehEmail
        End Get
    End Property
    Public ReadOnly Property vehScannerID() As String
        Get
            Return m_vehScannerID
        End Get
    End Property
    Public ReadOnly Property vehZonRID() As Integer
        Get
            Return m_vehZonRID
        End Get
    End Property
    Public ReadOnly Property vehBcgRID() As Integer
        Get
            Return m_vehBcgRID
        End Get
    End Property
    Public ReadOnly Property vehEngineType() As DispatchGateEnums.EngineType
        Get
            Return m_vehEngineType
        End Get
    End Property
    Public ReadOnly Property vehDTLogin() As DateTime?
        Get
            Return m_vehDTLogin
        End Get
    End Property
    Public ReadOnly Property vehDTLogout() As DateTime?
        Get
            Return m_vehDTLogout
        End Get
    End Property

    Public Sub New(ByVal dr As DispatcherDS.VehiclesRow)
        With Me
            ' vehRID is read without a null check, so the row must hold a value there; every other
            ' column below is guarded.
            .m_vehRID = dr.vehRID
            If Not dr.IsvehDisplayNameNull Then
                .m_vehDisplayName = dr.vehDisplayName
            End If
            If Not dr.IsvehPasswordNull Then
                .m_vehPassword = dr.vehPassword
            End If
            If Not dr.IsvehDriverNameNull Then
                .m_vehDriverName = dr.vehDriverName
            End If
            If Not dr.IsvehAreaNull Then
                .m_vehArea = dr.vehArea
            End If
            If Not dr.IsvehMobileNull Then
                .m_vehMobile = dr.vehMobile
            End If
            If Not dr.IsvehTerminalIDNull Then
                .m_vehTerminalID = dr.vehTerminalID
            End If
            If Not dr.IsvehEmailNull Then
                .m_vehEmail = dr.vehEmail
            End If
            If Not dr.IsvehScannerIDNull Then
                .m_vehScannerID = dr.vehScannerID
            End If
            If Not dr.IsvehZonRIDNull Then
                .m_vehZonRID = dr.vehZonRID
            End If
            If Not dr.IsvehBcgRIDNull Then
                .m_vehBcgRID = dr.vehBcgRID
            End If
            If Not dr.IsvehEngineTypeNull Then
                ' The stored number is cast straight to the enum without a range check. A number
                ' that no member names keeps its value and later reaches Case Else in
                ' HasDeviceAssigned. A null column leaves the enum at 0.
                .m_vehEngineType = CType(dr.vehEngineType, DispatchGateEnums.EngineType)
            End If
            If Not dr.IsvehDTLoginNull Then
                .m_vehDTLogin = dr.vehDTLogin
            End If
            If Not dr.IsvehDTLogoutNull Then
                .m_vehDTLogout = dr.vehDTLogout
            End If
        End With
    End Sub
    ''' <summary>
    ''' Answers per engine type. None is False and FieldAgent is always True. ScannerII and Scanner
    ''' need a non-blank scanner ID, Email a non-blank email, MessageMedia a non-blank mobile, and
    ''' Navman, Wipath and SmarTrak a terminal ID above 0. For example, a ScannerII vehicle whose
    ''' scanner ID is "   " returns False because the trimmed value is empty, and a Navman vehicle
    ''' with terminal ID 0 also returns False.
    ''' </summary>
    Public ReadOnly Property HasDeviceAssigned() As Boolean
        Get

            Select Case m_vehEngineType
                Case DispatchGateEnums.EngineType.None
                    Return False
                Case DispatchGateEnums.EngineType.FieldAgent
                    Return True
                Case DispatchGateEnums.EngineType.ScannerII
                    If Not String.IsNullOrEmpty(m_vehScannerID.Trim) Then
                        Return True
                    End If
                    Return False
                Case DispatchGateEnums.EngineType.Email
                    If Not String.IsNullOrEmpty(m_vehEmail.Trim) Then
                        Return True
                    End If
                    Return False
                Case DispatchGateEnums.EngineType.Navman, DispatchGateEnums.EngineType.Wipath, DispatchGateEnums.EngineType.SmarTrak
                    If m_vehTerminalID > 0 Then
                        Return True
                    End If
                    Return False
                Case DispatchGateEnums.EngineType.Scanner
                    If Not String.IsNullOrEmpty(m_vehScannerID.Trim) Then
                        Return True
                    End If
                    Return False
                Case DispatchGateEnums.EngineType.MessageMedia
                    If Not String.IsNullOrEmpty(m_vehMobile.Trim) Then
                        Return True
                    End If
                    Return False
                ' Any other engine value, including numbers the enum does not name, counts as
                ' having no device.
                Case Else
                    Return False
            End Select
        End Get
    End Property

End Class
