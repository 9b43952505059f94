''' <summary>
''' Lists the export reports fetched at construction and, when OK is clicked, stores the highlighted
''' one in SelectedReport for the caller to read.
''' </summary>
Public Class frmExportReportList

    Public Property SelectedReport As LansatoExportReport = Nothing

    Public Sub New()
        InitializeComponent()

        lstReports.Items.AddRange(LansatoExportReportUtilities.GetExportReports().ToArray())
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Stays Nothing if no list item is highlighted.
        Me.SelectedReport = CType(lstReports.SelectedItem, LansatoExportReport)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
