' Prints the text of RichTextBoxPrintCtrl1 through PrintDocument1, with page setup, a print dialog
' and a preview. The field checkPrint carries the character offset from one PrintPage event to the
' next, and BeginPrint resets it to zero before each run.
Imports system.Drawing
Imports System.Drawing.Printing
Imports RichTextBoxPrintCtrl

Public Class Stamparepo
   ''' <summary>
   ''' Character index where the next page begins.
   ''' </summary>
   Private checkPrint As Integer
   Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
      ' Resetting here lets every print or preview start again from the first character.
      checkPrint = 0
   End Sub
   Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
      ' The returned index becomes the next page's start, so with 5000 characters and 1800 fitting
      ' on page one, page two starts at 1800.
      checkPrint = RichTextBoxPrintCtrl1.Print(checkPrint, RichTextBoxPrintCtrl1.TextLength, e)

      ' Printing stops once the offset reaches the text length.
      If checkPrint < RichTextBoxPrintCtrl1.TextLength Then
         e.HasMorePages = True
      Else
         e.HasMorePages = False
      End If
   End Sub

   Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
      PageSetupDialog1.ShowDialog()
   End Sub
   Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
      If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
         PrintDocument1.Print()
      End If
   End Sub
   Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
      PrintPreviewDialog1.ShowDialog()
      ' Mono's preview leaves its own controller on the document: a later Print would only preview.
      PrintDocument1.PrintController = New StandardPrintController()
   End Sub

   Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
      Me.Close()
   End Sub
   Private Sub Stamparepo_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
      ' Sets the default cursor each time the form is activated.
      Cursor = Cursors.Default
   End Sub
   Private Sub Stamparepo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

   End Sub
End Class
