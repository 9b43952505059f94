Imports System.Reflection
Imports Lorrinix.dispatchGate.DispatchGateEnums

''' <summary>
''' Modal message box that reports which of its two buttons was pressed through MessageResult, not
''' through the form's DialogResult.
''' </summary>
Public Class frmInfoBox

#Region " Fields "

    ''' <summary>
    ''' Keeps its default value if the form closes without either button's Click handler running.
    ''' </summary>
    Private m_MessageResult As DispatchGateDialogResult

#End Region

#Region " Properties "

    Friend ReadOnly Property MessageResult() As DispatchGateDialogResult
        Get
            Return m_MessageResult
        End Get
    End Property

#End Region

#Region " Constructors "

    Public Sub New(ByVal message As String, ByVal messageTitle As String, ByVal messageImage As Image, ByVal dialogTitle As String, ByVal button1Text As String, ByVal button2Text As String, ByVal hideButton2 As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LogMessage("Loading info message box ({0})", "frmInfoBox_New")

        ' Set the title of the form.
        Me.Text = dialogTitle

        ' Set the message text.
        grpInfoBox.Text = messageTitle
        grpInfoBox.Image = messageImage
        lblMessage.Text = message

        btnOne.Text = button1Text
        btnTwo.Text = button2Text
        btnTwo.Visible = Not hideButton2

        ' Must run after lblMessage.Text is set, because it measures the label's current text.
        Call AutoAdjustMessageLabelWidth()

    End Sub

#End Region

#Region " Private Methods "

    Private Sub AutoAdjustMessageLabelWidth()

        ' The width of the label varies depending on the size of the container.
        ' To properly adjust the height of the label, the width needs to be calculated.

        Dim textHeight As Integer
        ' After the loop this holds the last line's size, and its height is used for every line.
        Dim objSize As SizeF

        ' Create a temporary graphics instance to calculate the text height.
        Using g As Graphics = Me.CreateGraphics()

            ' Get the width of any areas taken up without text.
            Dim allowableWidth As Integer = grpInfoBox.Width - grpInfoBox.Padding.Left - grpInfoBox.Padding.Right - grpInfoBox.Margin.Left - grpInfoBox.Margin.Left

            ' Calculate the height of the text based on the width.
            ' If the text contains multiple line breaks, split the text.
            Dim messageLines() As String = lblMessage.Text.Split(vbCr)

            ' Starts at -1 because the designer height already fits one line. For example, two
            ' short lines give -1 + 1 + 1 = 1 extra line, and an empty message gives 0.
            textHeight = -1
            For Each messageLine As String In messageLines

                ' Measure the line using the label font.
                objSize = g.MeasureString(messageLine.Trim, lblMessage.Font)

                If objSize.Width > allowableWidth Then
                    ' A line that wraps takes whole extra rows. For example, 900 px over 430 px
                    ' allowable gives Truncate(2.09) + 1 = 3 rows.
                    textHeight += Math.Truncate(objSize.Width / allowableWidth) + 1
                Else
                    textHeight += 1
                End If

            Next

            ' Readjust the height of the panel
            pnlInfoBox.Height += textHeight * objSize.Height

        End Using

    End Sub

#End Region

#Region " Control Event Methods "

    Private Sub frmInfoBox_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' {0} is the method name and {1} is the close reason.
        LogMessage("Info message box closing : {1} ({0})", MethodBase.GetCurrentMethod.Name.ToString, e.CloseReason.ToString())
    End Sub

    Private Sub btnOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOne.Click
        ' btnOne is also the CancelButton, so pressing Escape gives Button1 as well.
        m_MessageResult = DispatchGateDialogResult.Button1
        Me.Close()
    End Sub

    Private Sub btnTwo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTwo.Click
        ' btnTwo is the AcceptButton, so pressing Enter gives Button2.
        m_MessageResult = DispatchGateDialogResult.Button2
        Me.Close()
    End Sub

#End Region

End Class
