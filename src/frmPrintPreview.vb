' Shows a Janus GridEX print document in a preview window whose toolbar switches the zoom mode,
' pages through the preview, opens page setup and prints. The constructor attaches the document at
' actual size and hooks a PrintPage handler that writes the page count into the right footer. It
' then fills the header, footer and orientation from the grid. A PrintDocumentHeader stored in the
' grid's Tag supplies the header text and font size; otherwise the root table caption is used. The
' three view buttons are kept so that exactly one is checked.
#Region "Imports"
Imports System.Text
Imports System.Globalization
Imports Janus.Windows.GridEX
Imports System.Drawing.Printing
#End Region

Public Class frmPrintPreview

    Public Sub New(ByVal document As Janus.Windows.GridEX.GridEXPrintDocument)

        ' This call is required by the designer.
        InitializeComponent()

        LogMessage("Print Preview loading ({0})", "frmPrintPreview_New")
        Try
            ppPrintPreview.Document = document
            ppPrintPreview.Zoom = 1.0
            tsbActualSize.Checked = True
            tsbOnePage.Checked = False
            tsbTwoPages.Checked = False
            tsbPreviousPage.Enabled = False
            ' Removing before adding keeps this form's handler attached once, so each rendered
            ' page triggers one footer update.
            RemoveHandler document.PrintPage, AddressOf document_PrintPage
            AddHandler document.PrintPage, AddressOf document_PrintPage
            ' Runs after the document is assigned because it reads the settings back through
            ' ppPrintPreview.Document.
            SetHeaderFooterAndOrientation()
        Catch pr_ex As InvalidPrinterException
            ' An invalid printer is reported to the user and logged. Any other exception is only
            ' logged, so the form can still open with setup left partly done.
            MessageBox.Show("An Invalid Printer error has occurred, please check there is a default printer set up on this computer.", ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            LogException(pr_ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        Catch ex As Exception
            LogException(ex, System.Reflection.MethodBase.GetCurrentMethod.Name.ToString)
        End Try
    End Sub

#Region "Form Button Handlers"

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub tsbPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbPrint.Click
        Using myDialog As New PrintDialog
            myDialog.Document = ppPrintPreview.Document
            ' The dialog works on the previewed document, so the printer and copies chosen there
            ' apply to the Print call below.
            If myDialog.ShowDialog = DialogResult.OK Then
                ' Under Mono the preview's own print controller stays on the document and only draws pages.
                ppPrintPreview.Document.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController)
                ppPrintPreview.Document.Print()
                Me.Close()
            End If
        End Using
    End Sub

    Private Sub tsbPageSetup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbPageSetup.Click
        Using myDialog As New PageSetupDialog
            myDialog.Document = ppPrintPreview.Document
            If myDialog.ShowDialog = DialogResult.OK Then
                ' On metric regions each margin is rescaled by a factor of 2.54 between these
                ' units. For example, a margin of 100 becomes 254.
                If RegionInfo.CurrentRegion.IsMetric Then
                    With ppPrintPreview.Document.DefaultPageSettings
                        .Margins = PrinterUnitConvert.Convert(.Margins, PrinterUnit.ThousandthsOfAnInch, PrinterUnit.HundredthsOfAMillimeter)
                    End With
                End If
                ' Assigning the same document again and invalidating makes the control render the
                ' pages again with the new page settings.
                Dim doc As PrintDocument = Nothing
                doc = ppPrintPreview.Document
                ppPrintPreview.Document = doc
                ppPrintPreview.InvalidatePreview()
            End If
        End Using
    End Sub

    Private Sub tsbActualSize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbActualSize.Click
        tsbActualSize.Checked = True
        tsbOnePage.Checked = False
        tsbTwoPages.Checked = False
        With ppPrintPreview
            .Rows = 1
            .Columns = 1
            ' AutoZoom is cleared so the fixed Zoom of 1.0 holds instead of the page being fitted
            ' to the window.
            .AutoZoom = False
            .Zoom = 1.0
        End With
    End Sub

    Private Sub tsbOnePage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbOnePage.Click
        tsbActualSize.Checked = False
        tsbOnePage.Checked = True
        tsbTwoPages.Checked = False
        With ppPrintPreview
            ' AutoZoom fits the single page to the control's current size.
            .AutoZoom = True
            .Rows = 1
            .Columns = 1
        End With
    End Sub

    Private Sub tsbTwoPages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbTwoPages.Click
        tsbActualSize.Checked = False
        tsbOnePage.Checked = False
        tsbTwoPages.Checked = True
        With ppPrintPreview
            ' Two columns in one row show facing pages, and AutoZoom scales both to fit.
            .AutoZoom = True
            .Rows = 1
            .Columns = 2
        End With
    End Sub

    Private Sub tsbNextPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbNextPage.Click
        ppPrintPreview.StartPage += 1
    End Sub

    Private Sub tsbPreviousPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbPreviousPage.Click
        ppPrintPreview.StartPage -= 1
    End Sub

#End Region

    ''' <summary>
    ''' StartPage is zero-based, so Previous is disabled only while the first page is showing.
    ''' </summary>
    Private Sub ppPrintPreview_StartPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ppPrintPreview.StartPageChanged
        tsbPreviousPage.Enabled = (ppPrintPreview.StartPage > 0)
    End Sub

    Private Sub document_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim g As Janus.Windows.GridEX.GridEXPrintDocument = TryCast(sender, Janus.Windows.GridEX.GridEXPrintDocument)
        If g IsNot Nothing Then
            ' Runs as each page is rendered and reads the document's current Page and TotalPages.
            ' The third of five pages gets "Page 3 of 5".
            g.PageFooterRight = "Page " & CType(g.Page, String) & " of " & CType(g.TotalPages, String)
        End If

    End Sub

    Private Sub SetHeaderFooterAndOrientation()

        Dim g As Janus.Windows.GridEX.GridEXPrintDocument = TryCast(ppPrintPreview.Document, Janus.Windows.GridEX.GridEXPrintDocument)
        If g IsNot Nothing Then

            ' Set the footer for all the pages.
            g.PageFooterFormatStyle.FontSize = 8.25!
            ' The "g" format gives the current culture's short date and short time.
            g.PageFooterLeft = "Printed  " & ICU.DateNow.ToString("g")

            'Get the printable doc header, or check the grids root table caption,
            Dim pHeader As PrintDocumentHeader = TryCast(g.GridEX.Tag, PrintDocumentHeader)
            If pHeader IsNot Nothing Then

                g.PageHeaderFormatStyle.FontSize = pHeader.HeaderFontSize
                g.PageHeaderLeft = pHeader.HeaderLeft
                g.PageHeaderCenter = pHeader.HeaderCenter
                g.PageHeaderRight = pHeader.HeaderRight

            ElseIf (Not String.IsNullOrEmpty(g.GridEX.RootTable.Caption)) Then
                g.PageHeaderFormatStyle.FontSize = 12
                g.PageHeaderLeft = g.GridEX.RootTable.Caption
            End If

            ' To set the orientation to landscape since the reports contain many columns.
            If g.GridEX.View = View.CardView Then
                ' Card headers are turned off before printing in card view.
                g.GridEX.CardHeaders = False
            End If

            ' Table view always forces landscape. Any other view keeps landscape if it was already
            ' set, so the page is portrait only for a non-table view whose page settings were
            ' already portrait.
            If g.GridEX.View = Janus.Windows.GridEX.View.TableView Or g.DefaultPageSettings.Landscape Then
                g.DefaultPageSettings.Landscape = True
            Else
                g.DefaultPageSettings.Landscape = False
            End If

        End If
    End Sub

    Private Sub frmPrintPreview_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close reason fills placeholder {1} and the method name fills {0}.
        LogMessage("Print Preview closing : {1} ({0})", System.Reflection.MethodBase.GetCurrentMethod.Name.ToString, e.CloseReason.ToString)
    End Sub

End Class

''' <summary>
''' Holds header texts and a font size for a grid's Tag, where SetHeaderFooterAndOrientation reads
''' them as the left, center and right page header.
''' </summary>
Public Class PrintDocumentHeader
    Public Property HeaderLeft() As String = String.Empty
    Public Property HeaderCenter() As String = String.Empty
    Public Property HeaderRight() As String = String.Empty
    Public Property HeaderFontSize() As Single = 12.0!

    Public Sub New(ByVal leftText As String, ByVal centerText As String, ByVal rightText As String)
        ' The three-text form defaults the font size to 12, the same size used for caption
        ' headers.
        Me.New(leftText, centerText, rightText, 12.0!)
    End Sub

    Public Sub New(ByVal leftText As String, ByVal centerText As String, ByVal rightText As String, ByVal fontSize As Single)
        Me.HeaderLeft = leftText
        Me.HeaderCenter = centerText
        Me.HeaderRight = rightText
        Me.HeaderFontSize = fontSize

    End Sub
End Class
