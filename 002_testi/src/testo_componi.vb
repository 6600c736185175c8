''' <summary>
''' Runs a word-composition screen. It draws four random phrases from the parole table of frasi.mdb
''' and splits them into single words in rplPerso. The user builds a text by moving words into
''' rplTesto, and the lines of rplTesto are joined into txtText. Word moves go through the two
''' SelectedIndexChanged handlers, which share contariga (the count of blank "..." lines), accendi
''' (a re-entry guard) and totale (the number of words available) to keep both lists and the usage
''' percentage in step. The salva flag marks unsaved changes: TextChanged sets it, each completed
''' save clears it, and the close, new and open commands offer salvami before dropping the text. A
''' composition is kept as three files with the same base name: the formatted .cpn text, a .cpo list
''' of unused words and a 1.cpo list of used lines.
''' </summary>
Public Class testo_componi

    ''' <summary>
    ''' personag holds the word picked in rplPerso while the prompt is shown and the lists are
    ''' updated. msgperso and msgtesto hold the three-choice prompts that Load builds once and the
    ''' two list handlers reuse.
    ''' </summary>
    Dim stringToPrint, personag, nome, msgtesto, msgperso As String
    ''' <summary>
    ''' True while txtText holds changes not yet written to disk. TextChanged sets it, the save
    ''' routines and the new and open commands clear it, and cmdFine, cmdNuo and cmdApri test it
    ''' before discarding the text.
    ''' </summary>
    Public salva As Boolean
    ''' <summary>
    ''' contariga counts the blank "..." lines waiting in rplTesto for a word. The two list handlers
    ''' raise and lower it, and new or opened texts reset it to 0.
    ''' </summary>
    Public punto, contapunto, contaperso, contariga As Short
    ''' <summary>
    ''' Running character count of the split words, with one extra per word for the separating
    ''' space.
    ''' </summary>
    Public nulet As Integer
    ''' <summary>
    ''' Index of the rplPerso row just selected, read in rplPerso_SelectedIndexChanged_1 before that
    ''' row is removed.
    ''' </summary>
    Public x As Integer
    Public cz, zc As Integer
    ''' <summary>
    ''' Set to True while a list handler is still changing rplPerso or rplTesto, so that the
    ''' selection events this raises are ignored.
    ''' </summary>
    Public accendi As Boolean

    ''' <summary>
    ''' Runs each time the form regains focus, including when the voca, numeri_componi and
    ''' Stampa_compo dialogs close. It restores the default cursor that those commands switch to
    ''' AppStarting, reapplies the dialog font and colour at the insertion point and clears accendi.
    ''' </summary>
    Private Sub testo_componi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Cursor = Cursors.Default
        mypath = Application.StartupPath
        ' The help file is expected in the program folder.
        HelpProvider1.HelpNamespace = mypath + "\componi_testi.chm"
        txtText.SelectionFont = FontDialog1.Font
        txtText.SelectionColor = FontDialog1.Color
        accendi = False
        txtText.Focus()
        ' Sends a Page Down keystroke to the focused text box, moving the caret a page toward the
        ' end of the text.
        SendKeys.Send("{PGDN}")

    End Sub

    Private Sub testo_componi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim altezza, larg As Integer
        Dim myHeight, myWidth As Integer
        ' The working area excludes the taskbar. A 1024 x 768 screen with a 48-point taskbar still
        ' passes, while an 800 x 600 screen with any visible taskbar fails the height test.
        myWidth = My.Computer.Screen.WorkingArea.Size.Width
        myHeight = My.Computer.Screen.WorkingArea.Size.Height
        If myWidth < 800 Or myHeight < 600 Then
            MsgBox("Le dimensioni dello schermo non permettono di avviare correttamente il programma." + Environment.NewLine + "La risoluzione minima richiesta corrisponde a: 800 x 600 punti", MsgBoxStyle.Critical, Format(myWidth, "") + " x " + Format(myHeight, ""))
            Close()
            Application.Exit()
        End If
        Cursor = Cursors.AppStarting
        Dim objRandom As New System.Random()
        Dim stringa As String
        Dim lettera As String
        Dim nFrase As Integer
        Dim uscita As String
        Dim riga As Integer
        Dim lunel As Integer
        Dim A As Integer
        Dim B As Integer
        Dim C As Integer
        Dim D As Integer
        contariga = 0
        rplPerso.Items.Clear()
        rplEspre.Items.Clear()
        rplTesto.Items.Clear()

        'connessione al database che contiene le parole del testo
        Dim comando As OleDb.OleDbCommand
        ' |DataDirectory| is expanded by the framework and, for a desktop application, points by
        ' default to the application folder.
        Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")

        'apre la connessione al database
        myConnection.Open()

        'istruzione inviata al database per estrarre le parole
        comando = New OleDb.OleDbCommand("select * from parole", myConnection)

        'cattura i dati in uscita del Database e li legge uno per uno
        Dim myReader As OleDb.OleDbDataReader
        myReader = comando.ExecuteReader()
        ' The ese field of each row becomes one phrase in rplEspre, the pool that the loop below
        ' draws from.
        Do While myReader.Read()
            'ricava il campo che ci interessa
            stringa = CStr(myReader.Item("ese"))
            'memorizza la stringa su una listbox
            rplEspre.Items.Add(stringa)
        Loop

        'chiude tutto
        myReader.Close()
        myReader = Nothing
        comando = Nothing
        myConnection.Close()
        myConnection = Nothing
        rplPerso.Visible = True
        crnPerso.Visible = True
        salva = False
        punto = 0
        contapunto = 0
        cmdColo.Visible = True
        cmdCara.Visible = True
        cmdConta.Visible = False
        cmdVoca.Visible = True
        nome = ""
        txtText.SelectionAlignment = HorizontalAlignment.Left
        etiNome.Text = nome
        nulet = 0
        ' Draws four phrases. Each one is removed from rplEspre after use, so none is drawn twice.
        ' The table must yield at least four rows, because Random.Next throws once its upper bound
        ' drops below zero.
        For nFrase = 0 To 3
            Randomize()
            lunel = rplEspre.Items.Count - 1
            ' Random.Next(0, lunel) returns an index from 0 to lunel - 1, and returns 0 when lunel
            ' is 0.
            riga = objRandom.Next(0, lunel)
            rplEspre.SelectedIndex = riga
            stringa = CStr(rplEspre.SelectedItem)
            uscita = ""
            ' Splits the phrase on space, full stop, colon, comma and question mark, while
            ' characters such as ! or ; stay inside the word. For "Il gatto dorme." the words are
            ' Il, gatto and dorme, and nulet grows by 3 + 6 + 6 = 15.
            For C = (1) To (stringa.Length)
                lettera = Mid(stringa, C, 1)
                If lettera = " " Or lettera = "." Or lettera = ":" Or lettera = "," Or lettera = "?" Then
                    ' A separator right after another ("gatto, dorme") adds no empty word.
                    If Trim(uscita) <> "" Then
                        rplPerso.Items.Add(uscita)
                        nulet = nulet + uscita.Length + 1
                    End If
                    uscita = ""
                Else
                    uscita = uscita + lettera
                End If
            Next
            ' Adds the last word when the phrase does not end on a separator.
            If Trim(uscita) <> "" Then
                rplPerso.Items.Add(uscita)
                nulet = nulet + uscita.Length + 1
            End If
            rplEspre.Items.RemoveAt(riga)
        Next nFrase
        ' totale is the number of words available and serves as the divisor for every later usage
        ' percentage.
        KryptonHeader1.Text = Format(rplPerso.Items.Count, "") + " parole"
        totale = rplPerso.Items.Count
        etiPerce.Text = "parole usate " + "0%"
        objRandom = Nothing
        ' The prompts are built once here. The list handlers show them with the chosen word as the
        ' title.
        msgperso = "Vuoi aggiungere una nuova riga al tuo testo?" + Environment.NewLine + Environment.NewLine + Environment.NewLine
        msgperso = msgperso + "Scegli:" + Environment.NewLine + Environment.NewLine + "• Sì, se desideri AGGIUNGERE la nuova parola in fondo al tuo testo" + System.Environment.NewLine + System.Environment.NewLine
        msgperso = msgperso + "• No, se desideri scrivere la parola nella riga lasciata VUOTA" + Environment.NewLine + Environment.NewLine
        msgperso = msgperso + "• Annulla, se hai cambiato idea e vuoi pensarci meglio."
        msgtesto = "Vuoi cancellare dal tuo testo la riga con la parola selezionata?" + Environment.NewLine + Environment.NewLine + System.Environment.NewLine
        msgtesto = msgtesto + "Scegli:" + Environment.NewLine + Environment.NewLine + "• Sì, se desideri ELIMINARE la riga che hai selezionato" + Environment.NewLine + Environment.NewLine
        msgtesto = msgtesto + "• No, se desideri cancellare solo la parola e lasciare VUOTA la RIGA che hai selezionato" + Environment.NewLine + Environment.NewLine
        msgtesto = msgtesto + "• Annulla, se hai cambiato idea e vuoi pensarci meglio."
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Yes saves through salvami and keeps the form open if that save was cancelled. No closes
    ''' without saving. Cancel keeps the form open and returns focus to the text.
    ''' </summary>
    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        If salva Then
            Dim Risposta As Integer
            Dim myMsg, myTitle As String
            Dim Style As Integer
            myMsg = "Vuoi salvare il testo che hai sullo schermo prima di chiudere il programma?"
            ' Question and YesNoCancel are separate bit flags, so adding them gives the same value
            ' as combining them with Or.
            Style = CInt(MsgBoxStyle.Question) + CInt(MsgBoxStyle.YesNoCancel)
            myTitle = "SALVA IL TUO TESTO"
            ' Visualizza messaggio.
            Risposta = CInt(MsgBox(myMsg, Style, myTitle))
            If Risposta = MsgBoxResult.Cancel Then
                txtText.Focus()
                Exit Sub
            End If
            If Risposta = MsgBoxResult.Yes Then
                salvami()
                If salva Then Exit Sub
            End If
        End If
        Close()
    End Sub

    ''' <summary>
    ''' The Activated handler restores the cursor set here once voca closes.
    ''' </summary>
    Private Sub cmdVoca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoca.Click
        Cursor = Cursors.AppStarting
        voca.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only the characters in ammessi reach the text box. Any other key character, control characters
    ''' included, becomes a null char and is dropped, so words can only come from the word lists.
    ''' </summary>
    Private Sub txtText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtText.KeyPress
        Dim ammessi As String
        Dim tasto As String
        ammessi = "?!.,:;-()"
        tasto = CStr(e.KeyChar)
        If InStr(ammessi, tasto) = 0 Then
            e.KeyChar = vbNullChar
        End If
    End Sub

    ''' <summary>
    ''' Shows the save, print and related commands once the text is non-empty, and the counting
    ''' command only once the text holds ., ! or ?. When salva is already True and the length is
    ''' above 1, it returns at once, so the button states are set only on the first change after a
    ''' save or reset. Emptying the text hides save, print and counting and clears salva, so an
    ''' empty text is not offered for saving.
    ''' </summary>
    Private Sub txtText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        If txtText.TextLength > 1 Then
            If salva Then
                Exit Sub
            End If
            cmdApri.Visible = True
            cmdSalva.Visible = True
            cmdNuo.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            salva = True
        ElseIf txtText.TextLength = 1 Then
            cmdApri.Visible = True
            cmdSalva.Visible = True
            cmdNuo.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            salva = True
        ElseIf txtText.TextLength = 0 Then
            cmdApri.Visible = True
            cmdSalva.Visible = False
            cmdNuo.Visible = True
            cmdSta.Visible = False
            cmdConta.Visible = False
            salva = False
        End If
    End Sub

    ''' <summary>
    ''' Offers only Yes or No, and No discards the text. It then repeats the Load steps with a fresh
    ''' draw of four phrases, and resets the lists, buttons, formatting and flags.
    ''' </summary>
    Private Sub cmdNuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuo.Click
        If salva Then
            Dim Risposta As Integer
            Dim myMsg, myTitle As String
            Dim Style As Integer
            myMsg = "Vuoi salvare il testo che hai sullo schermo prima di iniziare a comporne uno nuovo?"
            Style = CInt(MsgBoxStyle.Question) + CInt(MsgBoxStyle.YesNo)
            myTitle = "SALVA"
            Risposta = CInt(MsgBox(myMsg, Style, myTitle))
            If Risposta = MsgBoxResult.Yes Then
                salvami()
                If salva Then Exit Sub
            End If
        End If
        Cursor = Cursors.AppStarting
        Dim objRandom As New System.Random()
        Dim stringa As String
        Dim lettera As String
        Dim nFrase As Integer
        Dim uscita As String
        Dim riga As Integer
        Dim lunel As Integer
        Dim A As Integer
        Dim B As Integer
        Dim C As Integer
        Dim D As Integer
        contariga = 0
        rplPerso.Items.Clear()
        rplEspre.Items.Clear()
        rplTesto.Items.Clear()

        'connessione al database che contiene le parole del testo
        Dim comando As OleDb.OleDbCommand
        Dim myConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")

        'apre la connessione al database
        myConnection.Open()

        'istruzione inviata al database per estrarre le parole
        comando = New OleDb.OleDbCommand("select * from parole", myConnection)

        'cattura i dati in uscita del Database e li legge uno per uno
        Dim myReader As OleDb.OleDbDataReader
        myReader = comando.ExecuteReader()
        Do While myReader.Read()
            'ricava il campo che ci interessa
            stringa = CStr(myReader.Item("ese"))
            'memorizza la stringa su una listbox
            rplEspre.Items.Add(stringa)
        Loop

        'chiude tutto
        myReader.Close()
        myReader = Nothing
        comando = Nothing
        myConnection.Close()
        myConnection = Nothing
        nulet = 0
        For nFrase = 0 To 3
            Randomize()
            lunel = rplEspre.Items.Count - 1
            riga = objRandom.Next(0, lunel)
            rplEspre.SelectedIndex = riga
            stringa = CStr(rplEspre.SelectedItem)
            uscita = ""
            For C = (1) To (stringa.Length)
                lettera = Mid(stringa, C, 1)
                If lettera = " " Or lettera = "." Or lettera = ":" Or lettera = "," Or lettera = "?" Then
                    If Trim(uscita) <> "" Then
                        rplPerso.Items.Add(uscita)
                        nulet = nulet + uscita.Length + 1
                    End If
                    uscita = ""
                Else
                    uscita = uscita + lettera
                End If
            Next
            If Trim(uscita) <> "" Then
                rplPerso.Items.Add(uscita)
                nulet = nulet + uscita.Length + 1
            End If
            rplEspre.Items.RemoveAt(riga)
        Next nFrase
        etiPerce.Text = "parole usate " + "0%"

        KryptonHeader1.Text = Format(rplPerso.Items.Count, "") + " parole"
        totale = rplPerso.Items.Count
        objRandom = Nothing
        Cursor = Cursors.Default
        rplPerso.Visible = True
        crnPerso.Visible = True
        rplTesto.Visible = False
        cmdRifai.Visible = False
        contapunto = 0
        cmdColo.Visible = True
        cmdCara.Visible = True
        cmdVoca.Visible = True
        cmdApri.Visible = True
        cmdSalva.Visible = False
        cmdSta.Visible = False
        cmdConta.Visible = False
        ' Clear raises TextChanged, which already hides save and print. salva is set to False
        ' again below in any case.
        txtText.Clear()
        txtText.SelectionAlignment = HorizontalAlignment.Left
        txtText.SelectionFont = FontDialog1.Font
        txtText.SelectionColor = FontDialog1.Color
        salva = False
        punto = 0
        contapunto = 0
        nome = ""
        etiNome.Text = nome
        proPerce.Visible = False
    End Sub

    ''' <summary>
    ''' Asks to save first, then loads a .cpn text and rebuilds both word lists from its companion
    ''' files. The file name part is shown in etiNome, and the usage share is recomputed from the
    ''' two list counts.
    ''' </summary>
    Private Sub cmdApri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApri.Click
        If salva Then
            Dim Risposta As Integer
            Dim myMsg, myTitle As String
            Dim Style As Integer
            myMsg = "Vuoi salvare il testo che hai sullo schermo prima di caricarne uno già salvato?"
            Style = CInt(MsgBoxStyle.Question) + CInt(MsgBoxStyle.YesNo)
            myTitle = "SALVA"
            Risposta = CInt(MsgBox(myMsg, Style, myTitle))
            If Risposta = MsgBoxResult.Yes Then
                salvami()
                If salva Then Exit Sub
            End If
        End If

        Dim nFrase As Integer
        Dim lettera, stringa, uscita As String
        Dim lettera_n As Char
        Dim file_dialogo As OpenFileDialog
        Dim percorso, myfilename, title, filters As String
        Dim istart As Short
        Dim y As Integer
        Dim lengt As Short
        file_dialogo = New OpenFileDialog
        filters = "Composizioni|*.cpn"
        title = "Scegli un testo"
        file_dialogo.Filter = filters
        file_dialogo.Title = title
        file_dialogo.InitialDirectory = mypath
        If file_dialogo.ShowDialog() = DialogResult.OK Then
            ' Clearing first raises TextChanged with length 0, which clears salva. LoadFile then
            ' raises it with the loaded text, which sets salva to True. The reset further down
            ' undoes this, since a text just opened has nothing new to save.
            txtText.Clear()
            etiNome.Text = ""
            txtText.LoadFile(file_dialogo.FileName, RichTextBoxStreamType.RichText)
            lengt = CShort(file_dialogo.FileName.Length())
            istart = 0
            stringa = IO.Path.DirectorySeparatorChar
            ' This scans backwards for the last path separator. For "C:\a\storia.cpn" the loop stops at
            ' position 5 with istart 9, and Right(…, 10) gives "storia.cpn".
            For y = lengt To 1 Step -1
                If Mid(file_dialogo.FileName, y, 1) = stringa Then
                    Exit For
                Else
                    istart = CShort((lengt) - y)
                End If
            Next y
            nome = Microsoft.VisualBasic.Right(file_dialogo.FileName, istart + 1)
            ' uscita now names the unused-word list that sits beside the chosen file.
            uscita = System.IO.Path.ChangeExtension(file_dialogo.FileName, ".cpo")
            file_dialogo = Nothing
            etiNome.Text = nome
            contariga = 0
            rplPerso.Items.Clear()
            rplTesto.Items.Clear()
            ' Companion files sit beside the text: "storia.cpn" gives "storia.cpo" (words still to
            ' use) and "storia1.cpo" (lines of the text), one item per line.
            If System.IO.File.Exists(uscita) Then
                Dim objReader As System.IO.StreamReader
                objReader = System.IO.File.OpenText(uscita)
                Do While objReader.Peek <> -1
                    stringa = objReader.ReadLine()
                    rplPerso.Items.Add(stringa)
                Loop
                objReader.Close()
                KryptonHeader1.Text = Format(rplPerso.Items.Count, "") + " parole"
            End If
            percorso = uscita
            ' Replace changes every ".cpo" in the path, so C:\a\storia.cpo becomes
            ' C:\a\storia1.cpo.
            percorso = Replace(percorso, ".cpo", "1.cpo")
            If System.IO.File.Exists(percorso) Then
                Dim objReader As System.IO.StreamReader
                objReader = System.IO.File.OpenText(percorso)
                Do While objReader.Peek <> -1
                    stringa = objReader.ReadLine()
                    rplTesto.Items.Add(stringa)
                Loop
                objReader.Close()
                rplTesto.Visible = True
            End If
            Dim plengt, tlengt As Short
            plengt = CShort(rplPerso.Items.Count)
            tlengt = CShort(rplTesto.Items.Count)
            ' After opening, the total is remaining plus used. With 30 remaining and 10 used, it
            ' shows "25.00%" and a bar value of 25. With both lists missing it is 1, so the share
            ' shows 0% instead of dividing by zero.
            totale = CShort(Math.Max((tlengt) + (plengt), 1))
            etiPerce.Text = "parole usate " + Format(tlengt / totale, "##0.00%")
            proPerce.Value = CInt(((tlengt / totale) * 100))
            KryptonHeader1.Text = Format(plengt, "") + " parole"
            proPerce.Visible = True
            salva = False
            cmdApri.Visible = True
            cmdNuo.Visible = True
            cmdSalva.Visible = True
            cmdConta.Visible = True
            cmdSta.Visible = True
            cmdRifai.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            rplPerso.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This writes the same three files that cmdApri_Click reads. The RTF goes to the chosen name,
    ''' and the two word lists go to the .cpo names derived from it.
    ''' </summary>
    Private Sub cmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalva.Click
        Dim uscita, percorso As String
        Dim sfile_dialogo As SaveFileDialog
        sfile_dialogo = New SaveFileDialog
        sfile_dialogo.Filter = "Composizioni|*.cpn"
        sfile_dialogo.Title = "Salva il testo"
        sfile_dialogo.InitialDirectory = mypath
        ' Prefills the dialog with the name of the last text opened or saved.
        sfile_dialogo.FileName = nome
        If sfile_dialogo.ShowDialog() = DialogResult.OK Then
            percorso = sfile_dialogo.FileName
            txtText.SaveFile(sfile_dialogo.FileName, RichTextBoxStreamType.RichText)
            Dim istart As Short
            Dim y As Integer
            Dim str As String
            Dim lengt As Short
            lengt = CShort(sfile_dialogo.FileName.Length())
            istart = 0
            str = IO.Path.DirectorySeparatorChar
            For y = lengt To 1 Step -1
                If Mid(sfile_dialogo.FileName, y, 1) = str Then
                    Exit For
                Else

                End If
            Next y
            ' Here istart takes y from the loop exit, so it equals the number of characters after
            ' the last separator. Right therefore needs no + 1, unlike in the open routine, where
            ' istart is one short.
            istart = CShort(lengt - y)
            nome = Microsoft.VisualBasic.Right(sfile_dialogo.FileName, istart)
            salva = False
            cmdConta.Visible = True
        End If
        sfile_dialogo = Nothing
        etiNome.Text = nome
        ' percorso stays Nothing when the dialog is cancelled, and VB treats Nothing as equal to
        ' "", so the lists are written only after OK.
        If percorso <> "" Then
            uscita = System.IO.Path.ChangeExtension(percorso, ".cpo")
            ' A StreamWriter built from a path alone overwrites any existing file, so old lists
            ' are replaced rather than added to.
            Dim objWriter As New System.IO.StreamWriter(uscita)
            Dim B As Integer
            For B = 0 To rplPerso.Items.Count - 1
                objWriter.WriteLine(rplPerso.Items.Item(B))
            Next B
            objWriter.Close()
            objWriter = Nothing
            percorso = uscita
            percorso = Replace(percorso, ".cpo", "1.cpo")
            Dim objWriter1 As New System.IO.StreamWriter(percorso)
            For B = 0 To rplTesto.Items.Count - 1
                objWriter1.WriteLine(rplTesto.Items.Item(B))
            Next B
            objWriter1.Close()
            objWriter1 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' InitializeComponent creates the controls that every handler below uses, so it has to run
    ''' first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Starts the dialog from the current font and colour of the selection. Cancel leaves the text
    ''' as it is, and OK applies the new choice to the selection or the insertion point.
    ''' </summary>
    Private Sub cmdCara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCara.Click
        FontDialog1.Font = txtText.SelectionFont
        FontDialog1.Color = txtText.SelectionColor
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtText.SelectionFont = FontDialog1.Font
            txtText.SelectionColor = FontDialog1.Color

        End If
        txtText.Focus()
    End Sub

    Private Sub cmdColo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColo.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            txtText.SelectionColor = ColorDialog1.Color
        End If
        txtText.Focus()
    End Sub

    ''' <summary>
    ''' The dialog is never shown, and only its FileName value reaches SaveFile. The text, without
    ''' OLE objects, therefore goes to a file named Stampa, resolved against the current directory,
    ''' before Stampa_compo opens.
    ''' </summary>
    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        Dim file_dialogo As SaveFileDialog

        Cursor = Cursors.AppStarting
        file_dialogo = New SaveFileDialog
        file_dialogo.InitialDirectory = mypath
        file_dialogo.CheckFileExists = False
        file_dialogo.FileName = "Stampa"
        txtText.SaveFile(file_dialogo.FileName, RichTextBoxStreamType.RichNoOleObjs)
        file_dialogo = Nothing
        Stampa_compo.ShowDialog()

    End Sub

    ''' <summary>
    ''' The three alignment buttons set the alignment of the paragraphs in the current selection and
    ''' then give focus back to the text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtText.SelectionAlignment = HorizontalAlignment.Left
        txtText.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtText.SelectionAlignment = HorizontalAlignment.Center
        txtText.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        txtText.SelectionAlignment = HorizontalAlignment.Right
        txtText.Focus()
    End Sub

    ''' <summary>
    ''' rimaste receives the count of unused words just before numeri_componi opens.
    ''' </summary>
    Private Sub cmdConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConta.Click
        Cursor = Cursors.AppStarting
        rimaste = rplPerso.Items.Count
        numeri_componi.ShowDialog()
    End Sub

    ''' <summary>
    ''' Moves the selected word into rplTesto. With no blank line waiting, the word is appended at
    ''' once. With one waiting, msgperso lets the user append it (Yes) or fill the first "..." line
    ''' (No), while Cancel changes nothing. Afterwards txtText is rebuilt from rplTesto and the
    ''' usage share is updated.
    ''' </summary>
    Private Sub rplPerso_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplPerso.SelectedIndexChanged
        Dim A, B, C, D As Integer
        Dim paroleRimaste As Short
        Dim paroleUsate As Short
        ' Removing or replacing list items can move the selection of a list and raise this event
        ' again, and the accendi guard makes those nested calls return at once.
        If accendi = True Then
            Exit Sub
        End If
        Dim Risposta As Integer
        x = rplPerso.SelectedIndex
        If x > -1 Then
            personag = CStr(rplPerso.SelectedItem)

            If contariga > 0 Then
                Risposta = CInt(MsgBox(msgperso, _
                 MsgBoxStyle.Information Or _
                 MsgBoxStyle.YesNoCancel, personag))
                If Risposta = CInt(MsgBoxResult.Yes) Then
                    rplTesto.Items.Add(personag)
                    rplPerso.Items.RemoveAt(x)
                    cmdFine.Focus()
                ElseIf Risposta = CInt(MsgBoxResult.No) Then


                    ' Example: rplTesto holds Il, ..., dorme with contariga 1. Choosing gatto and
                    ' then No gives Il, gatto, dorme and sets contariga to 0.
                    contariga = CShort((contariga) - 1)

                    accendi = True
                    ' Only the first "..." is filled, because the loop exits after one
                    ' replacement.
                    For D = 0 To rplTesto.Items.Count - 1
                        If rplTesto.Items(D) = "..." Then
                            rplTesto.Items(D) = personag
                            rplPerso.Items.RemoveAt(x)
                            Exit For
                        End If
                    Next D
                    cmdFine.Focus()
                Else
                    Exit Sub
                End If
            Else
                rplTesto.Items.Add(personag)
                rplPerso.Items.RemoveAt(x)
                cmdFine.Focus()
            End If
            cmdFine.Focus()
            ' txtText is rebuilt from rplTesto, with each line followed by a space, so Il, gatto,
            ' dorme gives "Il gatto dorme ". This raises TextChanged, which marks the text as
            ' unsaved.
            txtText.Text = ""
            If Not rplTesto.Items.Count = 0 Then
                For C = (0) To (rplTesto.Items.Count - 1)
                    txtText.Text = (txtText.Text + rplTesto.Items(C) + " ")
                Next C
            Else
                rplTesto.Visible = False
                cmdRifai.Visible = False
            End If
            paroleRimaste = CShort(rplPerso.Items.Count)
            paroleUsate = CShort(rplTesto.Items.Count)
            ' With totale 20 and 3 words used, this shows "15.00%" and sets the bar to 15.
            etiPerce.Text = "parole usate " + Format(paroleUsate / totale, "##0.00%")
            proPerce.Value = CInt(((paroleUsate / totale) * 100))
            KryptonHeader1.Text = Format(paroleRimaste, "") + " parole"
            proPerce.Visible = True
            accendi = False
            If rplTesto.Visible = False Then
                rplTesto.Visible = True
            End If
            If cmdRifai.Visible = False Then
                cmdRifai.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes the whole composition. Every rplTesto line goes back to the end of rplPerso in order,
    ''' the text box is cleared, and the usage share drops to 0, so the bar value is 0 before the
    ''' bar is hidden.
    ''' </summary>
    Private Sub cmdRifai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRifai.Click
        Dim paroleRimaste As Short
        Dim paroleUsate As Short
        Dim C As Integer
        For C = 0 To rplTesto.Items.Count - 1
            rplPerso.Items.Add(rplTesto.Items(C))
        Next C
        rplTesto.Items.Clear()
        txtText.Clear()
        KryptonHeader1.Text = Format(rplPerso.Items.Count, "") + " parole"
        paroleRimaste = CShort(rplPerso.Items.Count)
        paroleUsate = CShort(rplTesto.Items.Count)
        etiPerce.Text = "parole usate " + Format(paroleUsate / totale, "##0.00%")
        proPerce.Value = CInt(((paroleUsate / totale) * 100))
        proPerce.Visible = False
        rplTesto.Visible = False
        cmdRifai.Visible = False
    End Sub

    ''' <summary>
    ''' Sends a line of the text back to rplPerso. With no blank line waiting, msgtesto offers to
    ''' remove the line (Yes) or to blank it to "..." and raise contariga (No). While a blank line
    ''' waits, the chosen line is removed without asking. The local x hides the field of the same
    ''' name.
    ''' </summary>
    Private Sub rplTesto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplTesto.SelectedIndexChanged
        Dim A, B, C, D, x As Integer
        Dim paroleRimaste As Short
        Dim paroleUsate As Short
        If accendi = True Then
            Exit Sub
        End If
        Dim Risposta As Integer
        x = rplTesto.SelectedIndex
        ' A "..." line holds no word to give back, so selecting it does nothing.
        If rplTesto.SelectedItem = "..." Then
            Exit Sub
        End If

        If contariga = 0 Then
            If x > -1 Then
                Risposta = CInt(MsgBox(msgtesto, _
                 MsgBoxStyle.Information Or _
                 MsgBoxStyle.YesNoCancel, rplTesto.SelectedItem))
                If Risposta = CInt(MsgBoxResult.Yes) Then
                    rplPerso.Items.Add(rplTesto.SelectedItem)
                    rplTesto.Items.RemoveAt(x)
                    cmdFine.Focus()
                ElseIf Risposta = CInt(MsgBoxResult.No) Then
                    ' The word is added back before its row is overwritten, because afterwards the
                    ' selected row no longer holds the word.
                    rplPerso.Items.Add(rplTesto.SelectedItem)
                    ' At most one blank line is made this way, since this branch runs only while
                    ' contariga is 0. rplPerso_SelectedIndexChanged_1 fills the blank line and
                    ' lowers the count.
                    rplTesto.Items(x) = "..."

                    contariga = CShort(contariga + 1)


                    cmdFine.Focus()
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Else
            ' Removes the line without a prompt and without leaving a placeholder.
            If x > -1 Then

                rplPerso.Items.Add(rplTesto.SelectedItem)
                rplTesto.Items.RemoveAt(x)
                cmdFine.Focus()
            End If

        End If


        cmdFine.Focus()
        txtText.Text = ""
        If Not rplTesto.Items.Count = 0 Then
            For C = (0) To (rplTesto.Items.Count - 1)
                txtText.Text = (txtText.Text + rplTesto.Items(C) + " ")
            Next C
        Else
            rplTesto.Visible = False
            cmdRifai.Visible = False
        End If
        paroleRimaste = CShort(rplPerso.Items.Count)
        paroleUsate = CShort(rplTesto.Items.Count)

        etiPerce.Text = "parole usate " + Format(paroleUsate / totale, "##0.00%")
        proPerce.Value = CInt(((paroleUsate / totale) * 100))
        proPerce.Visible = True
        accendi = False
        KryptonHeader1.Text = Format(rplPerso.Items.Count, "") + " parole"
    End Sub

    ''' <summary>
    ''' The percentage label is shown only while the pointer is over the bar, and moving over Panel3
    ''' hides it again.
    ''' </summary>
    Private Sub proPerce_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles proPerce.MouseMove
        etiPerce.Visible = True
    End Sub

    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        etiPerce.Visible = False

    End Sub

    ''' <summary>
    ''' This saves the same three files as cmdSalva_Click, but derives the .cpo names from the full
    ''' path chosen in the dialog. nome is left unchanged. A completed save sets salva to False, so
    ''' salva still True tells the caller the dialog was cancelled.
    ''' </summary>
    Private Sub salvami()
        Dim nuovoNOME As String
        Dim salva_dialogo As SaveFileDialog
        salva_dialogo = New SaveFileDialog
        salva_dialogo.Filter = "Composizioni|*.cpn"
        salva_dialogo.Title = ("Salva il tuo testo")
        salva_dialogo.InitialDirectory = mypath
        salva_dialogo.FileName = nome
        If salva_dialogo.ShowDialog() = DialogResult.OK Then
            txtText.SaveFile(salva_dialogo.FileName, RichTextBoxStreamType.RichText)
            Dim percorso As String
            nuovoNOME = salva_dialogo.FileName
            salva_dialogo = Nothing
            nuovoNOME = System.IO.Path.ChangeExtension(nuovoNOME, ".cpo")
            Dim objWriter As New System.IO.StreamWriter(nuovoNOME)
            Dim B As Integer
            For B = 0 To rplPerso.Items.Count - 1
                objWriter.WriteLine(rplPerso.Items.Item(B))
            Next B
            objWriter.Close()
            objWriter = Nothing
            percorso = nuovoNOME
            ' For C:\a\storia.cpn, the lists go to C:\a\storia.cpo and C:\a\storia1.cpo.
            percorso = Replace(percorso, ".cpo", "1.cpo")
            Dim objWriter1 As New System.IO.StreamWriter(percorso)
            For B = 0 To rplTesto.Items.Count - 1
                objWriter1.WriteLine(rplTesto.Items.Item(B))
            Next B
            objWriter1.Close()
            objWriter1 = Nothing
            salva = False
        End If

    End Sub

    Private Sub proPerce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles proPerce.Click
    End Sub
End Class
