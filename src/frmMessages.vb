' Shows the user's received and sent memos and lets them send a new memo to one vehicle or one
' broadcast group. On load, a BackgroundWorker fills two fresh memo tables off the UI thread and
' then merges them into the tables the grids are bound to. Grid edits are written back through
' UpdateMessagesData: marking a received memo as read on selection, and deleting rows. The send
' card holds a one-row table that is either a read-only prompt or an editable message, and the two
' checkboxes switch it between those states. The checkboxes exclude each other.
Imports Lorrinix.dispatchGate.DispatcherDS
Imports Lorrinix.dispatchGate.DispatcherDSTableAdapters
Imports Janus.Windows.GridEX
Imports System.ComponentModel
Imports Lorrinix.Common.Utilities

Public Class frmMessages

    ''' <summary>
    ''' Both received views (card and grid) are bound to this one table, so refreshing it updates
    ''' both.
    ''' </summary>
    Private dtReceived As New MemosDataTable
    Private dtSent As New MemosDataTable

    Private WithEvents bgwLoadMessagesData As BackgroundWorker

    Private receivedTabSelected As Boolean
    ''' <summary>
    ''' One-column, one-row table behind the send card; LoadSendMessageDefault replaces it each time
    ''' the card is reset.
    ''' </summary>
    Private dtSend As DataTable

    ''' <summary>
    ''' Sets the flag before selecting the tab, so read-marking is on from the first selection. If
    ''' showReceived is False, the flag keeps its default of False until the user changes tab.
    ''' </summary>
    Public Overloads Sub ShowDialog(ByVal showReceived As Boolean)
        If showReceived Then
            receivedTabSelected = True
            tcMessages.SelectedTab = tabReceived
        End If
        MyBase.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmMessages_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LogMessage("Messages closing : {1} ({0})", New Object() {System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, e.CloseReason.ToString})
    End Sub

    ''' <summary>
    ''' Grids are styled and bound to the still-empty tables first; the data arrives later in
    ''' bgwLoadMessagesData_RunWorkerCompleted.
    ''' </summary>
    Private Sub frmMessages_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LogMessage("Messages loading ({0})", New Object() {System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString})

        DoGridStyles()

        gexSentGrid.DataSource = dtSent
        gexReceivedCard.DataSource = dtReceived
        gexReceivedGrid.DataSource = dtReceived

        LoadDropDownData()
        LoadSendMessageDefault()

        LoadMessagesData()

    End Sub

    Private Sub DoGridStyles()
        Try
            'Style the received card view
            With gexReceivedCard.RootTable
                ' Lets the card show long notes: at least 5 lines, growing up to 99 with word
                ' wrap.
                .Columns.Item("mmoNote").MaxLines = 99
                .Columns.Item("mmoNote").MinLines = 5
                .Columns.Item("mmoNote").WordWrap = True
                .Columns.Item("mmoNote").HeaderStyle.LineAlignment = TextAlignment.Near
                .Columns.Item("mmoNote").CellStyle.LineAlignment = TextAlignment.Near
                .Columns.Item("mmoDateTime").FormatString = SharedUserSettings.ShortDateTimeFormat
            End With
            'Style the received grid view
            With gexReceivedGrid.RootTable
                .Columns.Item("mmoDateTime").FormatString = SharedUserSettings.ShortDateTimeFormat
            End With
            'Style received table on grid
            Dim fsBoldRow As New GridEXFormatStyle()
            ' The key is looked up by gexReceivedGrid_FormattingRow, so the two must match.
            fsBoldRow.Key = "Bold"
            fsBoldRow.FontBold = TriState.True
            gexReceivedGrid.FormatStyles.Add(fsBoldRow)

            'Style the sent grid view
            With gexSentGrid.RootTable
                .Columns.Item("mmoDateTime").FormatString = SharedUserSettings.ShortDateTimeFormat
            End With
            'Style sent table on grid
            Dim fsBoldItalicRow As New GridEXFormatStyle()
            ' The key is looked up by gexSentGrid_FormattingRow.
            fsBoldItalicRow.Key = "BoldItalic"
            fsBoldItalicRow.FontBold = TriState.True
            fsBoldItalicRow.FontItalic = TriState.True
            gexSentGrid.FormatStyles.Add(fsBoldItalicRow)

            'Hide memo col and add to preview row
            gexSentGrid.RootTable.PreviewRow = True
            gexSentGrid.RootTable.PreviewRowMember = "mmoNote"
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' The Refresh button stays disabled until the worker completes. The IsBusy check keeps a
    ''' second call from starting another run while one is still loading.
    ''' </summary>
    Private Sub LoadMessagesData()
        btnRefresh.Enabled = False
        If bgwLoadMessagesData Is Nothing Then
            bgwLoadMessagesData = New BackgroundWorker
        End If
        If Not bgwLoadMessagesData.IsBusy Then
            bgwLoadMessagesData.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It fills new local tables rather than the bound ones, and hands
    ''' them over through e.Result. If HandledException returns False, the loop exits with e.Result
    ''' still Nothing.
    ''' </summary>
    Private Sub bgwLoadMessagesData_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadMessagesData.DoWork
        Dim errorCounter As Integer
        Do
            Try
                Using taMessages As New MemosTableAdapter
                    taMessages.Connection = DispatcherConn
                    Dim received As New MemosDataTable
                    Dim sent As New MemosDataTable
                    ' Both fills use the same adapter and connection, one after the other, inside
                    ' the retry loop; a failure in either retries both.
                    taMessages.FillByReceived(received)
                    taMessages.FillBySent(sent)
                    e.Result = New MemosDataTable() {received, sent}
                End Using
                Exit Do
            Catch ex As Exception
                errorCounter += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, errorCounter) Then
                    'Keep looping
                Else
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Runs back on the UI thread, so changing the bound tables is done here rather than in DoWork.
    ''' </summary>
    Private Sub bgwLoadMessagesData_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadMessagesData.RunWorkerCompleted

        btnRefresh.Enabled = True

        bgwLoadMessagesData.Dispose()

        If e.Error Is Nothing AndAlso Not e.Cancelled Then
            ' Result is Nothing when DoWork gave up after errors. In that case the existing rows
            ' are kept as they were.
            Dim tables As MemosDataTable() = TryCast(e.Result, MemosDataTable())
            If tables IsNot Nothing Then
                ' Clear and Merge keep the same table instances, so the grid and card bindings
                ' stay valid.
                dtReceived.Clear()
                dtReceived.Merge(tables(0))
                dtSent.Clear()
                dtSent.Merge(tables(1))
            End If
        End If

        gexSentGrid.DataSource = dtSent
        gexReceivedGrid.DataSource = dtReceived

        gexSentGrid.Refresh()
        gexReceivedGrid.Refresh()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        LoadMessagesData()
    End Sub

    ''' <summary>
    ''' Acts only while the received tab is selected. A row with status 2, shown in bold by
    ''' gexReceivedGrid_FormattingRow, is set to 3 and saved at once, so the bold is dropped.
    ''' </summary>
    Private Sub gexReceivedGrid_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexReceivedGrid.SelectionChanged
        Try
            If receivedTabSelected Then
                Dim gex As GridEX = TryCast(sender, GridEX)
                If gex IsNot Nothing Then
                    If gex.CurrentRow IsNot Nothing Then
                        If gex.CurrentRow.RowType = RowType.Record Then
                            If gex.CurrentRow.Cells("mmoStatusID").Value.Equals(2) Then
                                gex.CurrentRow.Cells("mmoStatusID").Value = 3
                                UpdateMessagesData()
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Saves both tables, each only when it has changes. UpdateData first commits any pending grid
    ''' edit into the table, so GetChanges can see it. If there are no changes, GetChanges returns
    ''' Nothing and no adapter is created. Errors retry the whole method while HandledException
    ''' returns True.
    ''' </summary>
    Private Sub UpdateMessagesData()
        Dim errorCounter As Integer
        Do
            Try
                gexSentGrid.UpdateData()
                Dim dt As DispatcherDS.MemosDataTable = CType(dtSent.GetChanges, DispatcherDS.MemosDataTable)
                If dt IsNot Nothing Then
                    If dt.Rows.Count > 0 Then
                        Using ta As New MemosTableAdapter
                            ta.Connection = DispatcherConn
                            ' Passes the whole table, not dt, so the adapter accepts the changes
                            ' on the bound rows themselves.
                            ta.Update(dtSent)
                        End Using
                    End If
                End If

                gexReceivedGrid.UpdateData()
                dt = CType(dtReceived.GetChanges, DispatcherDS.MemosDataTable)
                If dt IsNot Nothing Then
                    If dt.Rows.Count > 0 Then
                        Using ta As New MemosTableAdapter
                            ta.Connection = DispatcherConn
                            ta.Update(dtReceived)
                        End Using
                    End If
                End If

                Exit Do
            Catch ex As Exception
                errorCounter += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, errorCounter) Then
                    'Keep looping
                Else
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    Private Sub LoadDropDownData()
        Try
            cboVehicles.DisplayMember = "vehDisplayName"
            Dim cvVehicles As New CollectionView(SupportEntities.Vehicles)
            ' Only vehicles with a device assigned are offered, which btnReply_Click relies on.
            cvVehicles.ApplyFilter("HasDeviceAssigned", True)
            cboVehicles.DataSource = cvVehicles

            cboBroadcastGroup.DisplayMember = "bcgGroupName"
            Dim cvBroadcastGroups As New CollectionView(SupportEntities.BroadcastGroups)
            ' The group named "None" is left out of the list.
            cvBroadcastGroups.ApplyFilter("bcgGroupName", "None", DispatchGateEnums.FilterOperand.NotEquals)
            cboBroadcastGroup.DataSource = cvBroadcastGroups
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the send card to a gray italic prompt that can't be edited, and disables Send and
    ''' Cancel. The prompt text is a real cell value, so it must never be sent; btnSend is disabled
    ''' while it shows.
    ''' </summary>
    Private Sub LoadSendMessageDefault()
        Try
            dtSend = New DataTable
            With dtSend
                .Columns.Add("MsgDetails", GetType(System.String))
                .Rows.Add(New Object() {"...select a Vehicle or Group before entering a message"})
            End With
            gexSendCard.DataSource = dtSend
            With gexSendCard.RootTable
                .Columns.Item("MsgDetails").MaxLines = 99
                .Columns.Item("MsgDetails").MinLines = 5
                .Columns.Item("MsgDetails").WordWrap = True
                .Columns.Item("MsgDetails").CellStyle.LineAlignment = TextAlignment.Near
                .Columns.Item("MsgDetails").CellStyle.ForeColor = Color.Gray
                .Columns.Item("MsgDetails").CellStyle.FontItalic = TriState.True
                .Columns.Item("MsgDetails").CardViewCaptionVisible = False
                .AllowEdit = InheritableBoolean.False
            End With
            lblCharCount.Text = "[0 chars]"
            btnCancel.Enabled = False
            btnSend.Enabled = False
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both checkboxes. Checking one unchecks the other, which re-enters this handler for
    ''' that box and resets the card. For example, with Group checked, checking Vehicles first
    ''' resets the card, then makes it editable and empty again. Switching targets therefore
    ''' discards typed text.
    ''' </summary>
    Private Sub chk_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBroadcastGroup.CheckedChanged, chkVehicles.CheckedChanged
        Try
            Dim chk As CheckBox = TryCast(sender, CheckBox)
            If chk IsNot Nothing Then
                Select Case chk.Name
                    Case Me.chkBroadcastGroup.Name
                        cboBroadcastGroup.Enabled = chk.Checked
                        If chk.Checked Then
                            chkVehicles.Checked = False
                        End If
                    Case Me.chkVehicles.Name
                        cboVehicles.Enabled = chk.Checked
                        If chk.Checked Then
                            chkBroadcastGroup.Checked = False
                        End If
                End Select
                If chk.Checked Then
                    With gexSendCard
                        'make card view editable
                        .RootTable.Columns.Item("MsgDetails").CellStyle.ForeColor = Nothing
                        .RootTable.Columns.Item("MsgDetails").CellStyle.FontItalic = TriState.False
                        .RootTable.AllowEdit = InheritableBoolean.True
                        ' Replaces the prompt with an empty message so the user starts from blank
                        ' text.
                        .SetValue("MsgDetails", String.Empty)
                    End With
                    btnCancel.Enabled = True
                    btnSend.Enabled = True
                Else
                    ' Reached when the box is unchecked, whether by the user, by the other box, by
                    ' Cancel or by a send.
                    LoadSendMessageDefault()
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecking runs chk_CheckStateChanged, which restores the prompt card.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If chkBroadcastGroup.Checked Then
            chkBroadcastGroup.Checked = False
        End If
        If chkVehicles.Checked Then
            chkVehicles.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Trims the text and refuses an empty message. It inserts one memo addressed either to the
    ''' selected group (group flag True, group RID) or to the selected vehicle (flag False, vehicle
    ''' RID), then unchecks the box to reset the card and reloads both lists. Errors retry from the
    ''' start while HandledException returns True.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim errorCounter As Integer
        Do
            Try
                Dim msgDetails As String = gexSendCard.GetValue("MsgDetails").ToString.Trim
                If Not String.IsNullOrEmpty(msgDetails) Then
                    Using ta As New MemosTableAdapter
                        ta.Connection = DispatcherConn
                        If chkBroadcastGroup.Checked Then
                            Dim grp As DispatchGateBroadcastGroups = CType(cboBroadcastGroup.SelectedItem, DispatchGateBroadcastGroups)
                            If grp IsNot Nothing Then
                                ta.Insert(0, ICU.DateNow, msgDetails, String.Empty, grp.bcgGroupName, True, grp.bcgRID, 0)
                            End If
                            ' Cleared even when no group was selected and nothing was inserted.
                            chkBroadcastGroup.Checked = False
                        ElseIf chkVehicles.Checked Then
                            Dim veh As DispatchGateVehicle = CType(cboVehicles.SelectedItem, DispatchGateVehicle)
                            If veh IsNot Nothing Then
                                ta.Insert(0, ICU.DateNow, msgDetails, String.Empty, veh.vehDisplayName, False, 0, veh.vehRID)
                            End If
                            chkVehicles.Checked = False
                        Else
                            MessageBox.Show("Please select either a Vehicle or Group to send a message before attemping to send.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End Using
                    ' Also runs when neither box was checked and nothing was inserted.
                    LoadMessagesData()
                Else
                    MessageBox.Show("Please enter a message before attemping to send.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                Exit Do
            Catch ex As Exception
                errorCounter += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString, errorCounter) Then
                    'Keep looping
                Else
                    Exit Do
                End If
            End Try
        Loop
    End Sub

    Private Sub tcMessages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcMessages.SelectedIndexChanged
        Try
            Dim tc As TabControl = TryCast(sender, TabControl)
            If tc IsNot Nothing Then
                ' Keeps the flag used by gexReceivedGrid_SelectionChanged in step with the visible
                ' tab.
                receivedTabSelected = tc.SelectedTab.Equals(tabReceived)
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    Private Sub btnReply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReply.Click
        Try
            ' A Row below 0 means no card is current, so nothing happens.
            If gexReceivedCard.Row >= 0 Then
                Dim displayName As String = gexReceivedCard.GetValue("mmoDisplayName").ToString
                ' FindStringExact matches the whole name and returns -1 when nothing matches. The
                ' check therefore passes only if a listed vehicle has the sender's name. Only
                ' vehicles with a device are listed (see LoadDropDownData).
                If Not String.IsNullOrEmpty(displayName) AndAlso Not cboVehicles.FindStringExact(displayName).Equals(-1) Then
                    ' Checking the box runs chk_CheckStateChanged, so the card is editable and
                    ' empty before the vehicle is chosen by its name.
                    chkVehicles.Checked = True
                    cboVehicles.Text = displayName
                    tcMessages.SelectedTab = tabSent
                Else
                    MessageBox.Show("You can not reply to the selected message, the sender is not a Vehicle or no longer has a device assigned to it.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod().Name.ToString)
        End Try
    End Sub

    Private Sub gexSendCard_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gexSendCard.KeyUp
        ' Updates the count only during editing, so the placeholder prompt is never counted.
        If gexSendCard.EditMode = Janus.Windows.GridEX.EditMode.EditOn Then
            lblCharCount.Text = String.Format("[{0} chars]", gexSendCard.GetValue("MsgDetails").ToString.Length)
        End If
    End Sub

    Private Sub gexSentGrid_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexSentGrid.FormattingRow
        'If sent message is not yet sent then highlight it in bold italic
        If e.Row.RowType = RowType.Record AndAlso e.Row.Cells("mmoStatusID").Value.Equals(0) Then
            e.Row.RowStyle = gexSentGrid.FormatStyles("BoldItalic")
        End If
    End Sub

    Private Sub gexReceivedGrid_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles gexReceivedGrid.FormattingRow

        'If received message is unread then highlight it in bold
        If e.Row.RowType = RowType.Record AndAlso e.Row.Cells("mmoStatusID").Value.Equals(2) Then
            e.Row.RowStyle = gexReceivedGrid.FormatStyles("Bold")
        End If

    End Sub


    ''' <summary>
    ''' Deleting rows in either grid saves through UpdateMessagesData, which checks both tables for
    ''' changes.
    ''' </summary>
    Private Sub gexSentGrid_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexSentGrid.RecordsDeleted
        UpdateMessagesData()
    End Sub

    Private Sub gexReceivedGrid_RecordsDeleted(ByVal sender As Object, ByVal e As System.EventArgs) Handles gexReceivedGrid.RecordsDeleted
        UpdateMessagesData()
    End Sub

End Class
