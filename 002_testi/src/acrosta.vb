' Builds a printable acrostic worksheet: words from the parole table of frasi.mdb fill the
' rplEspre list, one is picked at random, and its letters are written one per block into
' RichTextBoxPrintCtrl1 under a heading and a name line. The load handler and Button1 build the
' sheet the same way, except for where the name line goes and how the text is formatted. Printing
' goes through PrintDocument1, whose BeginPrint and PrintPage handlers share checkPrint to carry
' the position reached in the text from one page to the next.
Imports System.Data.OleDb
Public Class acrosta

    ''' <summary>
    ''' Character offset in RichTextBoxPrintCtrl1 where the next page starts printing.
    ''' </summary>
    Dim checkPrint As Integer
    Dim mypath As String
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, _
       ByVal e As System.Drawing.Printing.PrintEventArgs) _
       Handles PrintDocument1.BeginPrint

        ' Reset so each print job starts from the first character, not from where the previous job
        ' stopped.
        checkPrint = 0

    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage

        ' Print renders from checkPrint toward the end of the text onto this page, and its return
        ' value becomes the next start offset. Another page is requested while that offset is
        ' below TextLength, so a 900-character text of which 600 fit on the first page gives a
        ' second page starting at 600.
        checkPrint = RichTextBoxPrintCtrl1.Print(checkPrint, RichTextBoxPrintCtrl1.TextLength, e)
        If checkPrint < RichTextBoxPrintCtrl1.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnPageSetup.Click
        PageSetupDialog1.ShowDialog()
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnPrint.Click
        ' Printing starts only if the print dialog is confirmed with OK.
        If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnPrintPreview.Click
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub
    Private Sub acrosta_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub

    Private Sub acrosta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        Dim rs As OleDbDataReader
        Dim comm As OleDbCommand
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=<password>")
        Dim spre, lett, acr, rigaNome As String
        Dim p, i, r, randomV, lung, x As Integer

        Me.Cursor = Windows.Forms.Cursors.AppStarting
        rplPerso.Items.Clear()
        rplEspre.Items.Clear()
        RichTextBoxPrintCtrl1.Clear()
        conn.Open()
        ' Only rows with nl greater than 3 and less than 7 are read, and each row's parola value
        ' becomes one item of rplEspre.
        comm = New OleDbCommand("select * from parole where nl > 3 and nl < 7", conn)
        rs = comm.ExecuteReader
        Do While rs.Read
            spre = CType(rs("parola"), String)
            rplEspre.Items.Add(spre)
        Loop
        rs.Close()
        rs = Nothing
        comm = Nothing
        conn.Close()
        conn = Nothing
        '
        Randomize()
        lung = rplEspre.Items.Count - 1
        Dim rnd As New System.Random
        ' With n words, lung is n - 1 and Next(0, lung + 1) yields 0 to n - 1, for example 0 to 9
        ' for ten words. With no rows it returns 0, and setting SelectedIndex to 0 needs at least
        ' one item in the list.
        randomV = rnd.Next(0, lung + 1)
        rplEspre.SelectedIndex = randomV
        '
        spre = CType(rplEspre.SelectedItem, String)
        ' Moving the selection to the end of the text before setting font and colour makes the
        ' next appended text take Label1's font. The same steps below give the heading and letters
        ' Label2's font.
        x = RichTextBoxPrintCtrl1.TextLength
        RichTextBoxPrintCtrl1.SelectionStart = x
        RichTextBoxPrintCtrl1.SelectionLength = 1
        RichTextBoxPrintCtrl1.SelectionFont = Label1.Font
        RichTextBoxPrintCtrl1.SelectionColor = Color.Black
        rigaNome = "Cognome, nome, classe: __________________________________________" & Environment.NewLine & Environment.NewLine & Environment.NewLine
        RichTextBoxPrintCtrl1.AppendText(rigaNome)
        x = RichTextBoxPrintCtrl1.TextLength
        RichTextBoxPrintCtrl1.SelectionStart = x
        RichTextBoxPrintCtrl1.SelectionLength = 1
        RichTextBoxPrintCtrl1.SelectionFont = Label2.Font
        RichTextBoxPrintCtrl1.SelectionColor = Color.Black
        RichTextBoxPrintCtrl1.AppendText(spre & " - componi un acrostico:" & Environment.NewLine & Environment.NewLine)
        '
        For p = 1 To spre.Length
            lett = Mid(spre, p, 1)
            RichTextBoxPrintCtrl1.AppendText(lett & Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine)

        Next
        ' Takes the chosen word out of the list once it is on the sheet.
        rplEspre.Items.RemoveAt(randomV)

        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rs As OleDbDataReader
        Dim comm As OleDbCommand
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=<password>")
        Dim spre, lett, rigaNome As String
        Dim p, i, r, randomV, lung As Integer

        rplPerso.Items.Clear()
        rplEspre.Items.Clear()
        RichTextBoxPrintCtrl1.Clear()
        conn.Open()
        comm = New OleDbCommand("select * from parole where nl > 3 and nl < 7", conn)
        rs = comm.ExecuteReader
        Do While rs.Read
            spre = CType(rs("parola"), String)
            rplEspre.Items.Add(spre)
        Loop
        rs.Close()
        rs = Nothing
        comm = Nothing
        conn.Close()
        conn = Nothing
        '
        Randomize()
        lung = rplEspre.Items.Count - 1
        Dim rnd As New System.Random
        randomV = rnd.Next(0, lung + 1)
        rplEspre.SelectedIndex = randomV
        '
        spre = CType(rplEspre.SelectedItem, String)

        ' Assigning Text replaces the whole content as plain text, so no font or colour runs are
        ' set here. The name line is added at the end of the sheet instead of the top.
        RichTextBoxPrintCtrl1.Text = spre & " - componi un acrostico:" & Environment.NewLine & Environment.NewLine
        For p = 1 To spre.Length
            lett = Mid(spre, p, 1)
            RichTextBoxPrintCtrl1.Text = RichTextBoxPrintCtrl1.Text & lett & Environment.NewLine & Environment.NewLine & Environment.NewLine & Environment.NewLine
        Next
        rplEspre.Items.RemoveAt(randomV)
        RichTextBoxPrintCtrl1.Text = RichTextBoxPrintCtrl1.Text & Environment.NewLine
        rigaNome = "Cognome, nome, classe: ____________________________"
        RichTextBoxPrintCtrl1.Text = RichTextBoxPrintCtrl1.Text & rigaNome
        '
        Me.Cursor = Windows.Forms.Cursors.Default

    End Sub
End Class
