' Runs the report filter form as a modal dialog over the given selection criteria and returns its
' result object, disposing the form before returning.
Option Explicit On
Option Infer Off


Public NotInheritable Class ReportFilter


#Region "Singleton Pattern"

    'Prevents the calls to the default constuctor
    Private Sub New()
    End Sub

    Private Shared frmReportFilter As frmReportFilter

#End Region

    Public Shared Function Show(reportCriteria As Collections.ObjectModel.Collection(Of LansatoReportSelection)) As ReportFilterDialogResult

        frmReportFilter = New frmReportFilter(reportCriteria)

        frmReportFilter.ShowDialog()

        ' The result is read before Dispose so the caller gets it after the form is gone.
        Dim dlgResult As ReportFilterDialogResult = frmReportFilter.FilterDialogResult

        frmReportFilter.Dispose()

        Return dlgResult

    End Function

End Class
