' Stand-in for CrystalDecisions.Windows.Forms (Crystal Reports viewer), plain: CrystalReportViewer shows the
' title and the data handed to its ReportDocument in a read-only grid (subreports in tabs below). Double-
' clicking a cell, or a value in the group tree, drills down into a new view of the rows with that value
' (Drill event); CloseView closes it. Pages are screens of grid rows; printing prints the rows as text.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
    End Enum

    Public Class DrillEventArgs
        Inherits EventArgs
        Private ReadOnly m_isDrillDown As Boolean
        Public Sub New(isDrillDown As Boolean)
            m_isDrillDown = isDrillDown
        End Sub
        ''' <summary>True when the drill opened a new view.</summary>
        Public ReadOnly Property IsDrillDown As Boolean
            Get
                Return m_isDrillDown
            End Get
        End Property
    End Class

    ''' <summary>The viewer's page area (holds the grid; shows its background until there is data).</summary>
    Public Class PageView
        Inherits Control
    End Class

    Public Class CrystalReportViewer
        Inherits UserControl

        Public Event Drill As EventHandler(Of DrillEventArgs)

        Private Class ReportView
            Public Caption As String
            Public View As DataView
        End Class

        Private ReadOnly m_header As New Label With {.Dock = DockStyle.Top, .Padding = New Padding(4), .AutoSize = False, .Height = 44}
        Private ReadOnly m_tree As New TreeView With {.Dock = DockStyle.Left, .Width = 180, .Visible = False, .HideSelection = False}
        Private ReadOnly m_page As New PageView With {.Dock = DockStyle.Fill}
        Private ReadOnly m_grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .Visible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells}
        Private ReadOnly m_subTabs As New TabControl With {.Dock = DockStyle.Bottom, .Height = 160, .Visible = False}
        Private ReadOnly m_views As New List(Of ReportView)
        Private m_source As Object
        Private m_active As Integer = -1
        Private m_toolPanel As ToolPanelViewType

        Public Sub New()
            m_page.Controls.Add(m_grid)
            m_page.Controls.Add(m_subTabs)
            Controls.Add(m_page)
            Controls.Add(m_tree)
            Controls.Add(m_header)
            AddHandler m_grid.CellDoubleClick, Sub(s, e)
                                                   If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then DrillDown(m_grid.Columns(e.ColumnIndex).DataPropertyName, m_grid(e.ColumnIndex, e.RowIndex).Value)
                                               End Sub
            AddHandler m_tree.NodeMouseClick, Sub(s, e)
                                                  If e.Node.Parent IsNot Nothing Then
                                                      ActiveViewIndex = 0
                                                      DrillDown(CStr(e.Node.Parent.Tag), e.Node.Tag)
                                                  End If
                                              End Sub
        End Sub

        Public Property DisplayToolbar As Boolean

        ''' <summary>The ReportDocument shown; setting it shows the data it was given.</summary>
        Public Property ReportSource As Object
            Get
                Return m_source
            End Get
            Set(value As Object)
                ' Only a ReportDocument that has been given data fills the views. Any other value,
                ' such as a report file path that the real viewer would load itself, leaves the
                ' view list empty, the grid hidden and the header blank.
                m_source = value
                m_views.Clear()
                m_subTabs.TabPages.Clear()
                Dim rpt As ReportDocument = TryCast(value, ReportDocument)
                If rpt IsNot Nothing AndAlso rpt.Data IsNot Nothing Then
                    m_views.Add(New ReportView With {.Caption = "Main Report", .View = New DataView(rpt.Data)})
                    For Each s As ReportDocument In rpt.Subreports
                        If s.Data Is Nothing Then Continue For
                        Dim tp As New TabPage(s.Name)
                        tp.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .DataSource = s.Data})
                        m_subTabs.TabPages.Add(tp)
                    Next
                End If
                m_subTabs.Visible = m_subTabs.TabPages.Count > 0
                m_active = -1
                If m_views.Count > 0 Then ActiveViewIndex = 0 Else ShowActive()
                FillTree()
            End Set
        End Property

        Public Property ActiveViewIndex As Integer
            Get
                Return m_active
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < m_views.Count Then m_active = value : ShowActive()
            End Set
        End Property

        Public ReadOnly Property ViewCount As Integer
            Get
                Return m_views.Count
            End Get
        End Property

        Public Property ToolPanelView As ToolPanelViewType
            Get
                Return m_toolPanel
            End Get
            Set(value As ToolPanelViewType)
                m_toolPanel = value
                m_tree.Visible = value = ToolPanelViewType.GroupTree
            End Set
        End Property

        Private Sub ShowActive()
            Dim rpt As ReportDocument = TryCast(m_source, ReportDocument)
            If rpt Is Nothing OrElse m_active < 0 Then
                m_grid.DataSource = Nothing : m_grid.Visible = False : m_header.Text = ""
                Return
            End If
            Dim v As ReportView = m_views(m_active)
            m_grid.DataSource = v.View
            m_grid.Visible = True
            Dim crit As Object = Nothing
            rpt.Parameters.TryGetValue("UserCriteria", crit)
            m_header.Text = rpt.DisplayTitle & vbCrLf & String.Join("  >  ", m_views.Take(m_active + 1).Select(Function(x) x.Caption)) &
                If(String.IsNullOrEmpty(CStr(crit)), "", "   (" & CStr(crit) & ")") & String.Format("   {0} records", v.View.Count)
        End Sub

        ''' <summary>Group tree: the values of the first column of the report's data.</summary>
        Private Sub FillTree()
            m_tree.Nodes.Clear()
            If m_views.Count = 0 OrElse m_views(0).View.Table.Columns.Count = 0 Then Return
            Dim col As DataColumn = m_views(0).View.Table.Columns(0)
            Dim root As TreeNode = m_tree.Nodes.Add(col.ColumnName)
            root.Tag = col.ColumnName
            For Each v As Object In m_views(0).View.Cast(Of DataRowView).Select(Function(r) r(col.ColumnName)).Distinct()
                root.Nodes.Add(New TreeNode(Convert.ToString(v)) With {.Tag = v})
            Next
            root.Expand()
        End Sub

        ''' <summary>Opens a view of the active view's rows whose column holds the value.</summary>
        Private Sub DrillDown(column As String, value As Object)
            If m_active < 0 OrElse String.IsNullOrEmpty(column) Then Return
            Dim parent As DataView = m_views(m_active).View
            Dim t As DataTable = parent.Table.Clone()
            For Each r As DataRowView In parent
                If Object.Equals(r(column), value) Then t.ImportRow(r.Row)
            Next
            m_views.RemoveRange(m_active + 1, m_views.Count - m_active - 1)
            m_views.Add(New ReportView With {.Caption = String.Format("{0} = {1}", column, value), .View = t.DefaultView})
            ActiveViewIndex = m_views.Count - 1
            RaiseEvent Drill(Me, New DrillEventArgs(True))
        End Sub

        ''' <summary>Closes the active drill-down view (the main view stays).</summary>
        Public Sub CloseView(viewName As Object)
            ' The viewName argument is ignored and the active drill-down view is closed instead,
            ' unlike the real viewer, which closes the view it names. With only the main view open
            ' (m_active 0) or no data (m_active -1), nothing happens.
            If m_active > 0 Then
                m_views.RemoveAt(m_active)
                ActiveViewIndex = m_active - 1
            End If
        End Sub

        Private Function RowsPerPage() As Integer
            Return Math.Max(1, m_grid.DisplayedRowCount(False))
        End Function

        Public Sub ShowNthPage(pageNumber As Integer)
            If m_grid.Rows.Count = 0 Then Return
            Dim pages As Integer = (m_grid.Rows.Count + RowsPerPage() - 1) \ RowsPerPage()
            Dim p As Integer = Math.Max(1, Math.Min(pageNumber, pages))
            m_grid.FirstDisplayedScrollingRowIndex = Math.Min((p - 1) * RowsPerPage(), m_grid.Rows.Count - 1)
        End Sub

        Private Function CurrentPage() As Integer
            Return If(m_grid.Rows.Count = 0, 1, Math.Max(0, m_grid.FirstDisplayedScrollingRowIndex) \ RowsPerPage() + 1)
        End Function

        Public Sub ShowFirstPage()
            ShowNthPage(1)
        End Sub

        Public Sub ShowPreviousPage()
            ShowNthPage(CurrentPage() - 1)
        End Sub

        Public Sub ShowNextPage()
            ShowNthPage(CurrentPage() + 1)
        End Sub

        Public Sub ShowLastPage()
            ShowNthPage(Integer.MaxValue)
        End Sub

        ''' <summary>1 = page width (columns fill the width), 2 = whole page (all rows fit), else a percentage.</summary>
        Public Sub Zoom(zoomLevel As Integer)
            Dim pct As Single = If(zoomLevel <= 2, 100, Math.Max(25, Math.Min(400, zoomLevel)))
            If zoomLevel = 2 AndAlso m_grid.Rows.Count > 0 Then pct = Math.Max(25, Math.Min(100, 100.0F * m_grid.ClientSize.Height / ((m_grid.Rows.Count + 1) * (Font.Height + 6))))
            Dim f As New Font(Font.FontFamily, Font.Size * pct / 100)
            m_grid.Font = f : m_grid.DefaultCellStyle.Font = f : m_grid.ColumnHeadersDefaultCellStyle.Font = f
            m_grid.AutoSizeColumnsMode = If(zoomLevel <= 2, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.DisplayedCells)
            m_grid.AutoResizeRows()
        End Sub

        ''' <summary>Moves to the next cell holding the text; False when there is none.</summary>
        Public Function SearchForText(text As String) As Boolean
            Dim cols As Integer = m_grid.Columns.Count, n As Integer = m_grid.Rows.Count * cols
            If n = 0 OrElse String.IsNullOrEmpty(text) Then Return False
            Dim start As Integer = If(m_grid.CurrentCell Is Nothing, -1, m_grid.CurrentCell.RowIndex * cols + m_grid.CurrentCell.ColumnIndex)
            For i As Integer = 1 To n
                Dim k As Integer = (start + i) Mod n
                Dim c As DataGridViewCell = m_grid(k Mod cols, k \ cols)
                If Convert.ToString(c.FormattedValue).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then
                    m_grid.CurrentCell = c
                    Return True
                End If
            Next
            MessageBox.Show(String.Format("'{0}' was not found in the report.", text), Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End Function

        ''' <summary>Prints the active view's rows as text columns after a print dialog.</summary>
        Public Sub PrintReport()
            Dim rpt As ReportDocument = TryCast(m_source, ReportDocument)
            If rpt Is Nothing OrElse m_active < 0 Then Return
            Dim view As DataView = m_views(m_active).View
            Dim nextRow As Integer
            Using doc As New PrintDocument With {.DocumentName = rpt.DisplayTitle}, dlg As New PrintDialog With {.Document = doc, .UseEXDialog = True}
                AddHandler doc.BeginPrint, Sub() nextRow = 0
                AddHandler doc.PrintPage, Sub(s, e)
                                              Dim r As Rectangle = e.MarginBounds
                                              Dim cols As Integer = Math.Max(1, view.Table.Columns.Count)
                                              Dim w As Single = r.Width / cols, lh As Single = Font.GetHeight(e.Graphics) + 2
                                              Dim y As Single = r.Top
                                              Using bold As New Font(Font, FontStyle.Bold)
                                                  If nextRow = 0 Then e.Graphics.DrawString(rpt.DisplayTitle, bold, Brushes.Black, r.Left, y) : y += lh * 2
                                                  For c As Integer = 0 To view.Table.Columns.Count - 1
                                                      e.Graphics.DrawString(view.Table.Columns(c).ColumnName, bold, Brushes.Black, New RectangleF(r.Left + c * w, y, w - 4, lh))
                                                  Next
                                              End Using
                                              y += lh
                                              While nextRow < view.Count AndAlso y + lh <= r.Bottom
                                                  For c As Integer = 0 To view.Table.Columns.Count - 1
                                                      e.Graphics.DrawString(Convert.ToString(view(nextRow)(c)), Font, Brushes.Black, New RectangleF(r.Left + c * w, y, w - 4, lh))
                                                  Next
                                                  y += lh : nextRow += 1
                                              End While
                                              e.HasMorePages = nextRow < view.Count
                                          End Sub
                If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
            End Using
        End Sub

    End Class

End Namespace
