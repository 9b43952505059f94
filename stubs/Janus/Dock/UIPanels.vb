' Stand-in for Janus.Windows.UI.Dock (Janus docking panels): UIPanelManager lays the panels the designer
' registers (AddDockPanelInfo) out on its container with plain WinForms docking; UIPanel / UIPanelGroup are
' Panels with a caption strip, a group stacks its panels top to bottom. A panel shows unless Closed.
' Floating, drag-docking and auto-hide tabs are not offered: panels always stay docked (AutoHide is kept
' as a setting only).
Imports System.ComponentModel

Namespace Global.Janus.Windows.UI.Dock

    Public Enum PanelDockStyle
        Left = 1
        Right = 2
        Fill = 5
    End Enum

    Public Enum PanelGroupStyle
        [Default] = 0
    End Enum

    Public Enum PanelVisualStyle
        Office2003 = 0
        Office2007 = 1
    End Enum

    Public Enum DockingStyleMode
        Win2003 = 0
    End Enum

    Public Enum TabDisplayMode
        ImageAndText = 0
    End Enum

    Public Class PanelSettings
        Public Property AutoHideTabDisplay As TabDisplayMode
    End Class

    Public Class UIPanelCollection
        Implements IEnumerable
        Private ReadOnly m_list As New List(Of UIPanelBase)
        Private ReadOnly m_owner As UIPanelGroup

        Friend Sub New(owner As UIPanelGroup)
            m_owner = owner
        End Sub

        Public Sub Add(panel As UIPanelBase)
            m_list.Add(panel)
            If m_owner IsNot Nothing Then
                panel.ParentGroup = m_owner
                m_owner.Controls.Add(panel)
                m_owner.PerformLayout()
            End If
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_list.GetEnumerator()
        End Function
    End Class

    ''' <summary>Docks the panels registered with it in ContainerControl as the designer's panel info says.</summary>
    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private Structure DockInfo
            Public DockStyle As PanelDockStyle
            Public Size As Size
            Public ParentId As Guid
            Public Extent As Integer
        End Structure

        Private ReadOnly m_info As New Dictionary(Of Guid, DockInfo)
        Private m_initializing As Boolean

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl
        Public ReadOnly Property Panels As New UIPanelCollection(Nothing)
        Public ReadOnly Property DefaultPanelSettings As New PanelSettings
        Public Property DockingStyleMode As DockingStyleMode
        ''' <summary>
        ''' Office2007ColorScheme and VisualStyle are only stored in this stub: panels always paint
        ''' with system colors. UIPanelManager paints its panels in the chosen visual style and
        ''' color scheme.
        ''' </summary>
        Public Property Office2007ColorScheme As Janus.Windows.UI.Office2007ColorScheme
        Public Property VisualStyle As PanelVisualStyle

        Public Sub BeginPanelInfo()
            m_info.Clear()
        End Sub

        ''' <summary>A panel or group docked on a side of the container.</summary>
        Public Sub AddDockPanelInfo(id As Guid, dockStyle As PanelDockStyle, size As Size, visible As Boolean)
            m_info(id) = New DockInfo With {.DockStyle = dockStyle, .Size = size}
        End Sub

        ''' <summary>A group docked on a side of the container.</summary>
        Public Sub AddDockPanelInfo(id As Guid, groupStyle As PanelGroupStyle, dockStyle As PanelDockStyle, staticGroup As Boolean, size As Size, visible As Boolean)
            m_info(id) = New DockInfo With {.DockStyle = dockStyle, .Size = size}
        End Sub

        ''' <summary>A panel inside a group, extent = its height in the group.</summary>
        Public Sub AddDockPanelInfo(id As Guid, parentId As Guid, extent As Integer, visible As Boolean)
            m_info(id) = New DockInfo With {.ParentId = parentId, .Extent = extent}
        End Sub

        ''' <summary>Where a panel goes when floated. Panels are never floated here, so this is not kept.</summary>
        Public Sub AddFloatingPanelInfo(id As Guid, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(id As Guid, groupStyle As PanelGroupStyle, staticGroup As Boolean, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub EndPanelInfo()
            If Not m_initializing Then ApplyLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            m_initializing = False
            ApplyLayout()
        End Sub

        Private Sub ApplyLayout()
            For Each p As UIPanelBase In Panels
                Apply(p)
                Dim g As UIPanelGroup = TryCast(p, UIPanelGroup)
                If g IsNot Nothing Then
                    For Each c As UIPanelBase In g.Panels
                        Apply(c)
                    Next
                    g.PerformLayout()
                End If
            Next
        End Sub

        Private Sub Apply(p As UIPanelBase)
            Dim info As DockInfo
            If Not m_info.TryGetValue(p.Id, info) Then Return
            ' The manager shows each of its panels unless it is closed (Closed, not Visible, is a panel's shown state).
            p.Visible = Not p.Closed
            If info.ParentId = Guid.Empty Then
                p.DockStyle = info.DockStyle
                If info.Size.Width > 0 AndAlso info.Size.Height > 0 Then p.Size = info.Size
                If p.DockStyle = PanelDockStyle.Fill Then p.BringToFront()
            Else
                p.Extent = info.Extent
            End If
        End Sub

    End Class

    ''' <summary>What UIPanel and UIPanelGroup share: an Id, a caption strip, Closed, DockStyle.</summary>
    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Private m_closed As Boolean
        Private m_dockStyle As PanelDockStyle = PanelDockStyle.Left
        Private m_captionVisible As Janus.Windows.UI.InheritableBoolean
        Private m_captionHeight As Integer = 22

        Protected Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            UpdateCaptionPadding()
        End Sub

        Public Property Id As Guid
        Friend Property ParentGroup As UIPanelGroup
        ''' <summary>Height inside a group.</summary>
        Friend Property Extent As Integer

        Public Property AutoHide As Boolean
        Public Property AllowPanelDrag As Janus.Windows.UI.InheritableBoolean
        Public Property AllowPanelDrop As Janus.Windows.UI.InheritableBoolean
        ''' <summary>
        ''' AutoHideButtonVisible and CloseButtonVisible are only stored in this stub: the caption
        ''' strip draws just the text, with no close or auto-hide button. Janus panels show these
        ''' caption buttons as the settings allow.
        ''' </summary>
        Public Property AutoHideButtonVisible As Janus.Windows.UI.InheritableBoolean
        Public Property CloseButtonVisible As Janus.Windows.UI.InheritableBoolean

        Public Property CaptionVisible As Janus.Windows.UI.InheritableBoolean
            Get
                Return m_captionVisible
            End Get
            Set(value As Janus.Windows.UI.InheritableBoolean)
                m_captionVisible = value
                UpdateCaptionPadding()
            End Set
        End Property

        Public Property CaptionHeight As Integer
            Get
                Return m_captionHeight
            End Get
            Set(value As Integer)
                m_captionHeight = value
                UpdateCaptionPadding()
            End Set
        End Property

        ''' <summary>A closed panel is hidden.</summary>
        Public Property Closed As Boolean
            Get
                Return m_closed
            End Get
            Set(value As Boolean)
                m_closed = value
                Visible = Not value
                If ParentGroup IsNot Nothing Then ParentGroup.PerformLayout()
            End Set
        End Property

        Public Property DockStyle As PanelDockStyle
            Get
                Return m_dockStyle
            End Get
            Set(value As PanelDockStyle)
                m_dockStyle = value
                If ParentGroup Is Nothing Then
                    Select Case value
                        Case PanelDockStyle.Left : Dock = System.Windows.Forms.DockStyle.Left
                        Case PanelDockStyle.Right : Dock = System.Windows.Forms.DockStyle.Right
                        Case Else : Dock = System.Windows.Forms.DockStyle.Fill : BringToFront()
                    End Select
                End If
            End Set
        End Property

        Private Sub UpdateCaptionPadding()
            Padding = New Padding(1, If(m_captionVisible = Janus.Windows.UI.InheritableBoolean.False, 1, m_captionHeight), 1, 1)
            Invalidate()
        End Sub

        ''' <summary>A width or height below 1 means no limit.</summary>
        Public Overrides Property MaximumSize As Size
            Get
                Return MyBase.MaximumSize
            End Get
            Set(value As Size)
                MyBase.MaximumSize = New Size(Math.Max(0, value.Width), Math.Max(0, value.Height))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(SystemColors.ControlDark)
                e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
            End Using
            If m_captionVisible = Janus.Windows.UI.InheritableBoolean.False Then Return
            Dim r As New Rectangle(1, 1, Width - 2, m_captionHeight - 1)
            Using b As New SolidBrush(SystemColors.ActiveCaption)
                e.Graphics.FillRectangle(b, r)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, r, SystemColors.ActiveCaptionText, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class UIPanel
        Inherits UIPanelBase

        Private m_inner As UIPanelInnerContainer

        Public Property FloatingLocation As Point

        ''' <summary>The container the panel's controls live in; it fills the panel below the caption.</summary>
        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return m_inner
            End Get
            Set(value As UIPanelInnerContainer)
                If m_inner IsNot Nothing Then Controls.Remove(m_inner)
                m_inner = value
                If value IsNot Nothing Then
                    value.Dock = System.Windows.Forms.DockStyle.Fill
                    Controls.Add(value)
                End If
            End Set
        End Property

    End Class

    ''' <summary>A group stacks its panels top to bottom, each at its height; the last shown one takes the rest.</summary>
    Public Class UIPanelGroup
        Inherits UIPanelBase

        Private ReadOnly m_panels As UIPanelCollection

        Public Sub New()
            m_panels = New UIPanelCollection(Me)
        End Sub

        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return m_panels
            End Get
        End Property

        Public Property StaticGroup As Boolean

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If m_panels Is Nothing Then Return
            Dim area As Rectangle = DisplayRectangle
            Dim shown As New List(Of UIPanelBase)
            For Each p As UIPanelBase In m_panels
                If Not p.Closed Then shown.Add(p)
            Next
            Dim y As Integer = area.Top
            For i As Integer = 0 To shown.Count - 1
                Dim h As Integer = If(i = shown.Count - 1, area.Bottom - y, If(shown(i).Extent > 0, shown(i).Extent, area.Height \ shown.Count))
                shown(i).Dock = System.Windows.Forms.DockStyle.None
                shown(i).SetBounds(area.Left, y, area.Width, Math.Max(h, 0))
                y += h
            Next
        End Sub

    End Class

    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

End Namespace
