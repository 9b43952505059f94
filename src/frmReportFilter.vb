' Builds a modal form with one prompt control per report selection, chosen by its data type code.
' On Apply it joins each prompt's SQL and English filter text with AND into a result object. The
' caller reads FilterDialogResult after ShowDialog returns, and it stays Cancel with empty
' criteria unless Apply was clicked.
Option Explicit On
Option Infer Off

Imports System.Text
Imports Lorrinix.dispatchGate.DispatchGateEnums
Imports System.Collections.ObjectModel

#Region "Report Filter Classes"

Public Class ReportCriteria
    Public Property SQLWhere As String = String.Empty
    Public Property EnglishWhere As String = String.Empty
End Class

Public Class ReportFilterDialogResult

    Friend Property DialogResult() As DispatchGateDialogResult = DispatchGateDialogResult.Cancel

    Public Property Criteria() As New ReportCriteria

End Class

#End Region

Public Class frmReportFilter

#Region "Variables declarations"

    Private m_FilterDialogResult As ReportFilterDialogResult

    Private m_SelectionCriteria As New Collections.ObjectModel.Collection(Of LansatoReportSelection)

#End Region

#Region "Public properites"

    Public ReadOnly Property FilterDialogResult() As ReportFilterDialogResult
        Get
            Return m_FilterDialogResult
        End Get
    End Property

#End Region

    Public Sub New(ByVal selectionCriteria As Collection(Of LansatoReportSelection))

        ' This call is required by the designer.
        InitializeComponent()


        LogMessage("Loading Report Filter ({0})", "frmReportFilter_New")

        Try

            ' This is created before the controls are built, so FilterDialogResult is set even if
            ' building fails, and its DialogResult defaults to Cancel.
            m_FilterDialogResult = New ReportFilterDialogResult()

            m_SelectionCriteria = selectionCriteria

            ' With no selections, the designer's controls in tlpControls are left in place.
            If m_SelectionCriteria.Count > 0 Then

                tlpControls.Controls.Clear()

                AddFilterControls()

            End If

        Catch ex As Exception
            LogException(ex, "frmReportFilter_New")
        End Try


    End Sub

    Private Sub AddFilterControls()

        tlpControls.RowStyles(0) = New RowStyle(SizeType.AutoSize)

        Dim rowCounter As Integer

        For Each selection As LansatoReportSelection In m_SelectionCriteria

            Dim c As New UserControl()

            ' Type codes map in pairs to prompt types; for example "dr" or "dtr" gives a date
            ' range prompt. Any other code is logged and gets no row.
            Select Case selection.rpsDataType

                Case "d", "dt"

                    c = New ucDatePrompt(selection)

                Case "dr", "dtr"

                    c = New ucDateRangePrompt(selection)

                Case "t", "n"

                    c = New ucTextNumericPrompt(selection)

                Case "tr", "nr"

                    c = New ucTextNumericRangePrompt(selection)

                Case "cbo", "ncbo"

                    c = New ucComboBoxPrompt(selection)

                Case Else
                    LogMessage("Unknown selection criteria data type [{1}] ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, selection.rpsDataType)
                    Continue For
            End Select

            tlpControls.Controls.Add(c, 0, rowCounter)
            ' The panel grows by each added prompt's height. rowCounter advances only for added
            ' prompts, so skipped selections leave no empty rows.
            pnlCrystalReportFilter.Height += c.Height
            rowCounter += 1

        Next

    End Sub

    Private Sub frmReportFilter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        LogMessage("Report Filter closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString, e.CloseReason.ToString())

    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click

        ' Criteria and OK are set only here, so closing the form any other way leaves Cancel and
        ' empty criteria.
        With m_FilterDialogResult
            .Criteria = GetCriteriaSQLWhere()
            .DialogResult = DispatchGateDialogResult.OK
        End With

        Me.Close()

    End Sub

    Private Function GetCriteriaSQLWhere() As ReportCriteria

        Dim reportCriteria As New ReportCriteria

        Dim sqlWhere As New StringBuilder
        Dim englishWhere As New StringBuilder

        Dim clause As String = String.Empty

        For Each ctl As Control In tlpControls.Controls

            Dim rpt As IReportPrompt = TryCast(ctl, IReportPrompt)

            If rpt IsNot Nothing Then

                Dim criteria As ReportCriteria = rpt.GetFilterCritera()

                ' Prompts with empty SQL text add nothing. The clause is empty for the first one
                ' used and AND after that, so prompts giving "a=1", "" and "b=2" yield "a=1 AND
                ' b=2" after Trim.
                If Not String.IsNullOrEmpty(criteria.SQLWhere) Then
                    sqlWhere.AppendFormat(" {0} {1}", clause, criteria.SQLWhere)
                    englishWhere.AppendFormat(" {0} {1}", clause, criteria.EnglishWhere)
                    clause = "AND"
                End If

            End If

        Next

        ' Trim removes the leading spaces left by the first format, and with no non-empty prompts
        ' both strings end up empty.
        reportCriteria.SQLWhere = sqlWhere.ToString.Trim
        reportCriteria.EnglishWhere = englishWhere.ToString.Trim

        Return reportCriteria
    End Function

End Class
