' Shows one client in an editable card grid, with a collapsible grid of that client's special
' prices, and saves each committed change to the database as soon as it happens. Client edits are
' saved from the grid's RecordUpdated event: a new card inserts the client on its first save and
' updates it after that. Price rows are written through a table adapter whenever a row is added,
' updated or deleted. Every successful write sets a flag that the caller reads through
' DataChanged, and NewClientRID reports the key given by an insert. Date cells share one date/time
' editor, and a column button lets the user clear a date.
Imports Lorrinix.Common
Imports Lorrinix.dispatchGate.DispatcherDS
Imports Janus.Windows.GridEX
Public Class frmClientCard

#Region " Variables, Declarations, Constants, Sub New "
    ''' <summary>
    ''' Holds exactly one record, the client passed to the constructor, so the card grid has a list
    ''' to bind to; Item(0) is used everywhere as "the client".
    ''' </summary>
    Private clientsRecords As New ObjectModel.Collection(Of DispatchGateClient)
    ''' <summary>
    ''' Price rows for this client only, filled by FillByClientRID and written back by
    ''' UpdatePricingData; the pricing grid edits this table directly.
    ''' </summary>
    Private dtPrice As DispatcherDS.PriceDataTable = New PriceDataTable
    ''' <summary>
    ''' Decides whether the next client save is an insert or an update; it stays True after a failed
    ''' insert so the next commit tries the insert again.
    ''' </summary>
    Private isNewClient As Boolean
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Private m_DataChanged As Boolean 'Flag to detect if the record data (client) have been changed
    Private m_NewClientRID As Integer  'Holds the RID of the newly added client
    ''' <summary>
    ''' One editor control reused for every date cell; InitCustomEdit configures it per column
    ''' before handing it to the grid.
    ''' </summary>
    Private dtPicker As New ucDateTimeEditor
    ''' <summary>
    ''' Set by the date column button and consumed by the next EndCustomEdit that is not cancelled;
    ''' a cancelled edit leaves it set for the following edit.
    ''' </summary>
    Private allowSetDateToNull As Boolean
#End Region

