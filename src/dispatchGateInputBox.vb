' Shows a modal input dialog and returns the user's text together with how the dialog was closed.
' Every shorter Show overload forwards to the nine-argument Show and fills in defaults: no image,
' empty default response and dialog title, no password mask, no numeric-only restriction, and -1
' for both positions. That overload builds a frmInputBox, blocks on ShowDialog, takes its
' InputResult and disposes the form before returning the result.
#Region " Imports "

Imports Lorrinix.Common

#End Region

#Region " Enum "

#End Region

Public Class DispatchGateInputDialogResult
    ''' <summary>
    ''' Starts as an empty string, so a result whose Response was never set reads as empty rather
    ''' than Nothing.
    ''' </summary>
    Private m_Response As String = String.Empty
    ''' <summary>
    ''' Has no initializer, so until set it holds the enum's zero value.
    ''' </summary>
    Private m_DialogResult As DispatchGateEnums.DispatchGateDialogResult

    ''' <summary>
    ''' Friend, so only code in this assembly can read or set the response, even though the class
    ''' itself is public.
    ''' </summary>
    Friend Property Response() As String
        Get
            Return m_Response
        End Get
        Set(ByVal value As String)
            m_Response = value
        End Set
    End Property

    Friend Property DialogResult() As DispatchGateEnums.DispatchGateDialogResult
        Get
            Return m_DialogResult
        End Get
        Set(ByVal value As DispatchGateEnums.DispatchGateDialogResult)
            m_DialogResult = value
        End Set
    End Property
End Class

Public NotInheritable Class DispatchGateInputBox

    ''' <summary>
    ''' Shared by all calls and replaced on each one, so it only ever refers to the form from the
    ''' latest Show.
    ''' </summary>
    Private Shared frm As frmInputBox

    ''' <summary>
    ''' Private so the class is used only through its shared Show overloads.
    ''' </summary>
    Private Sub New()
        'This class cannot be instantiated
    End Sub

    Public Shared Function Show(ByVal prompt As String) As DispatchGateInputDialogResult
        Return Show(prompt, "", CType(Nothing, Image), "", "", False, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String) As DispatchGateInputDialogResult
        Return Show(prompt, title, CType(Nothing, Image), "", "", False, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal usePasswordMask As Boolean) As DispatchGateInputDialogResult
        Return Show(prompt, title, CType(Nothing, Image), "", "", usePasswordMask, False, -1, -1)
    End Function

    ''' <summary>
    ''' Same parameter count as the usePasswordMask overload above; the compiler picks between them
    ''' by the type of the third argument.
    ''' </summary>
    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String) As DispatchGateInputDialogResult
        Return Show(prompt, title, CType(Nothing, Image), defaultResponse, "", False, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String, ByVal usePasswordMask As Boolean) As DispatchGateInputDialogResult
        Return Show(prompt, title, CType(Nothing, Image), defaultResponse, "", usePasswordMask, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String, ByVal dialogTitle As String) As DispatchGateInputDialogResult
        Return Show(prompt, title, CType(Nothing, Image), defaultResponse, dialogTitle, False, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String, ByVal dialogTitle As String, ByVal usePasswordMask As Boolean) As DispatchGateInputDialogResult
        Return Show(prompt, title, CType(Nothing, Image), defaultResponse, dialogTitle, usePasswordMask, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal titleImage As Image) As DispatchGateInputDialogResult
        Return Show(prompt, title, titleImage, "", "", False, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal titleImage As Image, ByVal usePasswordMask As Boolean) As DispatchGateInputDialogResult
        Return Show(prompt, title, titleImage, "", "", usePasswordMask, False, -1, -1)
    End Function

    ''' <summary>
    ''' Here defaultResponse comes before titleImage, while the full overload expects the reverse;
    ''' the arguments are swapped when forwarded.
    ''' </summary>
    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String, ByVal titleImage As Image) As DispatchGateInputDialogResult
        Return Show(prompt, title, titleImage, defaultResponse, "", False, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal titleImage As Image, ByVal dialogTitle As String, ByVal usePasswordMask As Boolean) As DispatchGateInputDialogResult
        Return Show(prompt, title, titleImage, "", dialogTitle, usePasswordMask, False, -1, -1)
    End Function

    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String, ByVal titleImage As Image, ByVal dialogTitle As String) As DispatchGateInputDialogResult
        Return Show(prompt, title, titleImage, defaultResponse, dialogTitle, False, False, -1, -1)
    End Function

    ''' <summary>
    ''' The only shorter overload that passes numericOnly, and it always turns the password mask
    ''' off.
    ''' </summary>
    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String, ByVal titleImage As Image, ByVal dialogTitle As String, ByVal numericOnly As Boolean) As DispatchGateInputDialogResult
        Return Show(prompt, title, titleImage, defaultResponse, dialogTitle, False, numericOnly, -1, -1)
    End Function

    ''' <summary>
    ''' Every shorter overload passes -1 for both XPos and YPos; frmInputBox decides what those
    ''' values mean.
    ''' </summary>
    Public Shared Function Show(ByVal prompt As String, ByVal title As String, ByVal titleImage As Image, ByVal defaultResponse As String, ByVal dialogTitle As String, ByVal usePasswordMask As Boolean, ByVal numericOnly As Boolean, ByVal XPos As Integer, ByVal YPos As Integer) As DispatchGateInputDialogResult
        frm = New frmInputBox(prompt, title, titleImage, defaultResponse, dialogTitle, usePasswordMask, numericOnly, XPos, YPos)
        frm.ShowDialog()
        ' The result is taken before Dispose so it is read from the form while the form is still
        ' alive.
        Dim result As DispatchGateInputDialogResult = frm.InputResult
        ' A form shown with ShowDialog is not disposed when it closes, so without this each call
        ' would keep a hidden form's resources.
        frm.Dispose()
        Return result
    End Function

End Class
