' Shows a modal message box with one or two buttons and reports which button the user clicked.
' Every overload forwards to the seven-argument Show, which builds a frmInfoBox, shows it modally,
' reads its MessageResult and then disposes it.
Imports System.Windows.Forms
Imports Lorrinix.dispatchGate.DispatchGateEnums

Public NotInheritable Class DispatchGateInfoBox

#Region " Fields "

    Private Shared frm As frmInfoBox

#End Region

#Region " Constructors "

    ''' <summary>
    ''' Private so the class is never instantiated; callers use only the shared Show overloads.
    ''' </summary>
    Private Sub New()
    End Sub

#End Region

#Region " Public Methods "

    Friend Overloads Shared Function Show(ByVal message As String, ByVal messageTitle As String) As DispatchGateDialogResult

        ' Defaults to the information image and ProductTitle caption, with both buttons shown:
        ' Cancel as button 1 and OK as button 2.
        Return Show(message, messageTitle, My.Resources.Resources.information, ProductTitle, "Cancel", "OK", False)

    End Function

    Friend Overloads Shared Function Show(ByVal message As String, ByVal messageTitle As String, _
             ByVal messageImage As Image, ByVal dialogTitle As String, _
             ByVal button1Text As String) As DispatchGateDialogResult

        ' Single-button variant: button 2 gets an empty caption and is hidden.
        Return Show(message, messageTitle, messageImage, dialogTitle, button1Text, String.Empty, True)

    End Function

    Friend Overloads Shared Function Show(ByVal message As String, ByVal messageTitle As String, _
             ByVal messageImage As Image, ByVal dialogTitle As String, _
             ByVal button1Text As String, ByVal button2Text As String) As DispatchGateDialogResult

        Return Show(message, messageTitle, messageImage, dialogTitle, button1Text, button2Text, False)

    End Function

    Friend Overloads Shared Function Show(ByVal message As String, ByVal messageTitle As String, _
             ByVal messageImage As Image, ByVal dialogTitle As String, _
             ByVal button1Text As String, ByVal button2Text As String, ByVal hideButton2 As Boolean) As DispatchGateDialogResult

        frm = New frmInfoBox(message, messageTitle, messageImage, dialogTitle, button1Text, button2Text, hideButton2)

        ' Show the form
        frm.ShowDialog()

        ' Read before Dispose. Closing the window without clicking a button leaves the enum's
        ' default value.
        Show = frm.MessageResult

        frm.Dispose()

    End Function

#End Region

End Class
