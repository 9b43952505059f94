' A user control that loads the users table into a Janus GridEX, fills the grid's lookup lists and
' writes every grid add, update or delete straight back to the database through one shared table
' adapter. Its checkboxes show and set the login, dispatch-centre and client-protection options,
' and the dispatch-centre option decides which grid columns are visible. A user row named "admin"
' is shielded: only its password can be edited, it cannot be deleted, and it is shaded. A flag
' that is set only after loading finishes keeps the checkbox handler from reacting to the values
' that loading itself assigns.
Option Explicit On

Imports System.ComponentModel
Imports Lorrinix.Common.DataAccess
Imports Lorrinix.Common.Helpers
Imports Janus.Windows.GridEX

Public Class ucUsers

#Region "Control Events"

    ''' <summary>
    ''' Stays False while LoadUserData runs, whether from the constructor or from RefreshUsers. This
    ''' makes chk_CheckedChanged ignore the CheckedChanged events raised when loading copies Options
    ''' into the checkboxes.
    ''' </summary>
    Private ucHasInitialized As Boolean

    ''' <summary>
    ''' The adapter and table are shared by loading and saving. The grid is bound to dtUsers, so
    ''' UpdateUsersData finds the grid's pending edits in this same table.
    ''' </summary>
    Private taUsers As New dispatchGate.DispatcherDSTableAdapters.UsersTableAdapter
    Private dtUsers As New DispatcherDS.UsersDataTable

    Public WriteOnly Property GroupImage As Image
        Set(value As Image)
            If value IsNot Nothing Then
                grpUsers.Image = value
            Else
                grpUsers.Image = Nothing
            End If
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LogMessage("Loading {0} user control ({0}_New)", Me.GetType.Name)

        SetGridEmptyStringDefaults(gexUsers)

        ' Runs before ucHasInitialized is set, so the checkbox values it assigns cause no option
        ' writes or prompts.
        LoadUserData()

        ucHasInitialized = True

    End Sub

#End Region

#Region "Populate"

    ''' <summary>
    ''' Fills dtUsers, fills three value lists, binds the grid and then syncs the checkboxes with
    ''' Options. On an exception the whole body runs again for as long as HandledException returns
    ''' True for the attempt count i; any other result leaves the loop.
    ''' </summary>
    Private Sub LoadUserData()

        ' Log a message to indicate which method we have started running.
        LogMessage("Loading user data ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)

        Dim i As Int32
        Dim ex As Exception
        Do

            Try
                With taUsers
                    ' The connection is assigned here before Fill. UpdateUsersData uses the same
                    ' adapter without setting a connection, so it relies on this step having run.
                    .Connection = DispatcherConn
                    .Fill(dtUsers)
                End With

                ' Fill  User Web Access Level combo
                FillValueList(gexUsers, "usrWebAccLv", "Key", "Value", _
                              EnumHelper.ToListInt32(GetType(DispatchGateEnums.AccessLevel)), _
                              "", False, 0, "")

                ' Fill Users Desktop Access Level combo
                FillValueList(gexUsers, "usrDesktopAccLv", "Key", "Value", _
                              EnumHelper.ToListInt32(GetType(DispatchGateEnums.AccessLevel)), _
                              "", False, 0, "")

                ' Fill  User Default Dispatch Centres combo
                FillValueList(gexUsers, "usrDispatchCentreRID", "dcrRID", "dcrName", DataManager.Instance.GetDispatchCentres(), _
                              "", False, 0, "")

                gexUsers.DataSource = dtUsers

                SetGridColumnVisibilty()

                chkEnableUserLogins.Checked = Options.optRequireUserLogin
                ' When logins are not required, the dispatch-centre option is forced off and its
                ' checkbox is disabled. The grid columns are then computed a second time so the
                ' two dispatch-centre columns are hidden under the new option value.
                If Options.optRequireUserLogin Then
                    chkUseDispatchCentres.Enabled = True
                    chkUseDispatchCentres.Checked = Options.optUseDispatchCentre
                Else
                    chkUseDispatchCentres.Enabled = False
                    Options.optUseDispatchCentre = False
                    SetGridColumnVisibilty()
                End If
                chkPasswordProtectClients.Checked = Options.optProtectClients


            Catch exp As Exception ' Catch all remaining errors
                ex = exp

                ' Log a message to indicate that an exception has occurred.
                LogMessage(LogSeverity.Error, _
                    "An error occurred loading Users ({0}_New)", System.Reflection.MethodBase.GetCurrentMethod.Name)

                ' Starts at 0, so the first failure passes 1 to HandledException, the second
                ' passes 2, and so on.
                i = i + 1

                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, i) Then Continue Do
                Exit Do
            End Try

            ' Reached only when the Try body succeeds, so a successful run makes exactly one pass.
            Exit Do
        Loop

    End Sub

