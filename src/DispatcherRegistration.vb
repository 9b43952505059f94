Imports System.Reflection

Module DispatcherRegistration

    Friend Const DG_PASS_KEY As String = "<PASS_KEY>"
    Friend Const DG_LIC_FILE_ID As String = "<LICENCE_FILE_ID>"

    'Application ID is used for the initial registration with online products or where a 1 time registration key is used
    Friend Const DG_APPLICATION_ID As String = "dispatchGate"
    'If we were online then we would also use an application token wich would only change if the registration key genertion behaviour changed
    Friend Const DG_TOKEN As String = "<APPLICATION_TOKEN>"

    Friend ICR As LorrinixRegistration = LorrinixRegistration.Instance

    Private m_RegistrationCaption As String = String.Empty
    Friend ReadOnly Property RegistrationCaption As String
        Get
            Return m_RegistrationCaption
        End Get
    End Property

    Friend Sub EnterRegistration(registrationKey As String)
        LogMessage("New registration serial key entered [{1}] ({0})", MethodBase.GetCurrentMethod().Name.ToString(), registrationKey)
        ' A null or empty key does nothing, and the edition and caption are not refreshed.
        If Not String.IsNullOrEmpty(registrationKey) Then
            Dim bResult As Boolean = ICR.SetRegistrationKey(registrationKey)
            If Not bResult Then
                LogMessage(LogSeverity.Critical, "Set registration key failed : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), ICR.ErrorMessage)
                MessageBox.Show("Registration has failed" & ICU.NewLine(2) & ICR.ErrorMessage, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                'just show a success message
                MessageBox.Show("You have sucessfuly registered this software", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Licence data is stored only after the registration object accepted the key.
                DataManager.Instance.SetLicenceData(ICR.GetBytes)
            End If
            ' This runs whether or not the key was accepted, so a rejected key with no earlier
            ' registration leads to the about dialog and then the exit.
            SetEditionAndCaption()
        End If
    End Sub

    Friend Sub SetEditionAndCaption()
        Try
            Dim bShowAboutAndQuit As Boolean = False
            If ICR.ApplicationIsRegistered Then
                ' Values below 1000 are replaced by 2000, so they always map to family 2 with
                ' edition 0.
                Dim iEditionKey As Integer = ICR.EditionOptions
                Dim iFamily As Integer
                Dim iEdition As Integer

                LogMessage("Registration edition options {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), ICR.EditionOptions)
                If ICR.IsTimeLimited Then
                    LogMessage("Registration days remaining {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), ICR.DaysRemaining)
                End If

                'in old school registration this was just null/blank or numeric for legacy software we will now have the following
                'none registered      = 0 / null
                'dispatchGate.NET    v1 - 10000 or  01000 - the premium edition
                'Printserver.NET     v1 - 20000 or  02000 - the premium edition
                'Checksystem         v1 - 30000 or  03000 - the premium edition

                'legacy printserver versions were - 2000 this is now standarised to 02000 
                '2000 = PRINTserver.NET professional Edition key / serial entered

                'legacy PrintManager key 1000 = Starndard Edition enterprise
                'PrintManager did not come in enterprise and lite - so only in case we are asked enterprise here is how we will make it up :  set to enterprise

                'edition can be 10(00) as in dispatchGate V1 NEW STANARDISED from June 2012
                'or                 9(00) standard limited to 30 jobs
                '                   3(00) locked untill date
                '                   2(00) premium
                If ICR.EditionOptions < 1000 Then
                    'new registraiton issued from June 2012 which if not type 9000 will come back as : 
                    'doesnt have family info so assume the legacy  2k family here

                    iEditionKey = 2000
                    'leagcy 9000 which is the EU free trial version comes back from ICR as Standard
                End If
                ' Subtracting the remainder first makes the division exact, so the Double result
                ' converts to Integer without rounding. For example, 2300 gives edition 300 and
                ' family 2, and 9000 gives edition 0 and family 9.
                iEdition = iEditionKey Mod 1000
                iFamily = (iEditionKey - iEdition) / 1000
                ' This is the default caption. Families 9, 2 and 3 overwrite it, and an unknown
                ' family keeps it.
                m_RegistrationCaption = String.Format("{0} {1}", ProductTitle, ICR.Caption).Trim

                Select Case iFamily
                    Case 9
                        ' Only families 9, 2 and 3 set the trial flag, so any other family leaves
                        ' its previous value.
                        IsSpecialTrialMode = True
                        m_RegistrationCaption = String.Format("{0} - Special Trial 30 Job limit {1}", ProductTitle, ICR.Caption).Trim
                    Case 2, 3
                        IsSpecialTrialMode = False
                        m_RegistrationCaption = String.Format("{0} {1}", ProductTitle, ICR.Caption).Trim
                    Case Else
                        LogMessage("The registration key entered is not for {1} Dispatcher ({0})", MethodBase.GetCurrentMethod().Name.ToString(), ProductFamily)
                        MessageBox.Show("The registration key entered is not for " & ProductFamily & " Dispatcher, please enter a Dispatcher key.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        bShowAboutAndQuit = True
                End Select
                LogMessage("{1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), RegistrationCaption)
            Else
                bShowAboutAndQuit = True
            End If
            ' A key from another family leaves the product registered, so the dialog closes and
            ' the application keeps running. Only a state that is still unregistered after the
            ' dialog ends the process.
            If bShowAboutAndQuit Then
                frmAbout.ShowDialog()
                If Not ICR.ApplicationIsRegistered Then
                    LogMessage("Valid registration was not entered application exiting ({0})", MethodBase.GetCurrentMethod().Name.ToString())
                    If Not String.IsNullOrEmpty(ICR.ErrorMessage) Then
                        LogMessage("Registration error : {1} ({0})", MethodBase.GetCurrentMethod().Name.ToString(), ICR.ErrorMessage)
                    End If
                    ' The log break is written before End, because End stops the process at once
                    ' and nothing after it runs.
                    LogMessage("", LogSeverity.LineBreak)
                    End
                End If
            End If
        Catch ex As ApplicationException
            LogMessage("Application Error " & Err.Number & " : " & Err.Description & " (" & MethodBase.GetCurrentMethod().Name.ToString() & ")", LogSeverity.Critical)
        End Try

    End Sub

End Module