#Region " Form Creation / Load "
    ''' <summary>
    ''' Sole constructor for class
    ''' </summary>
    ''' <param name="clientRecord">The matching DispatchGateClient record to show</param>
    ''' <param name="allowEdit">A boolean value: True to allow the record to be edit; otherwise, False</param>
    ''' <remarks>No further initialisation beyond this constructor</remarks>
    Public Sub New(ByVal clientRecord As DispatchGateClient, ByVal allowEdit As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LogMessage(
            "Client Card loading ({0})",
            "frmClientCard_New")

        ' The record is added before LoadPricingData runs, because that method reads the client
        ' RID from Item(0) and does nothing while the collection is empty.
        clientsRecords.Add(clientRecord)

        LoadPricingData()

        ' Binding happens after the pricing fill, so the pricing grid shows any rows already
        ' loaded.
        gexClients.DataSource = clientsRecords
        gexJobPrice.DataSource = dtPrice

        ' Set the options for all the grids
        DoGridOptions(gexClients)

        ' Load the pricing EDC drop down list
        LoadPricingValueLists(gexJobPrice)

        ' The same flag controls both grids, so a read-only card also blocks adding, editing and
        ' deleting price rows.
        gexClients.AllowEdit = ClassHelper.CInheritableBool(allowEdit)

        gexJobPrice.AllowEdit = ClassHelper.CInheritableBool(allowEdit)
        gexJobPrice.AllowAddNew = ClassHelper.CInheritableBool(allowEdit)
        gexJobPrice.AllowDelete = ClassHelper.CInheritableBool(allowEdit)

        ' The card always opens with pricing hidden, whatever the panel's state was when
        ' LoadPricingData ran above.
        upnSpecialPricing.Closed = True

    End Sub

    ''' <summary>
    ''' Overloaded constructor for the form. Takes an addition parameter to denote if a
    ''' new client is/being added
    ''' </summary>
    ''' <param name="clientRecord">The matching DispatchGateClient record to show</param>
    ''' <param name="allowEdit">A boolean value: True to allow the record to be edit; otherwise, False</param>
    ''' <param name="addingNewClient">A boolean value: True to denote a new client is being added; otherwise, False</param>
    Public Sub New(ByVal clientRecord As DispatchGateClient, ByVal allowEdit As Boolean, ByVal addingNewClient As Boolean)
        'Store a flag to denote a new client has been added
        Me.New(clientRecord, allowEdit)
        ' Set after the chained constructor, so the pricing load and grid setup there run with the
        ' flag still False.
        isNewClient = addingNewClient
    End Sub

    Private Sub frmClientCard_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        LogMessage(
            "Client Card closing : {1} ({0})",
            System.Reflection.MethodBase.GetCurrentMethod().Name.ToString,
            e.CloseReason.ToString)
    End Sub

    ''' <summary>
    ''' Adds the class style held in CP_NOCLOSE_BUTTON to the window class, so the window has no
    ''' usable close button and the toolbar buttons are the way out.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        ' Search MSDN for "Windows Forms: Forms Without Close Buttons (Controls)"
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.LinkDemand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return cp
        End Get
    End Property
#End Region

#Region "Form Level Controls"
    ''' <summary>
    ''' Commits any pending cell edit first; that commit raises RecordUpdated, which saves the
    ''' client before the form closes.
    ''' </summary>
    Private Sub tsbClose_Click(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
        Handles tsbClose.Click

        gexClients.UpdateData()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Prints the client grid itself, so its RootTable caption and gridline settings are changed on
    ''' the live grid and not on a copy.
    ''' </summary>
    Private Sub tsbPrintPreview_Click(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
        Handles tsbPrintPreview.Click

        'Commit changes
        If gexClients.EditMode = Janus.Windows.GridEX.EditMode.EditOn Then gexClients.UpdateData()
        'Print preview
        Dim guPrintDocument As New GridEXPrintDocument
        With guPrintDocument
            .GridEX = gexClients
            ' The caption uses the current row's company, which on this card is the single client
            ' record.
            .GridEX.RootTable.Caption = String.Format("Client: {0}", _
                gexClients.CurrentRow.Cells("cliCompany").Value)
            .CardColumnsPerPage = 1
            .FitColumns = FitColumnsMode.SizingColumns
            .GridEX.GridLines = Janus.Windows.GridEX.GridLines.Both
            .PrintBackgroundImage = False
            .PrintCellBackground = False
        End With
        Using frmPrintPreview As New frmPrintPreview(guPrintDocument)
            frmPrintPreview.ShowDialog()
            frmPrintPreview.Dispose()
        End Using
    End Sub

    Private Sub gexClients_CellUpdated(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexClients.CellUpdated
        'Refresh the grid so word-wrapped columns are laid out again
        If e.Column.WordWrap Then gexClients.Refresh()
    End Sub

    Private Sub tsbShowPricing_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles tsbShowPricing.Click

        ' Only shows or hides the panel; it does not reload the prices, so rows appear only if
        ' they were filled while the panel was open.
        upnSpecialPricing.Closed = Not upnSpecialPricing.Closed
        tsbShowPricing.ToolTipText = String.Format("{0} Special Pricing",
                                                   IIf(upnSpecialPricing.Closed, "Show", "Hide"))

    End Sub
#End Region

#Region "Special Pricing"
    ''' <summary>
    ''' Stamps each new price row with this client's RID before it is added, so the row saves
    ''' against the right client and matches the FillByClientRID filter.
    ''' </summary>
    Private Sub gexJobPrice_AddingRecord(
        ByVal sender As Object,
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles gexJobPrice.AddingRecord
        gexJobPrice.SetValue("prcClientRID", clientsRecords.Item(0).cliClientRID)
    End Sub

    Private Sub gexJobPrice_RecordAdded(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles gexJobPrice.RecordAdded
        ' After saving the new row, the table is filled again from the database so the grid
        ' reflects the rows as stored.
        UpdatePricingData()

        LoadPricingData()
    End Sub

    Private Sub gexJobPrice_RecordsDeleted(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles gexJobPrice.RecordsDeleted
        UpdatePricingData()
    End Sub

    Private Sub gexJobPrice_RecordUpdated(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles gexJobPrice.RecordUpdated
        UpdatePricingData()
    End Sub

    ''' <summary>
    ''' Retries the whole commit-and-save step until it succeeds or HandledException, given the
    ''' running error count, says to stop.
    ''' </summary>
    Private Sub UpdatePricingData()
        Dim errorCounter As Integer
        While True
            Try
                gexJobPrice.UpdateData()
                ' GetChanges returns Nothing when no row was added, changed or deleted, so an
                ' unchanged table skips the database round trip.
                Dim dtPricingChanges As PriceDataTable = CType(dtPrice.GetChanges(), PriceDataTable)

                If Not dtPricingChanges Is Nothing AndAlso dtPricingChanges.Rows.Count > 0 Then
                    Using priceDA As New DispatcherDSTableAdapters.PriceTableAdapter
                        priceDA.Connection = DispatcherConn
                        ' The full table is passed, and the adapter writes only the changed rows;
                        ' DataChanged is set only when at least one row was affected.
                        If priceDA.Update(dtPrice) > 0 Then
                            m_DataChanged = True
                        End If
                    End Using
                End If
                Exit Sub
            Catch ex As Exception
                errorCounter += 1
                If HandledException(
                    ex,
                    System.Reflection.MethodBase.GetCurrentMethod().Name.ToString,
                    errorCounter) Then Continue While Else Exit Sub
            End Try
        End While
    End Sub
    ''' <summary>
    ''' Fills only when the pricing panel is open and a client is present. The try-and-retry loop
    ''' works the same way as in UpdatePricingData.
    ''' </summary>
    Private Sub LoadPricingData()
        Dim errorCounter As Integer
        While True
            Try
                If Not upnSpecialPricing.Closed AndAlso
                    Not clientsRecords Is Nothing AndAlso
                    clientsRecords.Count > 0 Then
                    Using priceDA As New DispatcherDSTableAdapters.PriceTableAdapter
                        priceDA.Connection = DispatcherConn
                        priceDA.FillByClientRID(dtPrice, clientsRecords.Item(0).cliClientRID)
                    End Using
                End If
                Exit While
            Catch ex As Exception
                errorCounter += 1
                If HandledException(
                    ex,
                    System.Reflection.MethodBase.GetCurrentMethod().Name.ToString,
                    errorCounter) Then Continue While Else Exit While
            End Try
        End While
    End Sub
#End Region

#Region " Client Data "
    Private Sub gexClients_RecordUpdated(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles gexClients.RecordUpdated

        ' The current row's DataRow is the bound DispatchGateClient; the TryCast yields Nothing
        ' for any other row object, and then nothing is saved.
        Dim client As DispatchGateClient = TryCast(gexClients.CurrentRow.DataRow, DispatchGateClient)

        If Not client Is Nothing Then
            Dim clientSaved As Boolean
            If isNewClient Then
                LogMessage(
                    "Inserting new client data for Client [{1}] ({0})",
                    Reflection.MethodBase.GetCurrentMethod().Name.ToString,
                    client.cliCompany)

                Dim result As DataInsertResult = DataManager.Instance.InsertClient(client)
                ' A failed client save does not clear a True left by an earlier pricing save.
                clientSaved = result.Succeeded
                ' The RID is recorded even when the insert fails, so NewClientRID reflects the
                ' last insert attempt.
                m_NewClientRID = result.NewRID
                ' Once inserted, the card's record is that client, so later saves update it.
                If result.Succeeded Then client.cliClientRID = m_NewClientRID
                ' Only a successful insert switches the card to update mode; after a failure the
                ' next commit inserts again.
                isNewClient = Not result.Succeeded
            Else
                LogMessage(
                    "Updating client data for Client RID [{1}] ({0})",
                    Reflection.MethodBase.GetCurrentMethod().Name.ToString,
                    client.cliClientRID)

                clientSaved = DataManager.Instance.UpdateClient(client)
            End If
            If clientSaved Then m_DataChanged = True

            'Show error message if save failed
            If Not clientSaved Then
                MessageBox.Show(
                    "A problem occurred updating the client, the changes were unable to be saved, please try again." & _
                    ICU.NewLine(2) & _
                    "If you require assistance please contact software support.",
                    ProductTitle,
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Becomes True after any successful client save or price write and is never reset, so the
    ''' caller can tell whether anything was stored while the card was open.
    ''' </summary>
    Friend ReadOnly Property DataChanged As Boolean
        Get
            Return m_DataChanged
        End Get
    End Property

    Public ReadOnly Property NewClientRID As Integer
        Get
            Return m_NewClientRID
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Closes without calling UpdateData, so a cell still being edited is not committed or saved.
    ''' </summary>
    Private Sub tsbCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The columns cliDate1 to cliDate3 hide the time picker, so they are edited as dates only; all
    ''' other date columns show both pickers.
    ''' </summary>
    Private Sub gexClients_InitCustomEdit(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.InitCustomEditEventArgs) Handles gexClients.InitCustomEdit
        With dtPicker
            If Not e.Value Is Nothing AndAlso
               Not TypeOf e.Value Is DBNull Then
                .DatePicker.Value = CDate(e.Value)
                .TimePicker.Enabled = True
                .TimePicker.Visible = Not (e.Column.Key.Equals("cliDate1") Or
                                           e.Column.Key.Equals("cliDate2") Or
                                           e.Column.Key.Equals("cliDate3"))

                .TimePicker.Value = CDate(e.Value)
            Else
                ' An empty cell starts at the current time with the seconds removed, so 14:32:47
                ' becomes 14:32:00.
                Dim value As Date = ICU.DateNow()
                .DatePicker.Value = value.AddSeconds(-value.Second)
                .TimePicker.Enabled = True
                .TimePicker.Visible = Not (e.Column.Key.Equals("cliDate1") Or
                                           e.Column.Key.Equals("cliDate2") Or
                                           e.Column.Key.Equals("cliDate3"))

                ' For the date-only columns the hidden time picker is set to today's date; for the
                ' others it gets the same seconds-trimmed time as the date picker.
                .TimePicker.Value = CDate(IIf(Not (e.Column.Key.Equals("cliDate1") Or
                                             e.Column.Key.Equals("cliDate2") Or
                                             e.Column.Key.Equals("cliDate3")),
                                        value.AddSeconds(-value.Second),
                                        ICU.DateToday()))
            End If
        End With

        e.EditControl = dtPicker
    End Sub

    Private Sub gexClients_EndCustomEdit(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.EndCustomEditEventArgs) Handles gexClients.EndCustomEdit

        ' A pending clear wins over the picker's value: the cell is set to Nothing both in the
        ' event and on the grid, and the flag is reset so later edits keep their dates.
        If Not e.CancelUpdate Then
            If allowSetDateToNull Then
                e.Value = Nothing
                gexClients.SetValue(e.Column.Key, Nothing)
                allowSetDateToNull = False
            ElseIf e.Value Is Nothing OrElse
                   Not e.Value.Equals(dtPicker.DatePicker.Value) Then
                ' Otherwise the cell takes the date picker's value whenever the old value was
                ' empty or differs from it.
                e.Value = dtPicker.DatePicker.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only date columns act on the button: it arms the clear flag and enters edit mode, so the
    ''' edit that follows ends with the cell set to Nothing.
    ''' </summary>
    Private Sub gexClients_ColumnButtonClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.ColumnActionEventArgs) Handles gexClients.ColumnButtonClick
        If e.Column.DataTypeCode = TypeCode.DateTime Then
            allowSetDateToNull = True
            gexClients.EditMode = Janus.Windows.GridEX.EditMode.EditOn
        End If
    End Sub
End Class
