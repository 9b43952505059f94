''' <summary>
''' In-memory copy of the options row. Each setter saves its one value to the database immediately,
''' so setting five properties makes five separate update calls. The optUseWarnings and optWarnings*
''' properties only ever come from the row. The Warnings*FieldName strings are never saved.
''' </summary>
Friend Class DispatchGateOptionSettings

    ''' <summary>
    ''' Each backing field is read only by its own getter and written only by its setter or by the
    ''' row constructor, so after construction a field changes only through its property.
    ''' </summary>
    Private m_optShowJRVehicles As Boolean
    Private m_optShowJRTypes As Boolean
    Private m_optJRAutoCost As Boolean

    Private m_optUseFromDDL As Boolean
    Private m_optUseToDDL As Boolean
    Private m_optUsePaymentByDDL As Boolean

    ''' <summary>
    ''' Integer options are stored exactly as given, with no range or sign check in the setter, so a
    ''' value such as -5 is kept in memory and passed to the database unchanged.
    ''' </summary>
    Private m_optClientDetails As Integer
    Private m_optFullAddress As Integer

    Private m_optDispatchTimeEscaln As Boolean
    Private m_optRequiredTimeEscaln As Boolean
    Private m_optShowJobsAlert As Boolean
    ''' <summary>
    ''' Defaults to True, so lead time is still calculated when the row's column is null or the
    ''' parameterless constructor is used. Every other flag defaults to False and every number to 0.
    ''' </summary>
    Private m_optCalcLeadTime As Boolean = True

    Private m_optCalcResponseTime As Boolean
    Private m_optCalcJobResponseTime As Boolean
    Private m_optClientsDetailsToNotes As Boolean

    Private m_optResponseStatus As Integer
    ''' <summary>
    ''' The four warning levels are independent fields with separate setters, and nothing keeps them
    ''' in order; setting optFirstWarning to 30 and then optSecondWarning to 10 is accepted as is
    ''' and makes two separate update calls.
    ''' </summary>
    Private m_optFirstWarning As Integer
    Private m_optSecondWarning As Integer
    Private m_optThirdWarning As Integer
    Private m_optFinalWarning As Integer
    Private m_optSuburbLeadtime As Integer
    Private m_optZoneDetails As Integer
    Private m_optAccNumWarning As Boolean
    Private m_optJobDuration As Integer

    ''' <summary>
    ''' These six values are filled only by the row constructor; the class never maps the Integer
    ''' field codes here to the Warnings*FieldName strings below, which callers must fill
    ''' themselves.
    ''' </summary>
    Private m_optUseWarnings As Boolean
    Private m_optWarningsSearchPrecision As Integer
    Private m_optWarningsExpiryTime As Integer
    Private m_optWarningsTargetField As Integer
    Private m_optWarningsSearchField As Integer
    Private m_optWarningsFromField As Integer

    Private m_optProtectClients As Boolean
    ''' <summary>
    ''' Starting the three names at String.Empty lets callers use string members on them without a
    ''' null check, but the setters accept Nothing and will store it.
    ''' </summary>
    Private m_WarningsTargetFieldName As String = String.Empty
    Private m_WarningsFromFieldName As String = String.Empty
    Private m_WarningsSearchFieldName As String = String.Empty

    Private m_optClientEmailAddress As Integer

    ''' <summary>
    ''' The setters pass their own property name as the settings key, so if a property is renamed
    ''' without changing its string, updates keep going to the old key.
    ''' </summary>
    Public Property optShowJRVehicles() As Boolean
        Get
            Return m_optShowJRVehicles
        End Get
        Set(ByVal Value As Boolean)
            m_optShowJRVehicles = Value
            ' The field is assigned before the save call. If the save throws, this object already
            ' holds the new value even though the database may not. Every saving setter below
            ' follows this same order.
            DataManager.Instance.UpdateOptionsDatabaseSettings("optShowJRVehicles", Value)
        End Set
    End Property

    ''' <summary>
    ''' Like every saving setter, this one runs the update even when the new value equals the
    ''' current one, so assigning True twice makes two database calls.
    ''' </summary>
    Public Property optShowJRTypes() As Boolean
        Get
            Return m_optShowJRTypes
        End Get
        Set(ByVal Value As Boolean)
            m_optShowJRTypes = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optShowJRTypes", Value)
        End Set
    End Property

    ''' <summary>
    ''' The getter only returns the field and never reads the database, so a change made in the
    ''' database after construction is not visible here.
    ''' </summary>
    Public Property optJRAutoCost() As Boolean
        Get
            Return m_optJRAutoCost
        End Get
        Set(ByVal Value As Boolean)
            m_optJRAutoCost = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optJRAutoCost", Value)
        End Set
    End Property

    ''' <summary>
    ''' optUseFromDDL, optUseToDDL and optUsePaymentByDDL are saved one at a time; if the second of
    ''' three assignments throws, the first is already saved and the third never runs.
    ''' </summary>
    Public Property optUseFromDDL() As Boolean
        Get
            Return m_optUseFromDDL
        End Get
        Set(ByVal Value As Boolean)
            m_optUseFromDDL = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optUseFromDDL", Value)
        End Set
    End Property

    Public Property optUseToDDL() As Boolean
        Get
            Return m_optUseToDDL
        End Get
        Set(ByVal Value As Boolean)
            m_optUseToDDL = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optUseToDDL", Value)
        End Set
    End Property

    Public Property optUsePaymentByDDL() As Boolean
        Get
            Return m_optUsePaymentByDDL
        End Get
        Set(ByVal Value As Boolean)
            m_optUsePaymentByDDL = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optUsePaymentByDDL", Value)
        End Set
    End Property

    ''' <summary>
    ''' The same update method takes a Boolean here and an Integer here, so it accepts both kinds of
    ''' value under the same string key form.
    ''' </summary>
    Public Property optClientDetails() As Integer
        Get
            Return m_optClientDetails
        End Get
        Set(ByVal Value As Integer)
            m_optClientDetails = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optClientDetails", Value)
        End Set
    End Property

    Public Property optFullAddress() As Integer
        Get
            Return m_optFullAddress
        End Get
        Set(ByVal Value As Integer)
            m_optFullAddress = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optFullAddress", Value)
        End Set
    End Property

    Public Property optDispatchTimeEscaln() As Boolean
        Get
            Return m_optDispatchTimeEscaln
        End Get
        Set(ByVal Value As Boolean)
            m_optDispatchTimeEscaln = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optDispatchTimeEscaln", Value)
        End Set
    End Property

    Public Property optRequiredTimeEscaln() As Boolean
        Get
            Return m_optRequiredTimeEscaln
        End Get
        Set(ByVal Value As Boolean)
            m_optRequiredTimeEscaln = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optRequiredTimeEscaln", Value)
        End Set
    End Property

    Public Property optShowJobsAlert() As Boolean
        Get
            Return m_optShowJobsAlert
        End Get
        Set(ByVal Value As Boolean)
            m_optShowJobsAlert = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optShowJobsAlert", Value)
        End Set
    End Property

    ''' <summary>
    ''' A caller that sets this to False both changes the field and saves it, but an instance made
    ''' with the parameterless constructor reports True without ever having written that value.
    ''' </summary>
    Public Property optCalcLeadTime() As Boolean
        Get
            Return m_optCalcLeadTime
        End Get
        Set(ByVal Value As Boolean)
            m_optCalcLeadTime = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optCalcLeadTime", Value)
        End Set
    End Property

    Public Property optCalcResponseTime() As Boolean
        Get
            Return m_optCalcResponseTime
        End Get
        Set(ByVal Value As Boolean)
            m_optCalcResponseTime = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optCalcResponseTime", Value)
        End Set
    End Property

    Public Property optCalcJobResponseTime() As Boolean
        Get
            Return m_optCalcJobResponseTime
        End Get
        Set(ByVal Value As Boolean)
            m_optCalcJobResponseTime = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optCalcJobResponseTime", Value)
        End Set
    End Property

    Public Property optClientsDetailsToNotes() As Boolean
        Get
            Return m_optClientsDetailsToNotes
        End Get
        Set(ByVal Value As Boolean)
            m_optClientsDetailsToNotes = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optClientsDetailsToNotes", Value)
        End Set
    End Property


    ''' <summary>
    ''' optResponseStatus is kept as a plain Integer code; this class gives the numbers no meaning
    ''' and saves whatever is assigned.
    ''' </summary>
    Public Property optResponseStatus() As Integer
        Get
            Return m_optResponseStatus
        End Get
        Set(ByVal Value As Integer)
            m_optResponseStatus = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optResponseStatus", Value)
        End Set
    End Property

    Public Property optFirstWarning() As Integer
        Get
            Return m_optFirstWarning
        End Get
        Set(ByVal Value As Integer)
            m_optFirstWarning = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optFirstWarning", Value)
        End Set
    End Property

    Public Property optSecondWarning() As Integer
        Get
            Return m_optSecondWarning
        End Get
        Set(ByVal Value As Integer)
            m_optSecondWarning = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optSecondWarning", Value)
        End Set
    End Property

    Public Property optThirdWarning() As Integer
        Get
            Return m_optThirdWarning
        End Get
        Set(ByVal Value As Integer)
            m_optThirdWarning = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optThirdWarning", Value)
        End Set
    End Property

    Public Property optFinalWarning() As Integer
        Get
            Return m_optFinalWarning
        End Get
        Set(ByVal Value As Integer)
            m_optFinalWarning = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optFinalWarning", Value)
        End Set
    End Property

    ''' <summary>
    ''' optSuburbLeadtime is separate from optCalcLeadTime; changing one neither reads nor changes
    ''' the other.
    ''' </summary>
    Public Property optSuburbLeadtime() As Integer
        Get
            Return m_optSuburbLeadtime
        End Get
        Set(ByVal Value As Integer)
            m_optSuburbLeadtime = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optSuburbLeadtime", Value)
        End Set
    End Property

    Public Property optZoneDetails() As Integer
        Get
            Return m_optZoneDetails
        End Get
        Set(ByVal Value As Integer)
            m_optZoneDetails = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optZoneDetails", Value)
        End Set
    End Property

    ''' <summary>
    ''' A Boolean among the Integer warning values, loaded and saved the same way as the other
    ''' flags.
    ''' </summary>
    Public Property optAccNumWarning() As Boolean
        Get
            Return m_optAccNumWarning
        End Get
        Set(ByVal Value As Boolean)
            m_optAccNumWarning = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optAccNumWarning", Value)
        End Set
    End Property

    ''' <summary>
    ''' optJobDuration is stored and saved as an Integer with no unit conversion in this class.
    ''' </summary>
    Public Property optJobDuration() As Integer
        Get
            Return m_optJobDuration
        End Get
        Set(ByVal Value As Integer)
            m_optJobDuration = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optJobDuration", Value)
        End Set
    End Property
    ''' <summary>
    ''' No setter. The value changes only by building a new instance from a fresh options row.
    ''' </summary>
    Public ReadOnly Property optUseWarnings() As Boolean
        Get
            Return m_optUseWarnings
        End Get
    End Property

    ''' <summary>
    ''' Read-only like optUseWarnings, so any change in the database reaches callers only through a
    ''' new instance built from a fresh row.
    ''' </summary>
    Public ReadOnly Property optWarningsSearchPrecision() As Integer
        Get
            Return m_optWarningsSearchPrecision
        End Get
    End Property

    Public ReadOnly Property optWarningsExpiryTime() As Integer
        Get
            Return m_optWarningsExpiryTime
        End Get
    End Property

    Public ReadOnly Property optWarningsTargetField() As Integer
        Get
            Return m_optWarningsTargetField
        End Get
    End Property

    Public ReadOnly Property optWarningsSearchField() As Integer
        Get
            Return m_optWarningsSearchField
        End Get
    End Property

    Public ReadOnly Property optWarningsFromField() As Integer
        Get
            Return m_optWarningsFromField
        End Get
    End Property

    ''' <summary>
    ''' optProtectClients follows the same store-then-save order as the flags above it.
    ''' </summary>
    Public Property optProtectClients() As Boolean
        Get
            Return m_optProtectClients
        End Get
        Set(ByVal Value As Boolean)
            m_optProtectClients = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optProtectClients", Value)
        End Set
    End Property

    ''' <summary>
    ''' Not read from the row and not saved. It stays String.Empty until a caller assigns it.
    ''' </summary>
    Public Property WarningsTargetFieldName() As String
        Get
            Return m_WarningsTargetFieldName
        End Get
        Set(ByVal Value As String)
            ' The value is stored as given, with no trimming, no check and no database call, so it
            ' is lost when the instance is discarded.
            m_WarningsTargetFieldName = Value
        End Set
    End Property

    Public Property WarningsFromFieldName() As String
        Get
            Return m_WarningsFromFieldName
        End Get
        Set(ByVal Value As String)
            m_WarningsFromFieldName = Value
        End Set
    End Property

    Public Property WarningsSearchFieldName() As String
        Get
            Return m_WarningsSearchFieldName
        End Get
        Set(ByVal Value As String)
            m_WarningsSearchFieldName = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored and saved as an Integer like the other numeric options; the setter performs no
    ''' conversion.
    ''' </summary>
    Public Property optClientEmailAddress() As Integer
        Get
            Return m_optClientEmailAddress
        End Get
        Set(ByVal Value As Integer)
            m_optClientEmailAddress = Value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optClientEmailAddress", Value)
        End Set
    End Property

    ''' <summary>
    ''' Lists every public instance property through reflection, so a property added later appears
    ''' without changes here. GetProperties does not promise any particular order.
    ''' </summary>
    Public Overrides Function ToString() As String
        ' The builder is declared before Try so that the Catch and Finally blocks and the final
        ' Return can still use it after an exception.
        Dim result As New Text.StringBuilder
        Try
            ' Produces vbCrLf & " Option Settings" & vbCrLf. The leading break and space are
            ' removed by the Trim at the end.
            result.AppendFormat("{0} Option Settings{0}", vbCrLf)
            ' A rule of 48 dots.
            result.AppendFormat("{0}{1}", New String(".", 48), vbCrLf)
            ' Type.GetProperties with no arguments returns public properties, so the read-only
            ' lock ids and the unsaved Warnings*FieldName strings are listed too; for example, a
            ' default instance prints "optCalcLeadTime : True" and "NoneBroadcastLockId : 1".
            For Each p As System.Reflection.PropertyInfo In Me.GetType.GetProperties
                ' Getters only read fields, so printing never triggers a database update. A
                ' property holding Nothing prints as empty after the colon.
                result.AppendFormat("{0} : {1}", p.Name, p.GetValue(Me, Nothing))
                ' AppendLine adds Environment.NewLine, so each property sits on its own line
                ' between the two dotted rules.
                result.AppendLine()
            Next
        Catch ex As Exception
            ' Lines written before the failure are kept.
            result.Append("An error occurred printing out class")
        Finally
            ' Finally guarantees the closing rule is written, even after an error.
            result.AppendFormat("{0}{1}", New String(".", 48), vbCrLf)
        End Try
        ' Trim also removes the trailing vbCrLf after the closing rule, so the text ends with the
        ' 48 dots and begins with "Option Settings".
        Return result.ToString.Trim
    End Function

    ''' <summary>
    ''' Declared next to its property instead of with the other fields; it defaults to False and is
    ''' loaded and saved the same way as the rest.
    ''' </summary>
    Private m_optUseDispatchCentre As Boolean
    Public Property optUseDispatchCentre() As Boolean
        Get
            Return m_optUseDispatchCentre
        End Get
        Set(ByVal value As Boolean)
            m_optUseDispatchCentre = value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optUseDispatchCentre", value)
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False when the column is null or the parameterless constructor is used, and it
    ''' is saved under the key "optRequireUserLogin".
    ''' </summary>
    Private m_optRequireUserLogin As Boolean
    Public Property optRequireUserLogin() As Boolean
        Get
            Return m_optRequireUserLogin
        End Get
        Set(ByVal value As Boolean)
            m_optRequireUserLogin = value
            DataManager.Instance.UpdateOptionsDatabaseSettings("optRequireUserLogin", value)
        End Set
    End Property

    ''' <summary>
    ''' Always 1: there is no setter and neither constructor assigns it.
    ''' </summary>
    Private m_NoneBroadcastLockId As Integer = 1 '--None Broadcast State
    ''' <summary>
    ''' Because GetProperties lists it, ToString shows this value even though nothing can change it.
    ''' </summary>
    Public ReadOnly Property NoneBroadcastLockId() As Integer
        Get
            Return m_NoneBroadcastLockId
        End Get
    End Property

    ''' <summary>
    ''' Always 1: there is no setter and neither constructor assigns it.
    ''' </summary>
    Private m_DispatchCentreLockId As Integer = 1 '--None Dispatch Centre State
    ''' <summary>
    ''' Like NoneBroadcastLockId, it returns the initializer value of 1 on every call.
    ''' </summary>
    Public ReadOnly Property DispatchCentreLockId() As Integer
        Get
            Return m_DispatchCentreLockId
        End Get
    End Property

    ''' <summary>
    ''' Typed DataRow accessors throw StrongTypingException on a null column, so each column is
    ''' checked before it is read. A null column leaves the field at its declared default. Fields
    ''' are assigned directly instead of through the properties, so loading writes nothing back to
    ''' the database.
    ''' </summary>
    Public Sub New(ByVal dr As DispatcherDS.OptionsRow)
        ' With Me gives short access to the private fields; each column is handled on its own, so
        ' a row with optFirstWarning 15 and optSecondWarning null gives 15 and 0. Passing Nothing
        ' for dr throws NullReferenceException on the first Is...Null call.
        With Me
            ' Each Is...Null test comes before its typed read; reversing the two would throw on a
            ' null column instead of keeping the default.
            If Not (dr.IsoptAccNumWarningNull) Then
                .m_optAccNumWarning = dr.optAccNumWarning
            End If
            If Not (dr.IsoptCalcJobResponseTimeNull) Then
                .m_optCalcJobResponseTime = dr.optCalcJobResponseTime
            End If
            If Not (dr.IsoptCalcLeadTimeNull) Then
                ' A null column keeps the True default.
                .m_optCalcLeadTime = dr.optCalcLeadTime
            End If
            If Not (dr.IsoptCalcResponseTimeNull) Then
                .m_optCalcResponseTime = dr.optCalcResponseTime
            End If
            If Not (dr.IsoptClientDetailsNull) Then
                .m_optClientDetails = dr.optClientDetails
            End If
            If Not (dr.IsoptClientsDetailsToNotesNull) Then
                .m_optClientsDetailsToNotes = dr.optClientsDetailsToNotes
            End If
            If Not (dr.IsoptDispatchTimeEscalnNull) Then
                .m_optDispatchTimeEscaln = dr.optDispatchTimeEscaln
            End If
            ' Warning levels are copied as stored, with no check that they rise from first to
            ' final.
            If Not (dr.IsoptFinalWarningNull) Then
                .m_optFinalWarning = dr.optFinalWarning
            End If
            If Not (dr.IsoptFirstWarningNull) Then
                .m_optFirstWarning = dr.optFirstWarning
            End If
            If Not (dr.IsoptFullAddressNull) Then
                .m_optFullAddress = dr.optFullAddress
            End If
            If Not (dr.IsoptJobDurationNull) Then
                .m_optJobDuration = dr.optJobDuration
            End If
            If Not (dr.IsoptJRAutoCostNull) Then
                .m_optJRAutoCost = dr.optJRAutoCost
            End If
            If Not (dr.IsoptProtectClientsNull) Then
                .m_optProtectClients = dr.optProtectClients
            End If
            If Not (dr.IsoptRequiredTimeEscalnNull) Then
                .m_optRequiredTimeEscaln = dr.optRequiredTimeEscaln
            End If
            If Not (dr.IsoptResponseStatusNull) Then
                .m_optResponseStatus = dr.optResponseStatus
            End If
            If Not (dr.IsoptSecondWarningNull) Then
                .m_optSecondWarning = dr.optSecondWarning
            End If
            If Not (dr.IsoptShowJobsAlertNull) Then
                .m_optShowJobsAlert = dr.optShowJobsAlert
            End If
            If Not (dr.IsoptShowJRTypesNull) Then
                .m_optShowJRTypes = dr.optShowJRTypes
            End If
            If Not (dr.IsoptShowJRVehiclesNull) Then
                .m_optShowJRVehicles = dr.optShowJRVehicles
            End If
            If Not (dr.IsoptShowJRVehiclesNull) Then
                .m_optShowJRVehicles = dr.optShowJRVehicles
            End If
            If Not (dr.IsoptSuburbLeadtimeNull) Then
                .m_optSuburbLeadtime = dr.optSuburbLeadtime
            End If
            If Not (dr.IsoptThirdWarningNull) Then
                .m_optThirdWarning = dr.optThirdWarning
            End If
            If Not (dr.IsoptUseFromDDLNull) Then
                .m_optUseFromDDL = dr.optUseFromDDL
            End If
            If Not (dr.IsoptUsePaymentByDDLNull) Then
                .m_optUsePaymentByDDL = dr.optUsePaymentByDDL
            End If
            If Not (dr.IsoptUseToDDLNull) Then
                .m_optUseToDDL = dr.optUseToDDL
            End If
            ' This block and the five after it are the only places that set the warning values,
            ' because those properties have no setters.
            If Not (dr.IsoptUseWarningsNull) Then
                .m_optUseWarnings = dr.optUseWarnings
            End If
            If Not (dr.IsoptWarningsExpiryTimeNull) Then
                .m_optWarningsExpiryTime = dr.optWarningsExpiryTime
            End If
            If Not (dr.IsoptWarningsFromFieldNull) Then
                .m_optWarningsFromField = dr.optWarningsFromField
            End If
            If Not (dr.IsoptWarningsSearchFieldNull) Then
                .m_optWarningsSearchField = dr.optWarningsSearchField
            End If
            If Not (dr.IsoptWarningsSearchPrecisionNull) Then
                .m_optWarningsSearchPrecision = dr.optWarningsSearchPrecision
            End If
            If Not (dr.IsoptWarningsTargetFieldNull) Then
                .m_optWarningsTargetField = dr.optWarningsTargetField
            End If
            If Not (dr.IsoptZoneDetailsNull) Then
                .m_optZoneDetails = dr.optZoneDetails
            End If
            ' optClientEmailAddress, optUseDispatchCentre and optRequireUserLogin follow the same
            ' null check, so a row from a table that has these columns but leaves them empty gives
            ' 0, False and False.
            If Not (dr.IsoptClientEmailAddressNull) Then
                .m_optClientEmailAddress = dr.optClientEmailAddress
            End If
            If Not (dr.IsoptUseDispatchCentreNull) Then
                .m_optUseDispatchCentre = dr.optUseDispatchCentre
            End If
            If Not (dr.IsoptRequireUserLoginNull) Then
                .m_optRequireUserLogin = dr.optRequireUserLogin
            End If
        End With
    End Sub

    ''' <summary>
    ''' Every field keeps its declared default, and nothing is read from or written to the database.
    ''' </summary>
    Public Sub New()
        ' MyBase.New runs the Object constructor, and then the field initializers give
        ' optCalcLeadTime True, both lock ids 1 and the three names String.Empty.
        MyBase.New()
    End Sub

End Class
