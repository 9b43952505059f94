<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPreview
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsPrintPreview = New System.Windows.Forms.ToolStrip()
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton()
        Me.tssSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbPageSetup = New System.Windows.Forms.ToolStripButton()
        Me.tssSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbActualSize = New System.Windows.Forms.ToolStripButton()
        Me.tsbOnePage = New System.Windows.Forms.ToolStripButton()
        Me.tsbTwoPages = New System.Windows.Forms.ToolStripButton()
        Me.tssSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbNextPage = New System.Windows.Forms.ToolStripButton()
        Me.tsbPreviousPage = New System.Windows.Forms.ToolStripButton()
        Me.tssSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.ppPrintPreview = New System.Windows.Forms.PrintPreviewControl()
        Me.tsPrintPreview.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsPrintPreview
        '
        Me.tsPrintPreview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPrint, Me.tssSeparator1, Me.tsbPageSetup, Me.tssSeparator2, Me.tsbActualSize, Me.tsbOnePage, Me.tsbTwoPages, Me.tssSeparator3, Me.tsbNextPage, Me.tsbPreviousPage, Me.tssSeparator4, Me.tsbClose})
        Me.tsPrintPreview.Location = New System.Drawing.Point(0, 0)
        Me.tsPrintPreview.Name = "tsPrintPreview"
        Me.tsPrintPreview.Size = New System.Drawing.Size(784, 25)
        Me.tsPrintPreview.TabIndex = 0
        Me.tsPrintPreview.Text = "ToolStrip1"
        '
        'tsbPrint
        '
        Me.tsbPrint.Image = My.Resources.Resources.printer
        Me.tsbPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Size = New System.Drawing.Size(52, 22)
        Me.tsbPrint.Text = "Print"
        '
        'tssSeparator1
        '
        Me.tssSeparator1.Name = "tssSeparator1"
        Me.tssSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbPageSetup
        '
        Me.tsbPageSetup.Image = My.Resources.Resources.print_size
        Me.tsbPageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPageSetup.Name = "tsbPageSetup"
        Me.tsbPageSetup.Size = New System.Drawing.Size(86, 22)
        Me.tsbPageSetup.Text = "Page Setup"
        '
        'tssSeparator2
        '
        Me.tssSeparator2.Name = "tssSeparator2"
        Me.tssSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbActualSize
        '
        Me.tsbActualSize.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbActualSize.Image = My.Resources.Resources.page_width
        Me.tsbActualSize.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbActualSize.Name = "tsbActualSize"
        Me.tsbActualSize.Size = New System.Drawing.Size(23, 22)
        Me.tsbActualSize.Text = "Acutal Size"
        '
        'tsbOnePage
        '
        Me.tsbOnePage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOnePage.Image = My.Resources.Resources.page_one
        Me.tsbOnePage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOnePage.Name = "tsbOnePage"
        Me.tsbOnePage.Size = New System.Drawing.Size(23, 22)
        Me.tsbOnePage.Text = "One Page"
        '
        'tsbTwoPages
        '
        Me.tsbTwoPages.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTwoPages.Image = My.Resources.Resources.page_two
        Me.tsbTwoPages.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTwoPages.Name = "tsbTwoPages"
        Me.tsbTwoPages.Size = New System.Drawing.Size(23, 22)
        Me.tsbTwoPages.Text = "Two Pages"
        '
        'tssSeparator3
        '
        Me.tssSeparator3.Name = "tssSeparator3"
        Me.tssSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbNextPage
        '
        Me.tsbNextPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNextPage.Image = My.Resources.Resources.document_page_next
        Me.tsbNextPage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNextPage.Name = "tsbNextPage"
        Me.tsbNextPage.Size = New System.Drawing.Size(23, 22)
        Me.tsbNextPage.Text = "Next Page"
        '
        'tsbPreviousPage
        '
        Me.tsbPreviousPage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPreviousPage.Image = My.Resources.Resources.document_page_previous
        Me.tsbPreviousPage.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPreviousPage.Name = "tsbPreviousPage"
        Me.tsbPreviousPage.Size = New System.Drawing.Size(23, 22)
        Me.tsbPreviousPage.Text = "Previous Page"
        '
        'tssSeparator4
        '
        Me.tssSeparator4.Name = "tssSeparator4"
        Me.tssSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tsbClose
        '
        Me.tsbClose.Image = My.Resources.Resources.cross
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(56, 22)
        Me.tsbClose.Text = "Close"
        '
        'ppPrintPreview
        '
        Me.ppPrintPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppPrintPreview.Location = New System.Drawing.Point(0, 25)
        Me.ppPrintPreview.Name = "ppPrintPreview"
        Me.ppPrintPreview.Size = New System.Drawing.Size(784, 487)
        Me.ppPrintPreview.TabIndex = 1
        '
        'frmPrintPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(784, 512)
        Me.Controls.Add(Me.ppPrintPreview)
        Me.Controls.Add(Me.tsPrintPreview)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmPrintPreview"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Preview"
        Me.tsPrintPreview.ResumeLayout(False)
        Me.tsPrintPreview.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsPrintPreview As System.Windows.Forms.ToolStrip
    Friend WithEvents ppPrintPreview As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPageSetup As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbActualSize As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOnePage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTwoPages As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbNextPage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPreviousPage As System.Windows.Forms.ToolStripButton
    Friend WithEvents tssSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
End Class
