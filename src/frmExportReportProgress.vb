''' <summary>
''' Window showing which report is being exported to Excel; its Close button dismisses it.
''' </summary>
Public Class frmExportReportProgress

    ''' <summary>
    ''' Private, so callers must pass a report name.
    ''' </summary>
    Private Sub New()

        InitializeComponent()

    End Sub

    Public Sub New(ByVal reportName As String)

        InitializeComponent()

        lblPrompt.Text = String.Format("Exporting {0} to Excel...", reportName)

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
