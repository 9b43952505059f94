' Prompts for one value and combines it with the operator configured on the report selection to
' build a SQL WHERE fragment and a matching English description. The constructor stores the
' selection and then calls SetPromptOptions, which reads the field name, display name and operator
' and writes the title label; it must run after InitializeComponent. GetFilterCritera is called
' later to turn the text box into a ReportCriteria. Fields whose data type starts with lower-case
' "n" get an unquoted invariant-culture number; all others get a quoted string with single quotes
' doubled. The KeyPress handler limits typing for numeric fields.
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ucTextNumericPrompt
	Implements IReportPrompt

	Private fieldName As String
	''' <summary>
	''' Holds the segments of rpsControlSQLOptions split on ';'; only the first segment is read, and
	''' it becomes the operator.
	''' </summary>
	Private options() As String
	Private displayName As String
	''' <summary>
	''' Starts as an empty string, so GetFilterCritera can still call ToLower when SetPromptOptions
	''' never assigned it; an empty operator falls into Case Else.
	''' </summary>
	Private [operator] As String = String.Empty

	Private m_ReportSelection As LansatoReportSelection

	Public Sub New(ByVal reportSelection As LansatoReportSelection)
		' This call is required by the Windows Form Designer.
		InitializeComponent()

		m_ReportSelection = reportSelection

		SetPromptOptions()

	End Sub

	Private Sub SetPromptOptions()
		Try
			fieldName = m_ReportSelection.rpsFieldName
			' For example, "startswith;abc" yields the operator "startswith"; the remaining
			' segments are kept but never read.
			options = Split(m_ReportSelection.rpsControlSQLOptions, ";")
			If options.Length > 0 Then
				[operator] = options(0)
			End If
			displayName = m_ReportSelection.rpsSelectionDisplayName

			lblPromptTitle.Text = String.Format("{0} {1}", displayName, [operator])
		Catch ex As Exception
			' The error is logged and swallowed, so the control is still built, but any fields not
			' yet assigned stay Nothing.
			LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
		End Try
	End Sub

	''' <summary>
	''' Reformats the value with the invariant culture so the SQL always uses '.' as the decimal
	''' point. For example, "1,234.50" parses as 1234.50 and returns "1234.50". Text that does not
	''' parse, such as "12a", returns the literal NULL and gives "Qty = NULL".
	''' </summary>
	Private Function ToSqlNumber(ByVal value As String) As String
		Dim number As Decimal
		If Decimal.TryParse(value, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture, number) Then
			Return number.ToString(System.Globalization.CultureInfo.InvariantCulture)
		End If
		Return "NULL"
	End Function

	Public Function GetFilterCritera() As ReportCriteria Implements IReportPrompt.GetFilterCritera
		Dim reportCritera As New ReportCriteria()
		With reportCritera
			' An empty box skips every branch, and the new ReportCriteria is returned untouched.
			If Not String.IsNullOrEmpty(txtTextNumeric.Text) Then
				' ToLower makes the match case-insensitive, so "Contains" and "CONTAINS" both
				' reach the contains case.
				Select Case [operator].ToLower()
					Case "="
						' StartsWith is case-sensitive here, so only a data type beginning with
						' lower-case "n" takes the numeric path.
						If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
							.SQLWhere = String.Format("{0} = {1}", fieldName, ToSqlNumber(txtTextNumeric.Text))
							.EnglishWhere = String.Format("{0} equals {1}", displayName, txtTextNumeric.Text)
						Else
							.SQLWhere = String.Format("{0} = '{1}'", fieldName, txtTextNumeric.Text.Replace("'", "''"))
							.EnglishWhere = String.Format("{0} equals '{1}'", displayName, txtTextNumeric.Text)
						End If
					Case "contains"
						' For numeric fields, contains becomes exact equality; LIKE patterns are
						' built only for text.
						If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
							.SQLWhere = String.Format("{0} = {1}", fieldName, ToSqlNumber(txtTextNumeric.Text))
							.EnglishWhere = String.Format("{0} equals {1}", displayName, txtTextNumeric.Text)
						Else
							' Quotes are doubled before the value is wrapped, so O'Brien becomes
							' '%O''Brien%'.
							.SQLWhere = String.Format("{0} LIKE '%{1}%'", fieldName, txtTextNumeric.Text.Replace("'", "''"))
							.EnglishWhere = String.Format("{0} contains '{1}'", displayName, txtTextNumeric.Text)
						End If
					Case "startswith"
						If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
							.SQLWhere = String.Format("{0} = {1}", fieldName, ToSqlNumber(txtTextNumeric.Text))
							.EnglishWhere = String.Format("{0} equals {1}", displayName, txtTextNumeric.Text)
						Else
							.SQLWhere = String.Format("{0} LIKE '{1}%'", fieldName, txtTextNumeric.Text.Replace("'", "''"))
							.EnglishWhere = String.Format("{0} starts with '{1}'", displayName, txtTextNumeric.Text)
						End If
					' Each operator is applied as configured.
					Case ">=", ">"
						If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
							' Placeholder {2} puts the configured operator into the SQL verbatim,
							' so ">" and ">=" both appear as typed, while the English text says
							' "greater than" for both.
							.SQLWhere = String.Format("{0} {2} {1}", fieldName, ToSqlNumber(txtTextNumeric.Text), [operator])
							.EnglishWhere = String.Format("{0} greater than {1}", displayName, txtTextNumeric.Text)
						Else
							.SQLWhere = String.Format("{0} {2} '{1}'", fieldName, txtTextNumeric.Text.Replace("'", "''"), [operator])
							.EnglishWhere = String.Format("{0} greater than '{1}'", displayName, txtTextNumeric.Text)
						End If
					Case "<=", "<"
						If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
							.SQLWhere = String.Format("{0} {2} {1}", fieldName, ToSqlNumber(txtTextNumeric.Text), [operator])
							.EnglishWhere = String.Format("{0} less than {1}", displayName, txtTextNumeric.Text)
						Else
							.SQLWhere = String.Format("{0} {2} '{1}'", fieldName, txtTextNumeric.Text.Replace("'", "''"), [operator])
							.EnglishWhere = String.Format("{0} less than '{1}'", displayName, txtTextNumeric.Text)
						End If
					Case Else
						.SQLWhere = String.Empty
						.EnglishWhere = String.Empty
						LogMessage("Unknown operator, no filter criteria created for {1}({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), m_ReportSelection.ToString())
				End Select
			End If
		End With
		Return reportCritera
	End Function

	Private Sub txtTextNumeric_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTextNumeric.KeyPress
		' For numeric fields, only character codes 8 (backspace), 46 ('.') and 48–57 ('0'–'9')
		' pass. Setting Handled drops any other key, such as '-' or a letter.
		If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
			If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 46) Then
				If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
					e.Handled = True
				End If
			End If
		End If
	End Sub
End Class
