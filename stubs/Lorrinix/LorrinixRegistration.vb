' Stand-in for the maker's LorrinixRegistration (the program's ICR object). This registration check
' ALWAYS REFUSES: ApplicationIsRegistered is never True, SetRegistrationKey accepts no key, and no
' key, date, setting or stored licence data changes that. No key is made or checked here; the
' program therefore stays unregistered (About dialog, then exit).
Namespace Global.Lorrinix

    Public NotInheritable Class LorrinixRegistration

        Private Const NotAvailable As String = "Registration is not available in this build."

        Public Shared ReadOnly Property Instance As New LorrinixRegistration

        Private Sub New()
        End Sub

        Public ReadOnly Property ErrorMessage As String = NotAvailable

        ''' <summary>Takes the program's set-up values and licence data; none of them is used.</summary>
        Public Sub RegistrationSetup(registrationKey As String, cryptoKey As String, applicationId As String, salt As String, licenceData As Byte())
        End Sub

        Public Sub RegistrationSetup(registrationKey As String, cryptoKey As String, applicationId As String, salt As String)
        End Sub

        Public Function ApplicationIsRegistered() As Boolean
            Return False
        End Function

        ''' <summary>Refuses every key.</summary>
        Public Function SetRegistrationKey(key As String) As Boolean
            Return False
        End Function

        ''' <summary>There is no licence to store.</summary>
        Public Function GetBytes() As Byte()
            Return New Byte() {}
        End Function

        Public ReadOnly Property EditionOptions As Integer = 0
        Public ReadOnly Property IsTimeLimited As Boolean = False
        Public ReadOnly Property DaysRemaining As Integer = 0
        Public ReadOnly Property Caption As String = String.Empty

    End Class

End Namespace
