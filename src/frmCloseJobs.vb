' A dialog that sets jobs to the closed status if they entered the complete status on or before a
' chosen date. The constructor defaults the date to now and builds the prompt from both status
' display names. Update sends the end of the chosen day to DataManager.CloseJobs, reports the
' returned row count and closes the form.
Option Strict On
Option Explicit On

Imports Lorrinix.dispatchGateJob

Public Class frmCloseJobs

#Region " Private Data Members "
    '' None
#End Region

#Region " Overloaded Constructors "

    ''' <summary>
    ''' Public parameterless constructor of frmCloseJobs form.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
        LogMessage("Close Jobs loading ({0})", "frmCloseJobs_New")

        Me.dtpCloseDate.Value = DateTime.Now

        Dim msg = "Click Update to set Jobs to {0} that entered a status of {1} on or before the date selected below."
        lblPrompt.Text = String.Format(msg, StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Closed), StatusDisplayNameHashtable(DispatchGateEnums.JobStatus.Complete))
    End Sub


#End Region

#Region " Event Handlers "

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Cursor.Current = Cursors.WaitCursor

        ' The time is forced to 23:59:59 so jobs from any time on the chosen day qualify; a date
        ' picked at 09:15 still covers that whole day.
        Dim asOf As Date = New Date(Me.dtpCloseDate.Value.Year, Me.dtpCloseDate.Value.Month, Me.dtpCloseDate.Value.Day, 23, 59, 59)
        LogMessage("Closing jobs up to the date of {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), asOf.ToString("s"))
        Dim rows As Integer = DataManager.Instance().CloseJobs(asOf)

        Cursor.Current = Cursors.Default

        Dim msg As String = String.Empty
        ' A negative count means failure and zero means nothing matched. Otherwise the plural
        ' suffix is added, so 1 gives "1 job record." and 3 gives "3 job records."
        Select Case rows
            Case Is < 0
                msg = "An error occurred closing jobs, please try again or contact software support."

            Case 0
                msg = "No completed records were found, no job records closed."

            Case Else
                msg = String.Format("Close Jobs updated {0} job record{1}.", rows, IIf(rows = 1, "", "s")).Trim()

        End Select

        MessageBox.Show(msg, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' The form closes after every outcome, including an error.
        Me.Close()
    End Sub

    Private Sub frmCloseJobs_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        LogMessage("Close Jobs closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod().Name.ToString(), e.CloseReason.ToString())
    End Sub

#End Region

End Class
