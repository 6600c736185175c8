' Builds a printable report from a rich-text file, appends the unused words and the percentage
' label taken from the testo_componi form plus today's long date, and prints it page by page.
' checkPrint holds the character index reached so far: BeginPrint resets it, and each PrintPage
' call resumes from it. Print, preview and page setup all go through the same PrintDocument1.
Imports System
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports RichTextBoxPrintCtrl


Public Class Stampa_compo
    ''' <summary>
    ''' Index of the first character not yet printed; it carries over from one PrintPage call to the
    ''' next within a job.
    ''' </summary>
    Private checkPrint As Integer


    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Resetting here lets each new print or preview job start from the top.
        checkPrint = 0
    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        ' printing logic
        checkPrint = RichTextBoxPrintCtrl1.Print(checkPrint, RichTextBoxPrintCtrl1.TextLength, e)

        ' Print's return value is taken as the next unprinted position. For example, with 5000
        ' characters, a first page returning 2100 asks for another page, and the next call starts
        ' at 2100.
        If (checkPrint < RichTextBoxPrintCtrl1.TextLength) Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False

        End If

    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Print dialog processing
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        If (result = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
        ' Mono's preview keeps the controller that a print left on the document, and prints with it; it
        ' leaves its own there: a later Print would only preview.
        PrintDocument1.PrintController = New StandardPrintController()
        PrintPreviewDialog1.ShowDialog()
        PrintDocument1.PrintController = New StandardPrintController()
    End Sub

    Private Sub cmdFine_Click(sender As System.Object, e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub


    Private Sub Stampa_compo_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' The cursor goes back to default here, undoing the AppStarting cursor set in Load.
        HelpProvider1.HelpNamespace = lingua_ita.mypath & "\componi_testi.chm"
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Stampa_compo_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim cnt As Integer
        Dim indice As Integer
        Dim txt1 As String


        Me.Cursor = Cursors.AppStarting

        ' The dialog is never shown; only its FileName is passed to LoadFile as the path.
        Dim op_file_dialog As New OpenFileDialog()

        op_file_dialog.InitialDirectory = lingua_ita.mypath
        op_file_dialog.FileName = "Stampa"
        RichTextBoxPrintCtrl1.LoadFile(op_file_dialog.FileName, RichTextBoxStreamType.RichText)

        ' puliamo dalla memoria il contenuto del riferimento op_file_dialog
        op_file_dialog = Nothing

        ' elenco dei termini non usati ed evidenziati nel testo attuale
        If testo_componi.rplPerso.Items.Count > 0 Then
            indice = RichTextBoxPrintCtrl1.TextLength
            ' Setting font and colour at the end of the text makes the appended heading take
            ' Label1's font in black.
            RichTextBoxPrintCtrl1.SelectionStart = indice
            RichTextBoxPrintCtrl1.SelectionLength = 1
            RichTextBoxPrintCtrl1.SelectionFont = Label1.Font
            RichTextBoxPrintCtrl1.SelectionColor = Color.Black
            txt1 = Environment.NewLine & Environment.NewLine & Environment.NewLine & "Elenco delle parole non usate:" & Environment.NewLine & Environment.NewLine
            RichTextBoxPrintCtrl1.AppendText(txt1)
            indice = RichTextBoxPrintCtrl1.TextLength
            RichTextBoxPrintCtrl1.SelectionStart = indice
            RichTextBoxPrintCtrl1.SelectionLength = 1
            RichTextBoxPrintCtrl1.SelectionFont = Label1.Font
            ' The word list that follows is red, so it stands out from the black heading.
            RichTextBoxPrintCtrl1.SelectionColor = Color.Red
            ' stampiamo dall'elenco tutte le parole
            txt1 = ""
            For cnt = 0 To testo_componi.rplPerso.Items.Count - 1
                ' Each word is followed by three spaces, so "a" and "b" give "a   b   ".
                txt1 = txt1 + testo_componi.rplPerso.Items.Item(cnt) + "   "
            Next
            RichTextBoxPrintCtrl1.AppendText(txt1)
        End If
        ' Ora stampiamo la percentuale messa a testo
        indice = RichTextBoxPrintCtrl1.TextLength
        ' The percentage block is always appended, even when there are no unused words.
        RichTextBoxPrintCtrl1.SelectionStart = indice
        RichTextBoxPrintCtrl1.SelectionLength = 1
        RichTextBoxPrintCtrl1.SelectionFont = Label1.Font
        RichTextBoxPrintCtrl1.SelectionColor = Color.Black
        txt1 = Environment.NewLine & Environment.NewLine & testo_componi.etiPerce.Text & Environment.NewLine & Environment.NewLine
        RichTextBoxPrintCtrl1.AppendText(txt1)
        indice = RichTextBoxPrintCtrl1.TextLength
        RichTextBoxPrintCtrl1.SelectionStart = indice
        RichTextBoxPrintCtrl1.SelectionLength = 1
        RichTextBoxPrintCtrl1.SelectionFont = Label1.Font
        RichTextBoxPrintCtrl1.SelectionColor = Color.Black
        ' "long date" is a named VB format, so the date follows the system culture's long date
        ' pattern.
        txt1 = Environment.NewLine & Format(Now, "long date")
        RichTextBoxPrintCtrl1.AppendText(txt1)
    End Sub

End Class
