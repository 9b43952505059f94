' A dialog for rearranging and resizing the columns of a read-only grid filled with a few sample
' job rows, saving each column's position and width to a grid-options table when it closes. The
' constructor sets the caption, configures the grid and starts a background worker that fills the
' data table; the completion handler binds it on the UI thread. Moving or resizing a column sets a
' shared changed flag that the closing handler checks before writing. Cancel clears that flag
' first, so closing that way writes nothing.
Imports System.Reflection

Public Class frmGridColumnPosition

    ''' <summary>
    ''' Filled on the worker thread and bound to the grid only after the worker completes.
    ''' </summary>
    Private dt As DispatcherDS.JobsStatusLinkedDataTable = New DispatcherDS.JobsStatusLinkedDataTable
    Private m_GridName As DispatchGateEnums.GridName
    Private m_DataChanged As Boolean                    ' Has the column order been changed

    #Region "Form Events"
    ''' <summary>
    ''' Reports whether the user moved or resized columns without cancelling, which is also when the
    ''' closing handler saved them.
    ''' </summary>
    Friend ReadOnly Property DataChanged() As Boolean
        Get
            Return m_DataChanged
        End Get
    End Property
    Friend Sub New(ByVal gridName As DispatchGateEnums.GridName)
        InitializeComponent()
        LogMessage("Grid Column Position loading for grid [{1}] ({0})", "frmGridColumnPosition_New", gridName.ToString)

        ' Setze das angegebene Raster
        m_GridName = gridName

        ' Only the job-record grid gets a caption here; any other grid name keeps the group box's
        ' designer text.
        Select Case m_GridName
            Case DispatchGateEnums.GridName.gexJobRecord
                Me.grpColumnPosition.Text = "Job Record Grid Column Position"
        End Select

        ' Setze die Grideigenschaften
        SetGridOptions()

        ' Setze die Daten
        LoadData()
    End Sub
    Private Sub frmGridColumnPosition_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits the grid's pending state before the flag is checked and the column positions are
        ' read.
        gexColumnPosition.UpdateData()

        If m_DataChanged Then
            UpdateColumnVisibilityData()
        End If
        LogMessage("Grid Column Position closing : {1} ({0})", Reflection.MethodBase.GetCurrentMethod.Name.ToString, e.CloseReason.ToString)
    End Sub
    #End Region

    #Region "Grid Functions"
    Private Sub SetGridOptions()
        ' Set the grid name 
        gexColumnPosition.Name = m_GridName.ToString
        DoGridOptions(gexColumnPosition)

        'Allow column position changes
        gexColumnPosition.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.False
        gexColumnPosition.AllowColumnDrag = True
        'Make the columns read-only
        Dim gexColumn As Janus.Windows.GridEX.GridEXColumn
        For Each gexColumn In gexColumnPosition.RootTable.Columns
            gexColumn.EditType = Janus.Windows.GridEX.EditType.NoEdit
        Next

    End Sub
    Private Sub LoadColumnPositionData()
        Dim attempts As Integer
        ' Each failure increments attempts and retries while HandledException returns True;
        ' success, or a False result, exits the loop.
        Do
            Try
                Using jsta As New DispatcherDSTableAdapters.JobsStatusLinkedTableAdapter
                    jsta.Connection = DispatcherConn
                    ' Rows are loaded only for the job-record grid, capped at 15 with a positive
                    ' job RID, so other grid names leave the table empty.
                    If m_GridName.Equals(DispatchGateEnums.GridName.gexJobRecord) Then
                        jsta.FillTopByWhere(dt, 15, "jobJobRID > 0", MethodBase.GetCurrentMethod.Name.ToString)
                    End If
                End Using
            Catch ex As Exception
                attempts += 1
                If HandledException(ex, MethodBase.GetCurrentMethod.Name.ToString, attempts) Then
                    Continue Do
                End If
            End Try
            Exit Do
        Loop
    End Sub
    Private Sub UpdateColumnVisibilityData()
        Dim attempts As Integer
        Do
            Try
                Using qta As New ZenveraLibDSTableAdapters.zenveraGridOptionsTableAdapter
                    qta.Connection = ZenveraLibConn
                    Dim col As Janus.Windows.GridEX.GridEXColumn
                    For Each col In gexColumnPosition.RootTable.Columns
                        ' Tag holds the options record's RID, and columns without one are skipped.
                        ' A zero row count is logged, but the loop goes on. An exception restarts
                        ' the whole loop, so columns already written are written again.
                        If Not IsNothing(col.Tag) AndAlso qta.UpdatePositionAndWidthByRID(col.Position, col.Width, CInt(col.Tag)) <= 0 Then
                            LogMessage(LogSeverity.Error, "Update column position and width failed for column RID [{1}] field name [{2}] ({0})", MethodBase.GetCurrentMethod.Name.ToString, col.Tag, col.Key)
                        End If
                    Next
                End Using
            Catch ex As Exception
                attempts += 1
                If HandledException(ex, MethodBase.GetCurrentMethod.Name.ToString, attempts) Then
                    Continue Do
                End If
            End Try
            Exit Do
        Loop
    End Sub
    Private Sub gexColumnPosition_ColumnMoved(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexColumnPosition.ColumnMoved
        m_DataChanged = True
    End Sub
    ''' <summary>
    ''' Fires while the user is resizing, so the flag is set even if the width ends where it
    ''' started.
    ''' </summary>
    Private Sub gexColumnPosition_SizingColumn(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.SizingColumnEventArgs) Handles gexColumnPosition.SizingColumn
        m_DataChanged = True
    End Sub
    #End Region

#Region "Menu Functions"
    ''' <summary>
    ''' Leaves the flag as it is, so the closing handler saves any changes.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cleared before Close so FormClosing skips the save.
        m_DataChanged = False
        Me.Close()
    End Sub
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        Try
            Dim btn As Windows.Forms.Button = TryCast(sender, Windows.Forms.Button)
            If btn IsNot Nothing Then
                ' The button's caption holds the state: it names the view the user can switch to,
                ' and each click swaps both the view and the caption.
                Select Case btn.Text
                    Case "Card View"
                        gexColumnPosition.View = Janus.Windows.GridEX.View.CardView
                        btn.Text = "Grid View"
                    Case "Grid View"
                        gexColumnPosition.View = Janus.Windows.GridEX.View.TableView
                        btn.Text = "Card View"
                End Select
            End If
        Catch ex As Exception
            LogException(ex, MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub
#End Region

        #Region "Load Data"
    Private WithEvents bgwPositions As System.ComponentModel.BackgroundWorker
    Private Sub LoadData()
        ' The worker is created on first use, and the IsBusy check stops a second load from
        ' starting while one is running.
        If bgwPositions Is Nothing Then bgwPositions = New ComponentModel.BackgroundWorker
        If Not bgwPositions.IsBusy Then
            gexColumnPosition.Cursor = Cursors.WaitCursor
            bgwPositions.RunWorkerAsync()
        End If
    End Sub
    Private Sub bgwPositions_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwPositions.DoWork
        ' Runs on the worker thread and only fills the table without touching any control.
        LoadColumnPositionData()
    End Sub
    Private Sub bgwPositions_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwPositions.RunWorkerCompleted
        ' Runs back on the thread that started the worker, so the grid is bound and its cursor
        ' reset there rather than in DoWork.
        gexColumnPosition.DataSource = dt
        bgwPositions.Dispose()
        gexColumnPosition.Cursor = Cursors.Default
    End Sub
#End Region

End Class
