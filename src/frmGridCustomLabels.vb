' Shows the custom field labels for clients or jobs in an editable grid and saves edited labels to
' the database when the form closes. The constructor sets the group caption from the table enum,
' styles the grid, then fills a private data table filtered by the enum's name and binds it to the
' grid. Edits set a changed flag, and closing commits pending grid edits before the changed rows
' are written back one at a time. Callers can read DataChanged afterwards to learn whether
' anything was edited.
Option Strict On
Option Explicit On

Imports Janus.Windows.GridEX

Public Class frmGridCustomLabels
    ''' <summary>
    ''' Shared by load and save: its row states are what GetChanges reads, so it must stay the
    ''' grid's data source.
    ''' </summary>
    Private dt As ZenveraLibDS.zenveraCustomLabelsDataTable = New ZenveraLibDS.zenveraCustomLabelsDataTable

    ' Based on the table name Job or (Client) set up the different Grid Column options
    Dim m_TableName As DispatchGateEnums.CustomLabelTableName

    ' gets set when the custom label data is updated.
    Private m_DataChanged As Boolean


#Region " Getters and Setters "

    Friend ReadOnly Property DataChanged() As Boolean
        Get
            Return m_DataChanged
        End Get
    End Property

#End Region

#Region " Form Code "

    ' Table name will set grid attributes and data to be displayed
    Friend Sub New(tableName As DispatchGateEnums.CustomLabelTableName)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Arguments fill the placeholders in order, so {0} is the method name and {1} the table
        ' name.
        LogMessage("Grid Custom Labels loading for table [{1}] ({0})", "frmGridCustomLabels_New", tableName.ToString())

        m_TableName = tableName

        ' Any other enum value keeps the caption set in the designer.
        Select Case m_TableName
            Case DispatchGateEnums.CustomLabelTableName.Clients
                grpCustomLabels.Text = "Client's Custom Labels"
            Case DispatchGateEnums.CustomLabelTableName.Jobs
                grpCustomLabels.Text = "Job Field's Custom Labels"
        End Select

        SetGridOptions()
        LoadCustomLabelData()
    End Sub

    ' Commits pending grid edits and saves any changed labels before the form closes
    Private Sub frmGridCustomLabels_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits a label still being edited into dt, so it is counted before the flag is checked
        ' and the changes are collected.
        gexCustomLabels.UpdateData()

        If m_DataChanged Then
            UpdateCustomLabelData()
        End If

        LogMessage("Grid Custom Labels closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString(), e.CloseReason.ToString())

    End Sub

#End Region

#Region " Methods & Functions "

    Private Sub SetGridOptions()

        ' A cleared label cell stores an empty string as its value.
        gexCustomLabels.RootTable.Columns("flbFieldLabel").EmptyStringValue = String.Empty

        ' Set the colour of columns that don't allow edit options
        For Each _GridColumn As GridEXColumn In gexCustomLabels.RootTable.Columns
            ' Read-only columns get a distinct back colour so users can see which cells they
            ' cannot edit.
            If _GridColumn.EditType = EditType.NoEdit Then
                _GridColumn.CellStyle.BackColor = DEFAULT_NOEDIT_COLOR
            End If
        Next

    End Sub

    Private Sub LoadCustomLabelData()
        Dim tc As Integer = 0

        ' Retry loop: tc counts failures, and HandledException decides from it whether to try
        ' again. A false result ends the loop with the grid left unbound.
        While True
            Try
                Using customLabelsTA = New ZenveraLibDSTableAdapters.zenveraCustomLabelsTableAdapter
                    customLabelsTA.Connection = ZenveraLibConn

                    ' The enum name is the filter, so Clients loads only client labels.
                    customLabelsTA.FillBy(dt, m_TableName.ToString())
                End Using

                gexCustomLabels.DataSource = dt
                Exit While
            Catch ex As Exception
                tc += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString(), tc) Then
                    Continue While
                End If

                Exit While
            End Try
        End While

    End Sub

    Private Sub UpdateCustomLabelData()
        Dim tc As Integer = 0

        While True
            Try
                ' Get any changes
                Dim dtChanges As ZenveraLibDS.zenveraCustomLabelsDataTable = CType(dt.GetChanges, ZenveraLibDS.zenveraCustomLabelsDataTable)

                If dtChanges IsNot Nothing Then
                    Using fieldLabelTableAdapter = New Lorrinix.dispatchGate.ZenveraLibDSTableAdapters.zenveraFieldLabelsTableAdapter
                        fieldLabelTableAdapter.Connection = ZenveraLibConn

                        LogMessage("Updating [{1}] custom labels ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString(), dtChanges.Rows.Count)

                        ' dt.AcceptChanges is never called, so a retry after a failure sends every
                        ' changed row again.
                        For Each _custLabelRow In dtChanges

                            ' The return value is the number of rows affected; zero or less is
                            ' logged as a warning and the loop goes on.
                            If (fieldLabelTableAdapter.UpdateLabelByRID(_custLabelRow.flbFieldLabel,
                                                                        _custLabelRow.flbRID) <= 0) Then
                                LogMessage(LogSeverity.Warning, "Update custom label failed for Label RID [{1}] custom label [{2}] ({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString(),
                                                                _custLabelRow.flbRID,
                                                                _custLabelRow.flbFieldLabel)
                            End If

                        Next
                    End Using
                End If

                Exit While
            Catch ex As Exception
                tc += 1
                If HandledException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString(), tc) Then
                    Continue While
                End If

                Exit While
            End Try
        End While

    End Sub

#End Region

#Region " Event Handlers "

    Private Sub gexCustomLabels_RecordUpdated(sender As Object, e As System.EventArgs) Handles gexCustomLabels.RecordUpdated
        ' Only this handler sets the flag, and nothing clears it while the form is open.
        m_DataChanged = True
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Closing raises FormClosing, where the save happens.
        Me.Close()
    End Sub

#End Region

End Class
