Imports System.Reflection
Imports Lorrinix.dispatchGate.DispatchGateEnums

''' <summary>
'''   Form used for getting single input from operator.
''' </summary>
Public Class frmInputBox

#Region " Fields "

    Private m_InputResult As DispatchGateInputDialogResult
    Private m_AllowNumericOnly As Boolean
    Private setLocation As Point

#End Region

#Region " Properties "

    Public ReadOnly Property InputResult() As DispatchGateInputDialogResult
        Get
            Return m_InputResult
        End Get
    End Property

#End Region

#Region " Constructors "

    Private Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' title and titleImage head the group box (no image keeps the designer's), dialogTitle is the
    ''' window caption (empty keeps the designer's), and an xPos or yPos below 0 keeps the
    ''' designer's CenterParent placement. Until OK is clicked the result reads Cancel.
    ''' </summary>
    Public Sub New(ByVal prompt As String, ByVal title As String, ByVal titleImage As Image, ByVal defaultResponse As String, ByVal dialogTitle As String, ByVal usePasswordMask As Boolean, ByVal numericOnly As Boolean, ByVal xPos As Integer, ByVal yPos As Integer)
        Me.New()
        m_InputResult = New DispatchGateInputDialogResult
        m_InputResult.DialogResult = DispatchGateDialogResult.Cancel
        lblPrompt.Text = prompt
        grpInputBox.Text = title
        If titleImage IsNot Nothing Then grpInputBox.Image = titleImage
        If Not String.IsNullOrEmpty(dialogTitle) Then Me.Text = dialogTitle
        txtResponse.Text = defaultResponse
        If usePasswordMask Then txtResponse.PasswordChar = "*"c
        m_AllowNumericOnly = numericOnly
        If xPos >= 0 AndAlso yPos >= 0 Then
            setLocation = New Point(xPos, yPos)
            Me.StartPosition = FormStartPosition.Manual
        End If
    End Sub

#End Region

#Region " Control Event Methods "

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        With m_InputResult
            ' The response is trimmed. btnOK has no DialogResult, so Close is needed to end the
            ' dialog.
            .Response = txtResponse.Text.Trim
            .DialogResult = DispatchGateDialogResult.OK
        End With
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        With m_InputResult
            ' btnCancel has DialogResult Cancel and is the CancelButton, so the form closes
            ' without calling Close. Escape also ends here.
            .Response = String.Empty
            .DialogResult = DispatchGateDialogResult.Cancel
        End With
    End Sub

    Private Sub frmXtraInputBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Puts focus on the text box so the operator can type at once.
        txtResponse.Select()
        ' An empty point means no position was given, so the designer's CenterParent placement is
        ' kept.
        If Not setLocation.IsEmpty Then Me.Location = setLocation
    End Sub

    Private Sub lblPrompt_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPrompt.SizeChanged
        Try
            Dim lblPrompt As Label

            lblPrompt = DirectCast(sender, Label)

            ' Matches lblPrompt's MinimumSize height. The label auto-sizes within a 246 px width,
            ' so it only grows when the prompt wraps. For example, 52 px adds 15 px to the panel.
            Dim originalHeight As Integer = 37
            Static appliedGrowth As Integer = 0

            Dim growth As Integer = Math.Max(0, lblPrompt.Height - originalHeight)
            If growth <> appliedGrowth Then
                pnlInput.Height += (growth - appliedGrowth)
                appliedGrowth = growth
            End If

        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    Private Sub txtResponse_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtResponse.KeyPress

        ' Check if the entry is restricted to numbers only.
        If m_AllowNumericOnly Then

            ' If the character entered is not a number, and is not a control
            ' character (such as backspace:ASCII 8) ignore the entry.
            If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                With e
                    .Handled = True
                End With
            End If

        End If
    End Sub

#End Region

End Class
