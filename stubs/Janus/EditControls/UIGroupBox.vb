' Stand-in for Janus.Windows.EditControls.UIGroupBox: a GroupBox that also draws an Image before its caption.
Imports System.ComponentModel

Namespace Global.Janus.Windows.EditControls

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Private m_image As Image

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>Image shown at the left of the caption (Nothing for none).</summary>
        Public Property Image As Image
            Get
                Return m_image
            End Get
            Set(value As Image)
                m_image = value
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim textSize As Size = TextRenderer.MeasureText(g, Text, Font)
            Dim imgW As Integer = If(m_image Is Nothing, 0, 16)
            Dim capH As Integer = Math.Max(textSize.Height, If(m_image Is Nothing, 0, 16))
            Dim top As Integer = capH \ 2
            Using p As New Pen(SystemColors.ControlDark)
                g.DrawRectangle(p, 0, top, Width - 1, Height - top - 1)
            End Using
            If imgW = 0 AndAlso Text.Length = 0 Then Return
            Dim capW As Integer = imgW + If(imgW > 0 AndAlso Text.Length > 0, 3, 0) + If(Text.Length > 0, textSize.Width, 0)
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, 6, 0, capW + 4, capH)
            End Using
            If m_image IsNot Nothing Then g.DrawImage(m_image, New Rectangle(8, (capH - 16) \ 2, 16, 16))
            TextRenderer.DrawText(g, Text, Font, New Point(8 + imgW + If(imgW > 0, 3, 0), (capH - textSize.Height) \ 2), If(Enabled, ForeColor, SystemColors.GrayText))
        End Sub

    End Class

End Namespace