#End Region

#Region "GridEx Events"

    ''' <summary>
    ''' Fills blank cells of the new row before it is committed. Both access levels default to 0,
    ''' the dispatch centre defaults to Options.DispatchCentreLockId and view-all defaults to True.
    ''' Each test treats DBNull and whitespace-only text as blank.
    ''' </summary>
    Private Sub gexUsers_AddingRecord(sender As Object, e As CancelEventArgs) Handles gexUsers.AddingRecord

        Try
            Dim dr As GridEXRow = gexUsers.GetRow

            ' Add Default AccessLevel
            If dr.Cells("usrWebAccLv").Value Is DBNull.Value OrElse _
                    String.IsNullOrEmpty(dr.Cells("usrWebAccLv").Value.ToString.Trim) Then
                dr.Cells("usrWebAccLv").Value = 0
            End If

            ' Add Default AccessLevel
            If dr.Cells("usrDesktopAccLv").Value Is DBNull.Value OrElse _
                    String.IsNullOrEmpty(dr.Cells("usrDesktopAccLv").Value.ToString.Trim) Then
                dr.Cells("usrDesktopAccLv").Value = 0
            End If

            ' Default Dispatch Centre
            If dr.Cells("usrDispatchCentreRID").Value Is DBNull.Value OrElse _
                    String.IsNullOrEmpty(dr.Cells("usrDispatchCentreRID").Value.ToString.Trim) Then
                dr.Cells("usrDispatchCentreRID").Value = Options.DispatchCentreLockId
            End If

            ' Default View All Dispatch Centres
            If dr.Cells("usrViewAllDispatchCentres").Value Is DBNull.Value OrElse _
                    String.IsNullOrEmpty(dr.Cells("usrViewAllDispatchCentres").Value.ToString.Trim) Then
                dr.Cells("usrViewAllDispatchCentres").Value = True
            End If

            ' Cancel if a User Name has not been added
            If dr.Cells("usrName").Value Is DBNull.Value OrElse _
                    String.IsNullOrEmpty(dr.Cells("usrName").Value.ToString.Trim) Then
                e.Cancel = True
            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' On the row whose name is "admin" (any letter case), every column except usrPassword is
    ''' read-only. For example, an "Admin" row can have its password changed but not its access
    ''' levels. The local gexUsers hides the field of the same name.
    ''' </summary>
    Private Sub gexUsers_EditingCell(sender As Object, e As EditingCellEventArgs) Handles gexUsers.EditingCell

        Try
            Dim gexUsers As GridEX = TryCast(sender, GridEX)

            If gexUsers IsNot Nothing Then
                If gexUsers.CurrentRow.Cells("usrName").Value.ToString.ToLower.Equals("admin") AndAlso _
                    Not e.Column.Key.Equals("usrPassword") Then
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try

    End Sub

    Private Sub gexUsers_DeletingRecord(sender As Object, e As RowActionCancelEventArgs) Handles gexUsers.DeletingRecord

        ' AndAlso short-circuits, so group and other non-record rows, and rows with a DBNull name,
        ' are never compared with "admin".
        If e.Row.RowType = RowType.Record _
            AndAlso e.Row.Cells("usrName").Value IsNot DBNull.Value _
            AndAlso e.Row.Cells("usrName").Value.ToString.ToLower.Equals("admin") Then

            e.Cancel = True

            MessageBox.Show("You can only update this record, it is required by the system", ProductTitle, _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Shades every cell of the admin row except the password cell WhiteSmoke, giving each cell a
    ''' new format style. Unlike the editing check, the name is trimmed here before the comparison.
    ''' </summary>
    Private Sub gexUsers_FormattingRow(sender As Object, e As RowLoadEventArgs) Handles gexUsers.FormattingRow

        If e.Row.RowType = RowType.Record _
                AndAlso e.Row.Cells("usrName").Value IsNot DBNull.Value _
                AndAlso e.Row.Cells("usrName").Value.ToString.ToLower.Trim.Equals("admin") Then

            For Each gcl As GridEXColumn In gexUsers.RootTable.Columns
                If Not gcl.Key.Equals("usrPassword") Then

                    e.Row.Cells(gcl.Key).FormatStyle = New GridEXFormatStyle
                    e.Row.Cells(gcl.Key).FormatStyle.BackColor = Color.WhiteSmoke
                    ' Cancels any pending edit on the admin row whenever it is formatted.
                    e.Row.Cells(gcl.Key).Row.CancelEdit()

                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' The add, delete and update events all persist to the database at once through
    ''' UpdateUsersData.
    ''' </summary>
    Private Sub gexUsers_RecordAdded(sender As Object, e As EventArgs) Handles gexUsers.RecordAdded
        UpdateUsersData()
    End Sub

    Private Sub gexUsers_RecordsDeleted(sender As Object, e As EventArgs) Handles gexUsers.RecordsDeleted
        UpdateUsersData()
    End Sub

    Private Sub gexUsers_RecordUpdated(sender As Object, e As EventArgs) Handles gexUsers.RecordUpdated
        UpdateUsersData()
    End Sub

    ''' <summary>
    ''' GetChanges returns Nothing when no row has been added, changed or deleted, so Update runs
    ''' only when there is something to save. Fill then re-reads the table from the database.
    ''' Failures are retried in the same way as in LoadUserData.
    ''' </summary>
    Private Sub UpdateUsersData()

        Dim i As Int32
        Dim ex As Exception
        Do

            Try
                Dim dt As DispatcherDS.UsersDataTable = dtUsers.GetChanges

                If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
                    taUsers.Update(dtUsers)
                    taUsers.Fill(dtUsers)
                End If
            Catch exp As Exception ' Catch all remaining errors
                ex = exp

                i = i + 1

                If HandledException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, i) Then Continue Do
                Exit Do
            End Try

            Exit Do
        Loop

    End Sub

#End Region

#Region "Controls Events"

    Public Sub RefreshUsers()
        ' Cleared around the reload for the same reason as in the constructor, so the reload
        ' raises no option writes or prompts.
        ucHasInitialized = False

        LoadUserData()

        ucHasInitialized = True
    End Sub

    ''' <summary>
    ''' A single handler serves all three checkboxes and picks its branch by comparing the sender's
    ''' Name.
    ''' </summary>
    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseDispatchCentres.CheckedChanged, chkPasswordProtectClients.CheckedChanged, chkEnableUserLogins.CheckedChanged

        If ucHasInitialized Then

            Dim chk As CheckBox = TryCast(sender, CheckBox)
            If Not chk Is Nothing Then
                LogMessage("{1} check changed to [{2}] ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, chk.Name, chk.Checked.ToString)
                Select Case chk.Name
                    Case chkEnableUserLogins.Name
                        Select Case chk.Checked
                            Case False
                                ' Turning logins off while dispatch centres are in use asks the
                                ' user first. On Yes, unchecking chkUseDispatchCentres raises its
                                ' own CheckedChanged, which clears optUseDispatchCentre and hides
                                ' the columns. On No, re-checking this box raises CheckedChanged
                                ' again and takes the True branch, which sets optRequireUserLogin
                                ' back to True.
                                If Options.optUseDispatchCentre Then
                                    If MessageBox.Show("Unchecking User Logins will not allow Dispatch Centres to be used." & ICU.NewLine(1) & _
                                                       "Do you want to continue?", ProductTitle, _
                                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                        chkUseDispatchCentres.Checked = False
                                        chkUseDispatchCentres.Enabled = False
                                        Options.optRequireUserLogin = False
                                    Else
                                        chk.Checked = True
                                    End If
                                Else
                                    chkUseDispatchCentres.Enabled = False
                                    Options.optRequireUserLogin = False
                                End If
                            Case True
                                chkUseDispatchCentres.Enabled = True
                                Options.optRequireUserLogin = True
                        End Select

                    Case chkUseDispatchCentres.Name
                        Options.optUseDispatchCentre = chk.Checked
                        SetGridColumnVisibilty()

                    Case chkPasswordProtectClients.Name
                        Options.optProtectClients = chk.Checked

                End Select

            End If
        End If
    End Sub

    ''' <summary>
    ''' The two dispatch-centre columns follow optUseDispatchCentre. The web access level column
    ''' follows DataManager.Instance.IsFieldAgentActive.
    ''' </summary>
    Private Sub SetGridColumnVisibilty()
        gexUsers.RootTable.Columns("usrDispatchCentreRID").Visible = Options.optUseDispatchCentre
        gexUsers.RootTable.Columns("usrViewAllDispatchCentres").Visible = Options.optUseDispatchCentre
        gexUsers.RootTable.Columns("usrWebAccLv").Visible = _
            DataManager.Instance.IsFieldAgentActive
    End Sub

#End Region

End Class
