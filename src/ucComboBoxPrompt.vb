' Builds a report filter prompt from a report selection. The selection's semicolon-separated
' options give an operator, a display column and a value column, and its SQL fills the combo box
' through one of two connections. The constructor runs SetPromptOptions, which must split the
' options before LoadComboBox reads them. After the user picks an item, GetFilterCritera turns the
' selected value into a SQL WHERE fragment and a readable description. Load errors are logged and
' leave the combo box unbound instead of failing construction.
Imports System.Windows.Forms

Public Class ucComboBoxPrompt : Implements IReportPrompt

    Private fieldName As String
    Private options() As String
    Private displayName As String
    ''' <summary>
    ''' Starts empty so that if the options are never read, the title shows no operator and
    ''' GetFilterCritera falls to its Case Else branch.
    ''' </summary>
    Private [operator] As String = String.Empty

    Private m_ReportSelection As LansatoReportSelection

    Public Sub New(ByVal reportSelection As LansatoReportSelection)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_ReportSelection = reportSelection

        SetPromptOptions()

    End Sub

    Private Sub SetPromptOptions()
        Try
            fieldName = m_ReportSelection.rpsFieldName
            ' Expected form is operator;displayColumn;valueColumn, so "=;CustName;CustID" gives
            ' operator "=", DisplayMember CustName and ValueMember CustID.
            options = Split(m_ReportSelection.rpsControlSQLOptions, ";")
            If options.Length > 0 Then
                [operator] = options(0)
            End If
            displayName = m_ReportSelection.rpsSelectionDisplayName

            lblPromptTitle.Text = String.Format("{0} {1}", displayName, [operator])

            LoadComboBox()
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString)
        End Try
    End Sub


    Private Sub LoadComboBox()

        Dim da As System.Data.OleDb.OleDbDataAdapter
        Dim conn As System.Data.OleDb.OleDbConnection
        Dim connString As String
        Dim dt As DataTable

        Try

            ' With fewer than three parts there are no column names to bind, so the combo box
            ' stays empty.
            If options.Length > 2 Then
                connString = String.Empty

                ' Values 1, 2 or the ZenveraLib name use that connection. Any other value,
                ' including 0, uses the Dispatcher connection.
                Select Case m_ReportSelection.rpsControlSqlDatabase
                    Case 1, 2, "ZenveraLib"
                        connString = ZenveraLibConn.ConnectionString
                    Case 0, "Dispatcher"
                        connString = DispatcherConn.ConnectionString
                    Case Else
                        connString = DispatcherConn.ConnectionString
                End Select

                conn = New System.Data.OleDb.OleDbConnection(connString)
                da = New System.Data.OleDb.OleDbDataAdapter(m_ReportSelection.rpsControlSQL, conn)

                dt = New DataTable
                ' OleDb errors are logged and shown but not rethrown, so binding below still runs
                ' with an empty table.
                Try
                    conn.Open()
                    da.Fill(dt)
                Catch vbExOleDb As System.Data.OleDb.OleDbException
                    modLogging.LogException(vbExOleDb, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
                    Select Case vbExOleDb.ErrorCode
                        Case -2147217865
                            MessageBox.Show("Error executing SQL for '" & m_ReportSelection.rpsFieldName & "'. The specified table was not found in the database." & ICU.NewLine(1) & _
                                            "Database: " & m_ReportSelection.rpsControlSqlDatabase.ToString, _
                                            ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Case Else
                            MessageBox.Show("There was an error executing the SQL for '" & m_ReportSelection.rpsFieldName & "'" & _
                                            ICU.NewLine(2) & "Error Code: " & vbExOleDb.ErrorCode.ToString & " Item: " & vbExOleDb.Source.ToString & ICU.NewLine(1) & vbExOleDb.Message, _
                                             ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Select
                Finally
                    ' Open may have failed, so Close runs only when the connection is not already
                    ' closed.
                    If Not (conn.State = ConnectionState.Closed) Then
                        conn.Close()
                    End If
                End Try

                With cboTextNumeric
                    .DisplayMember = options(1)
                    .ValueMember = options(2)
                    .DataSource = dt
                    .IntegralHeight = False
                    .MaxDropDownItems = ICU.GetMaxOrMin(dt.Rows.Count, 0, 15)
                    ' Leaves nothing preselected, so GetFilterCritera returns empty criteria until
                    ' the user chooses an item.
                    .SelectedIndex = -1
                End With
            End If

        Catch ex As Exception
            modLogging.LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

    Public Function GetFilterCritera() As ReportCriteria Implements IReportPrompt.GetFilterCritera
        Dim repCrit As New ReportCriteria
        ' With no usable selected value, the returned ReportCriteria is left as newly constructed.
        If Not IsDBNull(cboTextNumeric.SelectedValue) AndAlso Not String.IsNullOrEmpty(cboTextNumeric.SelectedValue) Then
            With repCrit
                Dim enclosingChar As String = "'"
                ' Data types starting with "n" go in unquoted; others are wrapped in single
                ' quotes, with embedded quotes doubled. For example, fieldName Name and value
                ' O'Neil give Name = 'O''Neil'.
                If m_ReportSelection.rpsDataType.StartsWith("n") Then
                    enclosingChar = String.Empty
                End If
                Select Case [operator].ToLower
                    Case "="
                        .SQLWhere = String.Format("{0} = {2}{1}{2}", fieldName, cboTextNumeric.SelectedValue.ToString.Replace("'", "''"), enclosingChar)
                        ' The description uses the visible text rather than the bound value. The
                        ' enclosingChar argument has no placeholder here.
                        .EnglishWhere = String.Format("{0} equals '{1}'", displayName, cboTextNumeric.Text, enclosingChar)
                    ' ">" and ">=" are used in the clause as configured, and "<" and "<="
                    ' likewise below.
                    Case ">=", ">"
                        ' The configured operator is placed into the clause as-is, so ">" and ">="
                        ' differ in SQL but share the same description.
                        .SQLWhere = String.Format("{0} {3} {2}{1}{2}", fieldName, cboTextNumeric.SelectedValue.ToString.Replace("'", "''"), enclosingChar, [operator])
                        .EnglishWhere = String.Format("{0} greater than '{1}'", displayName, cboTextNumeric.Text, enclosingChar)
                    Case "<=", "<"
                        .SQLWhere = String.Format("{0} {3} {2}{1}{2}", fieldName, cboTextNumeric.SelectedValue.ToString.Replace("'", "''"), enclosingChar, [operator])
                        .EnglishWhere = String.Format("{0} less than '{1}'", displayName, cboTextNumeric.Text, enclosingChar)
                    Case Else
                        .SQLWhere = String.Empty
                        .EnglishWhere = String.Empty

                        ' Both SQLWhere and EnglishWhere stay empty in this case, so the report
                        ' gets no filter from this prompt.
                        LogMessage("Unknown operator, no filter criteria created for {1}({0})", System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString, m_ReportSelection.ToString)
                End Select
            End With
        End If
        Return repCrit
    End Function
End Class
