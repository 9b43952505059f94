' Shows the shared client list in a Janus grid as a modal picker, filters it by the text typed in
' the toolbar, and hands the chosen client back through DispatchGateSelectedClient.Show. The
' constructor binds the grid to SupportEntities.Clients and seeds the search box. Select or a row
' double-click copies the current record into m_SelectedClient, and the close button clears it.
' Both then close the form, and Show reads SelectedClient after ShowDialog returns. Edit and New
' open a client card and, when it reports changes, reload the shared clients.
Imports Janus.Windows.GridEX

Public Class frmTimelineClients

    ''' <summary>
    ''' Windows class style that disables the window's close box, so the user leaves through the
    ''' toolbar buttons or a double-click, each of which sets or clears the selection.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.LinkDemand, _
        Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' Result read by Show once the dialog closes; Nothing means no client was chosen.
    ''' </summary>
    Private m_SelectedClient As DispatchGateClient
    Public ReadOnly Property SelectedClient As DispatchGateClient
        Get
            Return m_SelectedClient
        End Get
    End Property

    Private Sub tsbCloseClient_Click(sender As System.Object, e As System.EventArgs) Handles tsbCloseClient.Click
        ' Cancel path: Show will return Nothing.
        m_SelectedClient = Nothing
        Me.Close()
    End Sub

    Public Sub New(ByVal client As String)
        InitializeComponent()
        m_SelectedClient = Nothing
        ' Assigning non-empty text raises tstSearchClients_TextChanged, so the grid opens already
        ' filtered by the passed value.
        Me.tstSearchClients.Text = client
        Call modDispatchGateDispatcher.DoClientsColumnLabels(gexClients)
        Call SetGridSortKeys()
        ' Created lazily on first use; later forms reuse the same shared instance and its Clients
        ' list.
        If modDispatchGateDispatcher.SupportEntities Is Nothing Then modDispatchGateDispatcher.SupportEntities = New SupportTableData
        gexClients.DataSource = modDispatchGateDispatcher.SupportEntities.Clients
    End Sub

    ''' <summary>
    ''' Private so callers must go through the constructor that takes the search text.
    ''' </summary>
    Private Sub New() 'Do not allow parameterless construction
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Orders rows by company, then contact within a company; clearing groups keeps the list flat.
    ''' </summary>
    Private Sub SetGridSortKeys()
        Dim gexGridTable As GridEXTable
        gexGridTable = gexClients.RootTable
        With gexGridTable
            .SortKeys.Clear()
            .Groups.Clear()
            .SortKeys.Add("cliCompany", Janus.Windows.GridEX.SortOrder.Ascending)
            .SortKeys.Add("cliContact", Janus.Windows.GridEX.SortOrder.Ascending)
        End With
    End Sub

    Private Sub tsbSelectClient_Click(sender As System.Object, e As System.EventArgs) Handles tsbSelectClient.Click
        Call SelectClientDetails()
        Me.Close()
    End Sub

    Private Sub SelectClientDetails()
        ' Only record rows carry a client; on a group or other row the field keeps its earlier
        ' value, Nothing from the constructor.
        If Not gexClients.CurrentRow Is Nothing AndAlso gexClients.CurrentRow.RowType = RowType.Record Then
            ' DataRow is the bound object behind the grid row, taken as the DispatchGateClient.
            m_SelectedClient = gexClients.CurrentRow.DataRow
        End If
    End Sub

    Private Sub gexClients_RowDoubleClick(sender As System.Object, e As Janus.Windows.GridEX.RowActionEventArgs) Handles gexClients.RowDoubleClick
        Call SelectClientDetails()
        Me.Close()
    End Sub

    Private Sub tstSearchClients_TextChanged(sender As System.Object, e As System.EventArgs) Handles tstSearchClients.TextChanged
        Dim tb As ToolStripTextBox = TryCast(sender, ToolStripTextBox)
        If Not tb Is Nothing Then
            ' Empty or whitespace-only text removes the filter and shows every client.
            If String.IsNullOrEmpty(tb.Text.Trim()) Then
                gexClients.RootTable.FilterCondition = Nothing
            Else
                Dim textFilterAccountNumber As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("cliAccountNumber"), ConditionOperator.Contains, tb.Text.Trim())
                Dim textFilterCompany As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("cliCompany"), Janus.Windows.GridEX.ConditionOperator.Contains, tb.Text.Trim())
                Dim textFilterContactName As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("Address"), Janus.Windows.GridEX.ConditionOperator.Contains, tb.Text.Trim())
                Dim textFilterComments As GridEXFilterCondition = New GridEXFilterCondition(gexClients.RootTable.Columns("cliContactTel"), Janus.Windows.GridEX.ConditionOperator.Contains, tb.Text.Trim())
                ' An empty container joined by Or, so a row stays visible if any one of the four
                ' columns contains the trimmed text, e.g. "smi" keeps a row whose company is
                ' "Smith Ltd" even if its address does not match.
                Dim filterContainer As GridEXFilterCondition = New GridEXFilterCondition
                filterContainer.AddCondition(LogicalOperator.Or, textFilterAccountNumber)
                filterContainer.AddCondition(LogicalOperator.Or, textFilterCompany)
                filterContainer.AddCondition(LogicalOperator.Or, textFilterContactName)
                filterContainer.AddCondition(LogicalOperator.Or, textFilterComments)
                gexClients.RootTable.FilterCondition = filterContainer
            End If
        End If
    End Sub

    Private Sub tsbEditClients_Click(sender As System.Object, e As System.EventArgs) Handles tsbEditClients.Click
        ' With client protection on, a user who fails the Full-access check leaves without opening
        ' the card.
        If Options.optProtectClients Then
            If Not LoggedInUser.Authenticate("{0} to Edit Clients.", DispatchGateEnums.AccessLevel.Full) Then
                Exit Sub
            End If
        End If
        Call DisplayClientCardView(gexClients, False)
    End Sub

    Private Sub tsbNewClients_Click(sender As System.Object, e As System.EventArgs) Handles tsbNewClients.Click
        If Options.optProtectClients Then
            If Not LoggedInUser.Authenticate("{0} to Add Clients.", DispatchGateEnums.AccessLevel.Full) Then
                Exit Sub
            End If
        End If
        Call DisplayClientCardView(gexClients, True)
    End Sub

    Private Sub DisplayClientCardView(ByVal grid As Janus.Windows.GridEX.GridEX, ByVal addingNewClient As Boolean)
        Try
            'Declare client details to edit
            Dim fd As DispatchGateClient

            'Does the user want to edit client details
            If Not addingNewClient Then
                ' Editing needs a valid current record row; adding a new client skips this check.
                If Not (grid IsNot Nothing AndAlso grid.Row >= 0) OrElse grid.CurrentRow Is Nothing OrElse grid.CurrentRow.RowType.Equals(Janus.Windows.GridEX.RowType.Record) = False Then
                    MessageBox.Show("There is no client selected to display, please select a client and try again.", _
                                        modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            End If

            ' With several rows selected, the first selected row becomes current so the card shows
            ' that client.
            If grid.SelectedItems.Count > 1 Then grid.Row = grid.SelectedItems(0).Position

            'Populate client details
            If addingNewClient Then
                fd = New DispatchGateClient
            Else
                fd = CType(grid.CurrentRow.DataRow, DispatchGateClient)
            End If

            'Check if there is a record to return
            If fd Is Nothing Then
                ' Resets the cursor before the message box in case a wait cursor was showing.
                Cursor.Current = Cursors.Default
                MessageBox.Show("The client """ & grid.GetValue("cliCompany").ToString & _
                                        """ can not be displayed, please reselect and try again.", _
                                        modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            'Call client card view
            Using cForm As New frmClientCard(fd, True, addingNewClient)
                cForm.ShowDialog()

                'If changes were made, then do updates in database specific areas
                If cForm.DataChanged Then
                    'Update support entities
                    modDispatchGateDispatcher.SupportEntities.FillClients()
                    ' Setting the search text to the saved company re-filters the grid so the
                    ' edited or new client is in view.
                    Me.tstSearchClients.Text = fd.cliCompany
                    ' Refetch reloads the grid's rows from its data source after FillClients.
                    gexClients.Refetch()
                End If
            End Using
        Catch ex As Exception
            ' Errors are logged under this method's name and reported; the picker stays open.
            modLogging.LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString)
            MessageBox.Show("An error occurred editing the selected Client." & ICU.NewLine(2) & """" & ex.Message & """", modDispatchGateDispatcher.ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class

Public NotInheritable Class DispatchGateSelectedClient
    Private Sub New()
    End Sub
    ''' <summary>
    ''' Opens the picker modally with an initial search text and returns the chosen client, or
    ''' Nothing when it is closed with the close button or without a record row selected.
    ''' </summary>
    Public Shared Function Show(ByVal client As String) As DispatchGateClient
        Dim Result As DispatchGateClient = Nothing
        Using frm As New frmTimelineClients(client)
            frm.ShowDialog()
            Result = frm.SelectedClient
            frm.Dispose()
        End Using
        Return Result
    End Function
End Class
