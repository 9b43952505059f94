''' <summary>
''' Prompts for a From and a To value on one field and builds a SQL range condition plus English
''' text. The constructor calls SetPromptOptions after InitializeComponent to read the field and
''' display names and to label both boxes. GetFilterCritera uses BETWEEN when both boxes are filled,
''' an open-ended &gt;= or &lt;= when only one is, and empty strings when neither is. Fields whose
''' data type starts with lower-case "n" get invariant-culture numbers; others get quoted strings
''' with quotes doubled. One KeyPress handler filters keys for both boxes.
''' </summary>
Public Class ucTextNumericRangePrompt
	Implements IReportPrompt

	Private fieldName As String
	Private options() As String
	Private displayName As String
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
			options = Split(m_ReportSelection.rpsControlSQLOptions, ";")
			If options.Length > 0 Then
				[operator] = options(0)
			End If
			displayName = m_ReportSelection.rpsSelectionDisplayName

			lblPromptTitle1.Text = String.Format("{0} From", displayName)
			lblPromptTitle2.Text = String.Format("{0} To", displayName)

		Catch ex As Exception
			' The error is logged and swallowed, so the control still appears, but any names not
			' yet read stay Nothing.
			LogException(ex, System.Reflection.MethodBase.GetCurrentMethod().Name.ToString())
		End Try
	End Sub

	''' <summary>
	''' Uses the same conversion as the single-value prompt: text that does not parse becomes the
	''' literal NULL, so From "10" and To "x" produce "Amount BETWEEN 10 AND NULL".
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
			' Which boxes are filled decides the shape. On a numeric field, From "5" alone gives
			' "Qty >= 5", To "9" alone gives "Qty <= 9", and both give "Qty BETWEEN 5 AND 9".
			If Not String.IsNullOrEmpty(txtTextNumeric1.Text) Then
				If Not String.IsNullOrEmpty(txtTextNumeric2.Text) Then
					If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
						' BETWEEN includes both ends, and the values go in the order entered;
						' nothing swaps them when From is larger than To.
						.SQLWhere = String.Format("{0} BETWEEN {1} AND {2}", fieldName, ToSqlNumber(txtTextNumeric1.Text), ToSqlNumber(txtTextNumeric2.Text))
						.EnglishWhere = String.Format("{0} from {1} to {2}", displayName, txtTextNumeric1.Text, txtTextNumeric2.Text)
					Else
						' Each quote is doubled inside the literals, so A'1 becomes 'A''1', and
						' the comparison is done on strings by the database.
						.SQLWhere = String.Format("{0} BETWEEN '{1}' AND '{2}'", fieldName, txtTextNumeric1.Text.Replace("'", "''"), txtTextNumeric2.Text.Replace("'", "''"))
						.EnglishWhere = String.Format("{0} from '{1}' to '{2}'", displayName, txtTextNumeric1.Text, txtTextNumeric2.Text)
					End If
				ElseIf (m_ReportSelection.rpsDataType.StartsWith("n")) Then
					.SQLWhere = String.Format("{0} >= {1}", fieldName, ToSqlNumber(txtTextNumeric1.Text))
					.EnglishWhere = String.Format("{0} greater than {1}", displayName, txtTextNumeric1.Text)
				Else
					.SQLWhere = String.Format("{0} >= '{1}'", fieldName, txtTextNumeric1.Text.Replace("'", "''"))
					.EnglishWhere = String.Format("{0} greater than '{1}'", displayName, txtTextNumeric1.Text)
				End If
			Else
				If Not String.IsNullOrEmpty(txtTextNumeric2.Text) Then
					If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
						.SQLWhere = String.Format("{0} <= {1}", fieldName, ToSqlNumber(txtTextNumeric2.Text))
						.EnglishWhere = String.Format("{0} less than {1}", displayName, txtTextNumeric2.Text)
					Else
						.SQLWhere = String.Format("{0} <= '{1}'", fieldName, txtTextNumeric2.Text.Replace("'", "''"))
						.EnglishWhere = String.Format("{0} less than '{1}'", displayName, txtTextNumeric2.Text)
					End If
				Else
					' When both boxes are empty, SQLWhere and EnglishWhere are set to empty
					' strings rather than a range.
					.SQLWhere = String.Empty
					.EnglishWhere = String.Empty
				End If

			End If
		End With
		Return reportCritera
	End Function

	''' <summary>
	''' This handler serves both boxes, so From and To follow the same rule: on numeric fields, only
	''' backspace (8), '.' (46) and digits 48–57 are accepted.
	''' </summary>
	Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTextNumeric1.KeyPress, txtTextNumeric2.KeyPress
		If (m_ReportSelection.rpsDataType.StartsWith("n")) Then
			If (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 46) Then
				If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
					e.Handled = True
				End If
			End If
		End If
	End Sub
End Class
