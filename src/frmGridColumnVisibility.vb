''' <summary>
''' Shows a grid's column-visibility settings in an editable grid and saves any changed visibility
''' flags back to the database when the form closes. The constructor picks the caption and visible
''' name column from the chosen grid, loads the real report names and then fills and binds the
''' shared table `dt`. As rows load, the report placeholders in display names are swapped for those
''' names. Edits, and the Ctrl shortcuts, set `m_DataChanged`. On closing, pending grid edits are
''' committed and only the changed rows are written, one update per row by RID.
''' </summary>
Public Class frmGridColumnVisibility

#Region "Objects"
    ''' <summary>
    ''' Filled once on load and bound to the grid; its row states are what the save step reads
    ''' through GetChanges.
    ''' </summary>
    Private dt As New ZenveraLibDS.zenveraGridPropertiesDataTable
    Private m_GridName As DispatchGateEnums.GridName
    ''' <summary>
    ''' Fallback placeholder text, overwritten by LoadGridReportNames; the placeholder is also the
    ''' text searched for in display names.
    ''' </summary>
    Private report1Name As String = "Report 1"
    Private report2Name As String = "Report 2"
    Private report3Name As String = "Report 3"

#End Region

#Region "Properties"

    ''' <summary>
    ''' Lets the caller learn after the form closes whether the user changed anything.
    ''' </summary>
    Friend ReadOnly Property DataChanged() As Boolean
        Get
            Return m_DataChanged
        End Get
    End Property

#End Region

#Region "Event Handlers"

    ''' <summary>
    ''' Set by grid record updates and by the show/hide-all shortcuts; never cleared, so one edit
    ''' marks the form for saving.
    ''' </summary>
    Private m_DataChanged As Boolean

#End Region

#Region "Constructors"
    'constructor
    Friend Sub New(ByVal gridName As DispatchGateEnums.GridName)

        InitializeComponent()

        ' The second argument fills {0} and the grid name fills {1}.
        LogMessage("Grid Column Visibility loading for grid [{1}] ({0})", "frmGridColumnVisibility_New", gridName.ToString)

        m_GridName = gridName

        ' No Case Else, so a grid value not listed keeps the caption set by InitializeComponent.
        Select Case m_GridName
            Case DispatchGateEnums.GridName.All
                grpColumnVisibility.Text = "All Grids Column Visibility"
            Case DispatchGateEnums.GridName.gexArchived
                grpColumnVisibility.Text = "Archived Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexClients
                grpColumnVisibility.Text = "Clients Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexClosed
                grpColumnVisibility.Text = "Closed Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexDispatched
                grpColumnVisibility.Text = "Dispatched Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexJobRecord
                grpColumnVisibility.Text = "Job Record Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexRecurring
                grpColumnVisibility.Text = "Recurring Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexReport1
                grpColumnVisibility.Text = "Job Group Report Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexReport2
                grpColumnVisibility.Text = "Job Type Report Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexReport3
                grpColumnVisibility.Text = "Customer Report Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexSearch
                grpColumnVisibility.Text = "Search Grid Column Visibility"
            Case DispatchGateEnums.GridName.gexToDispatch
                grpColumnVisibility.Text = "To Dispatch Grid Column Visibility"
        End Select

        ' Report names are loaded before binding so that LoadingRow replaces placeholders with
        ' real names rather than the defaults.
        SetGridOptions()

        LoadGridReportNames()

        LoadColumnVisibilityData()

    End Sub

#End Region

#Region "Form Events"
    'form closing
    Private Sub frmGridColumnVisibility_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Commits any cell still being edited into its bound row, so the change is seen by the
        ' flag and by GetChanges below.
        gexColumnVisibility.UpdateData()

        'save only when changes were made
        If m_DataChanged Then
            UpdateColumnVisibilityData()
        End If

        LogMessage("Grid Column Visibility closing : {1} ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString)

    End Sub

#End Region

#Region "Methods"

    Private Sub SetGridOptions()
        ' Exactly one name column is shown: DisplayName (filled in LoadingRow) for the all-grids
        ' view, fsrDisplayName otherwise.
        gexColumnVisibility.RootTable.Columns("DisplayName").Visible = m_GridName.Equals(DispatchGateEnums.GridName.All)
        gexColumnVisibility.RootTable.Columns("fsrDisplayName").Visible = Not (m_GridName.Equals(DispatchGateEnums.GridName.All))

        'set the background colour for readonly cells
        For Each col As Janus.Windows.GridEX.GridEXColumn In gexColumnVisibility.RootTable.Columns
            ' Non-editable columns are given the no-edit colour so users can see which cells they
            ' cannot change.
            If col.EditType = Janus.Windows.GridEX.EditType.NoEdit Then
                col.CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
            End If
        Next

    End Sub

    'load the dataset
    Private Sub LoadColumnVisibilityData()
        Dim ex As Exception
        Dim iErrCnt As Integer

' Retry point: while HandledException returns True, the fill is attempted again; iErrCnt counts
' the failures and is passed to it each time.
LOAD_DATA:
        Try

            Using taGridProperties As New ZenveraLibDSTableAdapters.zenveraGridPropertiesTableAdapter
                taGridProperties.Connection = ZenveraLibConn
                ' The all-grids view loads the properties of every grid; otherwise rows are
                ' filtered by the enum member's name, for example "gexClients".
                If m_GridName.Equals(DispatchGateEnums.GridName.All) Then
                    taGridProperties.FillByGridAll(dt)
                Else
                    taGridProperties.FillByGridName(dt, m_GridName.ToString)
                End If
            End Using

            gexColumnVisibility.DataSource = dt

        Catch ex
            iErrCnt = iErrCnt + 1
            If HandledException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString, iErrCnt) Then GoTo LOAD_DATA

        End Try

    End Sub

    Private Sub UpdateColumnVisibilityData()
        Dim ex As Exception
        Dim iErrCnt As Integer

UPDATE_DATA:
        Try

            ' Returns Nothing when no row was modified, so nothing is sent to the database in that
            ' case.
            Dim tableWithChanges As ZenveraLibDS.zenveraGridPropertiesDataTable = dt.GetChanges

            If tableWithChanges IsNot Nothing Then
                Using taColumnVisibility As New ZenveraLibDSTableAdapters.zenveraGridOptionsTableAdapter
                    taColumnVisibility.Connection = ZenveraLibConn

                    LogMessage("Updating [{1}] column visibility settings ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, tableWithChanges.Rows.Count)

                    For Each row As ZenveraLibDS.zenveraGridPropertiesRow In tableWithChanges
                        'update the data
                        Dim iRowAffected As Integer
                        ' Only the visibility flag is written, matched by the row's RID; other
                        ' edited fields are not saved.
                        iRowAffected = taColumnVisibility.UpdateColumnVisibilityByRID(row.grdColVisible, row.grdRID)
                        ' A failed row is logged and the loop carries on with the rest; a thrown
                        ' exception instead restarts the whole save from the top, rewriting rows
                        ' already saved.
                        If iRowAffected <= 0 Then
                            LogMessage(LogSeverity.WARNING, "Update column visibility failed for column RID [{1}] field name [{2}] ({0})", Reflection.MethodBase.GetCurrentMethod().Name.ToString, row.grdRID, row.grdDisplayName)
                        End If
                    Next
                End Using
            End If

        Catch ex
            iErrCnt = iErrCnt + 1
            If HandledException(ex, Reflection.MethodBase.GetCurrentMethod().Name.ToString, iErrCnt) Then GoTo UPDATE_DATA

        End Try

    End Sub

#End Region

#Region "Controls Events"

    Private Sub gexColumnVisibility_LoadingRow(sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexColumnVisibility.LoadingRow
        ' Group, header and other non-record rows have no data row and are skipped.
        If e.Row.RowType = Janus.Windows.GridEX.RowType.Record Then
            Dim zenveraGridPropertiesRow As ZenveraLibDS.zenveraGridPropertiesRow = CType(TryCast(e.Row.DataRow, System.Data.DataRowView).Row, ZenveraLibDS.zenveraGridPropertiesRow)
            If zenveraGridPropertiesRow IsNot Nothing Then

                ' Each placeholder is replaced in turn; with report2Name "Sales", a name "Report 2
                ' Count" is shown as "Sales Count".
                e.Row.Cells("DisplayName").Value = zenveraGridPropertiesRow.grdDisplayName.Replace("Report 1", report1Name).Replace("Report 2", report2Name).Replace("Report 3", report3Name)


            End If
        End If
    End Sub

    ''' <summary>
    ''' Fires once a record edit is committed, which is what marks the form for saving on close.
    ''' </summary>
    Private Sub gexColumnVisibility_RecordUpdated(sender As Object, e As System.EventArgs) Handles gexColumnVisibility.RecordUpdated
        'data has been changed so set the flag for saving
        m_DataChanged = True
    End Sub

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LoadGridReportNames()
        ' Indexes 1 to 3 match the three placeholders replaced in LoadingRow.
        report1Name = DataManager.Instance.GetGridReport(1).DisplayName
        report2Name = DataManager.Instance.GetGridReport(2).DisplayName
        report3Name = DataManager.Instance.GetGridReport(3).DisplayName
    End Sub


    Private Sub frmGridColumnVisibility_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl with key code 120 hides every column and with 121 shows every column; other keys
        ' are ignored.
        If e.Control Then
            Select Case CInt(e.KeyCode)
                Case 120
                    'hide all columns
                    For Each row As Janus.Windows.GridEX.GridEXRow In gexColumnVisibility.GetRows
                        If row.RowType = Janus.Windows.GridEX.RowType.Record Then
                            ' Each change goes through BeginEdit/EndEdit so it reaches the bound
                            ' row and is picked up by GetChanges.
                            row.BeginEdit()
                            row.Cells("grdColVisible").Value = False
                            row.EndEdit()
                        End If
                    Next
                    ' Set even when no row changed; saving then finds no changes and writes
                    ' nothing.
                    m_DataChanged = True
                Case 121
                    'show all columns
                    For Each row As Janus.Windows.GridEX.GridEXRow In gexColumnVisibility.GetRows
                        If row.RowType = Janus.Windows.GridEX.RowType.Record Then
                            row.BeginEdit()
                            row.Cells("grdColVisible").Value = True
                            row.EndEdit()
                        End If
                    Next
                    m_DataChanged = True
            End Select
        End If
    End Sub

#End Region

End Class
