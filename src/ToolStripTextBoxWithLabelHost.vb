' Puts a caption label and a whole-number spin box side by side on a transparent panel, and wraps
' that panel in a ToolStripControlHost so it can sit on a tool strip. The panel's constructor must
' call InitializeComponent first, because that creates the tooltip used on its last line. The host
' class only builds the panel and returns it through a typed property.
Imports System.ComponentModel

Public Class ToolStripTextBoxWithNumericUpDown
    Inherits Panel

    Friend WithEvents NumericUpDown As New NumericUpDown
    Private WithEvents ttp As ToolTip
    Private components As IContainer
    Friend WithEvents Label As New Label

    Public Sub New(ByVal labelText As String, ByVal minValue As Decimal, ByVal maxValue As Decimal, ByVal toolTip As String)

        MyBase.New()

        InitializeComponent()

        Me.Height = 20
        Me.BackColor = Color.Transparent

        Label.Anchor = AnchorStyles.Bottom Or AnchorStyles.Top Or AnchorStyles.Left
        Label.Text = labelText
        Label.TextAlign = ContentAlignment.BottomLeft
        Label.AutoSize = True
        Label.Height = Me.Height
        Label.Location = New Point(0, 3)
        Label.Parent = Me 'add to Panel

        NumericUpDown.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right
        ' Label is AutoSize and already holds its text, so Right reflects the measured text width.
        ' The spin box starts 20 pixels after the label, and its width leaves a 20-pixel right
        ' margin inside the panel.
        NumericUpDown.Location = New Point(Label.Right + 20, 0)
        NumericUpDown.Width = Me.Width - NumericUpDown.Left - 20
        NumericUpDown.Minimum = minValue
        NumericUpDown.Maximum = maxValue
        NumericUpDown.Parent = Me 'add to Panel

        ttp.SetToolTip(Me.NumericUpDown, toolTip)

    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ttp = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ToolStripTextBoxWithNumericUpDown
        '
        Me.ResumeLayout(False)

    End Sub

    Private Sub NumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown.ValueChanged

        Dim nud = TryCast(sender, NumericUpDown)
        If nud IsNot Nothing Then
            ' Decimal.Round uses banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4. Assigning
            ' an already whole value does not raise ValueChanged again, so this handler re-enters
            ' at most once.
            nud.Value = Decimal.Round(nud.Value, 0)
        End If
    End Sub

End Class

Public Class ToolStripTextBoxWithLabelHost
    Inherits ToolStripControlHost

    Public Sub New(ByVal labelText As String, ByVal minValue As Decimal, ByVal maxValue As Decimal, ByVal tooltip As String)
        MyBase.New(New ToolStripTextBoxWithNumericUpDown(labelText, minValue, maxValue, tooltip))

    End Sub
    ReadOnly Property TextBoxWithNumericUpDown() As ToolStripTextBoxWithNumericUpDown

        Get
            Return DirectCast(Control, ToolStripTextBoxWithNumericUpDown)
        End Get
    End Property
End Class
