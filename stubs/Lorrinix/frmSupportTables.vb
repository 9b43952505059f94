' Stand-in for the maker's Lorrinix.xBasic.UI frmSupportTables: the support-table editor. A plain
' form built in code: it lists the tables that the ZenveraLib table zenveraSupportTables defines
' (supShow true, by supListOrder) and edits the chosen Dispatcher table's rows (ordered by
' supOrderByName) in a DataGridView, honouring supAllowAddNew, supAllowDelete, supHideFirstCol,
' supRowHeight and the column titles and widths. The first column of each table is its key. New rows
' are typed into a blank row kept at the end of the table (not the DataGridView's own new row, which
' under Mono duplicates or loses values), a fresh one added as soon as the last one gets a value.
' Changes are saved with explicit parameterised INSERT / UPDATE / DELETE commands on the program's
' connections; DataChanged tells the caller whether anything was saved.
Imports System.Data.OleDb

Namespace Global.Lorrinix.xBasic.UI

    Public Class frmSupportTables
        Inherits Form

        Private ReadOnly lstTables As New ListBox With {.Dock = DockStyle.Left, .Width = 200, .IntegralHeight = False}
        Private grdRows As New DataGridView
        Private ReadOnly btnSave As New Button With {.Text = "&Save", .Width = 90}
        Private ReadOnly btnClose As New Button With {.Text = "&Close", .Width = 90, .DialogResult = DialogResult.Cancel}
        Private ReadOnly m_Definitions As New DataTable
        Private m_Rows As DataTable
        Private m_Definition As DataRow
        Private m_Loading As Boolean

        ''' <summary>True once any change has been saved.</summary>
        Public ReadOnly Property DataChanged As Boolean

        Public Sub New()
            Text = "Support Tables"
            StartPosition = FormStartPosition.CenterParent
            Size = New Size(900, 550)
            MinimizeBox = False
            ShowInTaskbar = False
            CancelButton = btnClose
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            buttons.Controls.AddRange(New Control() {btnClose, btnSave})
            Controls.Add(grdRows)
            Controls.Add(lstTables)
            Controls.Add(buttons)
            AddHandler lstTables.SelectedIndexChanged, AddressOf OnTableSelected
            AddHandler btnSave.Click, Sub() SaveChanges()
        End Sub

        Private Shared ReadOnly Property DispatcherConn As OleDbConnection
            Get
                Return Global.Lorrinix.dispatchGate.modDatabaseLocation.DispatcherConn
            End Get
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Try
                Using da As New OleDbDataAdapter("SELECT * FROM zenveraSupportTables WHERE supShow = ? ORDER BY supListOrder", Global.Lorrinix.dispatchGate.modDatabaseLocation.ZenveraLibConn)
                    da.SelectCommand.Parameters.AddWithValue("?", True)
                    da.Fill(m_Definitions)
                End Using
                m_Loading = True
                lstTables.DisplayMember = "supSupportDisplayName"
                lstTables.DataSource = m_Definitions
                lstTables.SelectedIndex = -1
                m_Loading = False
                If m_Definitions.Rows.Count > 0 Then lstTables.SelectedIndex = 0
            Catch ex As Exception
                MessageBox.Show(Me, "The support tables could not be read: " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub OnTableSelected(sender As Object, e As EventArgs)
            If m_Loading OrElse lstTables.SelectedIndex < 0 Then Return
            Dim def As DataRow = CType(lstTables.SelectedItem, DataRowView).Row
            If def Is m_Definition Then Return
            If Not AskToSave() Then
                m_Loading = True
                lstTables.SelectedIndex = m_Definitions.Rows.IndexOf(m_Definition)
                m_Loading = False
                Return
            End If
            m_Definition = def
            LoadRows()
        End Sub

        Private Function Flag(column As String) As Boolean
            Dim v As Object = m_Definition(column)
            Return Not TypeOf v Is DBNull AndAlso Convert.ToBoolean(v)
        End Function

        Private Function TextOf(column As String) As String
            Dim v As Object = m_Definition(column)
            Return If(TypeOf v Is DBNull, String.Empty, CStr(v).Trim())
        End Function

        Private ReadOnly Property TableName As String
            Get
                Return TextOf("supTableName")
            End Get
        End Property

        Private Sub LoadRows()
            Try
                Dim sql As String = String.Format("SELECT * FROM [{0}]", TableName)
                If TextOf("supOrderByName").Length > 0 Then sql &= " ORDER BY " & TextOf("supOrderByName")
                m_Rows = New DataTable
                Using da As New OleDbDataAdapter(sql, DispatcherConn)
                    da.Fill(m_Rows)
                End Using
                ReplaceGrid()
                If Not TypeOf m_Definition("supRowHeight") Is DBNull AndAlso CInt(m_Definition("supRowHeight")) > 0 Then
                    grdRows.RowTemplate.Height = CInt(m_Definition("supRowHeight"))
                End If
                grdRows.DataSource = m_Rows
                grdRows.AllowUserToAddRows = False
                If Flag("supAllowAddNew") Then
                    m_Rows.Rows.Add()
                    AddHandler m_Rows.ColumnChanged, Sub(s, e) If e.Row Is m_Rows.Rows(m_Rows.Rows.Count - 1) AndAlso Not TypeOf e.ProposedValue Is DBNull Then m_Rows.Rows.Add()
                End If
                grdRows.AllowUserToDeleteRows = Flag("supAllowDelete")
                If grdRows.Columns.Count > 0 Then
                    grdRows.Columns(0).ReadOnly = True
                    grdRows.Columns(0).Visible = Not Flag("supHideFirstCol")
                End If
                Dim titles As String() = SplitList(TextOf("supColTitles"))
                Dim widths As String() = SplitList(TextOf("supColWidths"))
                For i As Integer = 0 To grdRows.Columns.Count - 1
                    If i < titles.Length AndAlso titles(i).Length > 0 Then grdRows.Columns(i).HeaderText = titles(i)
                    grdRows.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                    Dim w As Integer
                    If i < widths.Length AndAlso Integer.TryParse(widths(i), w) AndAlso w > 0 Then grdRows.Columns(i).Width = w
                Next
            Catch ex As Exception
                m_Rows = Nothing
                ReplaceGrid()
                MessageBox.Show(Me, String.Format("The table {0} could not be read: {1}", TableName, ex.Message), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ''' <summary>A fresh grid for each table (rebinding one grid to a table with other columns is
        ''' not reliable on every Windows Forms implementation).</summary>
        Private Sub ReplaceGrid()
            Dim old As DataGridView = grdRows
            grdRows = New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = True}
            AddHandler grdRows.DataError, Sub(s, e) MessageBox.Show(Me, e.Exception.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Controls.Add(grdRows)
            grdRows.BringToFront()
            Controls.Remove(old)
            old.Dispose()
        End Sub

        Private Shared Function SplitList(value As String) As String()
            If value.Length = 0 Then Return New String() {}
            Return value.Split(If(value.Contains(";"), ";"c, ","c)).Select(Function(s) s.Trim()).ToArray()
        End Function

        Private Function HasChanges() As Boolean
            If m_Rows Is Nothing Then Return False
            grdRows.EndEdit()
            BindingContext(m_Rows).EndCurrentEdit()
            Return m_Rows.Rows.Cast(Of DataRow)().Any(Function(r) r.RowState <> DataRowState.Unchanged AndAlso Not IsBlankNewRow(r))
        End Function

        ''' <summary>A new row still empty, such as the blank row kept at the end.</summary>
        Private Function IsBlankNewRow(row As DataRow) As Boolean
            Return row.RowState = DataRowState.Added AndAlso m_Rows.Columns.Cast(Of DataColumn)().Skip(1).All(Function(c) TypeOf row(c) Is DBNull)
        End Function

        ''' <summary>False when the user cancels; otherwise pending changes are saved or dropped.</summary>
        Private Function AskToSave() As Boolean
            If Not HasChanges() Then Return True
            Select Case MessageBox.Show(Me, String.Format("Save the changes made to {0}?", TableName), Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes : Return SaveChanges()
                Case DialogResult.No : Return True
                Case Else : Return False
            End Select
        End Function

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            If Not AskToSave() Then e.Cancel = True
            MyBase.OnFormClosing(e)
        End Sub

        Private Function SaveChanges() As Boolean
            If Not HasChanges() Then Return True
            Dim key As String = m_Rows.Columns(0).ColumnName
            Dim others As String() = m_Rows.Columns.Cast(Of DataColumn)().Skip(1).Select(Function(c) c.ColumnName).ToArray()
            Dim wasClosed As Boolean = DispatcherConn.State = ConnectionState.Closed
            Try
                If wasClosed Then DispatcherConn.Open()
                ' Each row is accepted as soon as it is saved, so a failure part way leaves only the unsaved rows pending.
                For Each row As DataRow In m_Rows.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Unchanged).ToList()
                    If IsBlankNewRow(row) Then Continue For ' a blank new row is not saved
                    Using cmd As New OleDbCommand With {.Connection = DispatcherConn}
                        Select Case row.RowState
                            Case DataRowState.Added
                                cmd.CommandText = String.Format("INSERT INTO [{0}] ({1}) VALUES ({2})", TableName,
                                                                String.Join(", ", others.Select(Function(c) "[" & c & "]")),
                                                                String.Join(", ", others.Select(Function(c) "?")))
                                For Each c As String In others
                                    cmd.Parameters.AddWithValue("?", row(c))
                                Next
                            Case DataRowState.Modified
                                cmd.CommandText = String.Format("UPDATE [{0}] SET {1} WHERE [{2}] = ?", TableName,
                                                                String.Join(", ", others.Select(Function(c) "[" & c & "] = ?")), key)
                                For Each c As String In others
                                    cmd.Parameters.AddWithValue("?", row(c))
                                Next
                                cmd.Parameters.AddWithValue("?", row(0, DataRowVersion.Original))
                            Case DataRowState.Deleted
                                cmd.CommandText = String.Format("DELETE FROM [{0}] WHERE [{1}] = ?", TableName, key)
                                cmd.Parameters.AddWithValue("?", row(0, DataRowVersion.Original))
                            Case Else
                                Continue For
                        End Select
                        cmd.ExecuteNonQuery()
                        row.AcceptChanges()
                        _DataChanged = True
                    End Using
                Next
                LoadRows()
                Return True
            Catch ex As Exception
                MessageBox.Show(Me, String.Format("The changes to {0} could not be saved: {1}", TableName, ex.Message), Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                If wasClosed AndAlso DispatcherConn.State <> ConnectionState.Closed Then DispatcherConn.Close()
            End Try
        End Function

    End Class

End Namespace
