Imports ComponentFactory.Krypton.Toolkit
Public Class testo_sor
    Dim stringToPrint As String
    Public salva As Boolean
    Public nome As String
    ''' <summary>
    ''' The array has five slots, 0..4, for the chosen character names; contaperso counts the filled
    ''' ones (0..5).
    ''' </summary>
    Public persog(4) As String
    ''' <summary>
    ''' punto is set to 1 after any '.', '!' or '?'; contapunto counts those marks since the last
    ''' surprise phrase.
    ''' </summary>
    Public punto As Int16
    Public contapunto As Int16
    Public contaperso As Int16

    Private Sub testo_sor_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim cartella As String


        ' This runs on every activation, including the return from child dialogs. mypath stays
        ' the program folder, whatever folder a file dialog has made current.
        cartella = Application.StartupPath
        '*** memorizza la cartella corrente ***
        mypath = cartella

        Me.Cursor = Cursors.Default
        'FILE DI HELP
        HelpProvider1.HelpNamespace = mypath & "\tuoi_testi.chm"

        ' The chosen font and colour are reapplied at the caret each time the form is activated.
        txtText.SelectionFont = FontDialog1.Font
        txtText.SelectionColor = FontDialog1.Color
        txtText.Focus()
        ' Page Down goes to txtText, which has just taken focus, and moves the caret toward the
        ' end of the text.
        SendKeys.Send("{PGDN}")

    End Sub

    ''' <summary>
    ''' This loads every phrase into the hidden rplEspre, which is the pool for the surprises.
    ''' </summary>
    Private Sub testo_sor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '''carica le frasi
        Dim comando As System.Data.OleDb.OleDbCommand
        Dim connessione As System.Data.OleDb.OleDbConnection
        Dim risultati As System.Data.OleDb.OleDbDataReader
        Dim i As Integer
        i = 0
        Do
            persog(i) = ""
            i = i + 1
        Loop Until i = 5

        salva = False
        punto = 0
        contapunto = 0
        Cursor = Cursors.AppStarting
        cmdColo.Visible = True
        cmdCara.Visible = True
        cmdConta.Visible = False
        cmdVoca.Visible = True
        nome = ""
        txtText.SelectionAlignment = HorizontalAlignment.Left
        etiNome.Text = nome

        '*** svuota rplEspre ***
        rplEspre.Items.Clear()

        ' |DataDirectory| is expanded by ADO.NET to the application's data directory.
        connessione = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        connessione.Open()
        comando = New OleDb.OleDbCommand("select * from espressioni", connessione)
        risultati = comando.ExecuteReader()

        'Legge i record della tabella espressioni
        Do While risultati.Read()
            rplEspre.Items.Add(risultati.Item("espressione"))
        Loop

        '*** Chiude le risorse ***
        'Chiude il recordset
        risultati.Close()
        risultati = Nothing

        'Chiude il comando
        comando = Nothing

        'Chiude la connessione
        connessione.Close()
        connessione = Nothing

        txtText.SelectionAlignment = HorizontalAlignment.Left
        Cursor = Cursors.Default

    End Sub


    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        '''''Esce dal programma'''''''''''''''''
        If salva Then
            Dim An As Integer
            ' No falls through to Close without saving.
            An = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di chiudere il programma?", vbQuestion + vbYesNoCancel, "SALVA IL TUO TESTO") 'manda il messaggio con il pulsante Salva
            If An = vbCancel Then
                txtText.Focus()
                Exit Sub
            End If
            If An = vbYes Then 'e chiama Salva
                ' If the save dialog is cancelled inside salvami, the form stays open.
                salvami()
                If salva Then
                    txtText.Focus()
                    Exit Sub
                End If
            End If

        End If
        Close()
    End Sub

    Private Sub cmdVoca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoca.Click
        '''''''''''apre il vocabolario
        Cursor = Cursors.AppStarting
        voca.ShowDialog()
    End Sub


    Private Sub txtText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtText.KeyPress
        ' Once any text exists, the character-picking controls are hidden.
        If txtText.TextLength > 0 Then
            cmdPerso.Visible = False
            txtTito.Visible = False
            rplPerso.Visible = False
        End If
        If e.KeyChar = "." Or e.KeyChar = "!" Or e.KeyChar = "?" Then
            cmdConta.Visible = True
            punto = 1
            contapunto = contapunto + 1

        End If

        If Asc(e.KeyChar) = 13 Then ' cliccato invio
            ' The typed Enter character is replaced. The line break after a phrase comes from
            ' AppendText below.
            e.KeyChar = "" 'cancella quello che ha battuto
            If rplEspre.Items.Count = 0 Then Exit Sub
            ' A surprise phrase is added only when Enter follows at least two sentence marks since
            ' the last phrase. Both counters reset only here, on New, and on Load.
            If punto = 1 And contapunto >= 2 Then
                punto = 0
                contapunto = 0
                Randomize()
                Dim lungFrase As Int16, inizioFrase As Integer
                Dim rndsort As New Random()
                ' The upper bound is exclusive, so the index is 0..Count-1.
                Dim indice As Integer = rndsort.Next(0, rplEspre.Items.Count)
                Dim stringa As String = rplEspre.Items.Item(indice)
                rndsort = Nothing
                ' A used phrase is removed, so it cannot repeat until the form loads again. Once
                ' the list is empty, Enter adds nothing (see the check above).
                rplEspre.Items.RemoveAt(indice)

                ' The offset is taken before appending, so the red selection covers only the
                ' phrase. Example: 40 existing characters and a 12-character phrase colour
                ' characters 40 to 51.
                inizioFrase = txtText.TextLength
                txtText.AppendText(stringa & Environment.NewLine) ' the break before the colour: Mono shifts a line's colours by one when a break is appended to it
                lungFrase = stringa.Length

                txtText.SelectionStart = inizioFrase
                txtText.SelectionLength = lungFrase
                txtText.SelectionColor = Color.Red

                ' si porta al fondo
                txtText.SelectionStart = txtText.TextLength
                txtText.SelectionLength = 1
                txtText.SelectionColor = FontDialog1.Color
                txtText.SelectionFont = FontDialog1.Font
            End If
        End If
    End Sub

    Private Sub txtText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        ''''' se modifica il testo'''''''''''''''

        If txtText.TextLength > 1 Then
            ' salva marks unsaved changes. Once it is set, the button layout is not touched again
            ' until the text becomes empty or is saved or opened.
            If salva Then Exit Sub
            cmdApri.Visible = True
            cmdTito.Visible = False
            cmdSalva.Visible = True
            cmdNuo.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            salva = True
        Else
            If txtText.TextLength = 1 Then
                cmdApri.Visible = True
                cmdTito.Visible = False
                cmdSalva.Visible = True
                cmdNuo.Visible = True
                cmdSta.Visible = True
                If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                    cmdConta.Visible = True
                End If
                salva = True
            Else
                ' An empty editor returns to the start state, with title and character buttons
                ' shown and save, print and count hidden.
                If txtText.TextLength = 0 Then
                    cmdApri.Visible = True
                    cmdSalva.Visible = False
                    cmdTito.Visible = True
                    cmdPerso.Visible = True
                    cmdNuo.Visible = True
                    cmdSta.Visible = False
                    cmdConta.Visible = False
                    salva = False
                End If

            End If
        End If

    End Sub


    Private Sub cmdNuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuo.Click
        If salva Then
            Dim An As Integer
            An = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di iniziare a comporne uno nuovo?", vbYesNo + vbQuestion, "SALVA") 'manda il messaggio con il pulsante Salva
            If An = vbYes Then 'e chiama Salva
                salvami()
                If salva Then Exit Sub
            End If
        End If
        cmdApri.Visible = True
        cmdTito.Visible = True
        cmdSalva.Visible = False
        cmdSta.Visible = False
        cmdConta.Visible = False
        cmdPerso.Visible = True
        crnPerso.Visible = False
        etiPerso.Text = ""
        contaperso = 0
        For i As Integer = 0 To 4
            persog(i) = ""
        Next i
        txtTito.Text = ""
        txtText.Clear()
        txtText.SelectionAlignment = HorizontalAlignment.Left
        txtText.SelectionFont = FontDialog1.Font
        txtText.SelectionColor = FontDialog1.Color
        salva = False
        punto = 0
        contapunto = 0
        nome = ""
        etiNome.Text = nome
        txtText.Focus()
    End Sub

    Private Sub cmdApri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApri.Click
        ''''apre il file che si è deciso''''''''''''''''

        If salva Then
            Dim An As Integer
            An = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di caricarne uno già salvato?", vbYesNo + vbQuestion, "SALVA") 'manda il messaggio con il pulsante Salva
            If An = vbYes Then 'e chiama Salva
                salvami()
                If salva Then Exit Sub
            End If

        End If
        Dim Apri As New OpenFileDialog()
        Apri.Filter = "Testi con sorpresa|*.sor"
        Apri.Title = "Scegli un testo"
        Apri.InitialDirectory = mypath
        If Apri.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The editor is cleared only once a file has been chosen.
            txtText.Clear()
            etiNome.Text = ""

            txtText.LoadFile(Apri.FileName, RichTextBoxStreamType.RichText)

            'ricava il nome del file
            Dim barra, ult, lunga As Int16, PH1 As String
            lunga = Apri.FileName.Length
            ult = 0
            barra = 0
            PH1 = IO.Path.DirectorySeparatorChar
            Dim app As Integer
            ' barra keeps the position just after each character that is not a path separator, so it
            ' ends one past the last separator. Example: "C:\a\b.sor" has length 10 and a backslash at 5,
            ' so barra is 6, ult is 5 and Right gives "b.sor".
            For app = lunga To 0 Step -1
                If Mid(Apri.FileName, app, 1) = PH1 Then
                    ult = lunga - app
                    Exit For
                End If
                barra = app
            Next app
            ult = lunga - (barra - 1)

            nome = Microsoft.VisualBasic.Right(Apri.FileName, ult)
            'ricava il nome del file personaggi
            Dim nomepre As String = IO.Path.ChangeExtension(Apri.FileName, ".pre")
            Apri = Nothing

            'mostra il nome nella label
            etiNome.Text = nome

            'trova i personaggi del testo
            etiPerso.Text = ""
            'apre il file di testo
            If System.IO.File.Exists(nomepre) = True Then
                Dim objReader As System.IO.StreamReader
                objReader = System.IO.File.OpenText(nomepre)
                Dim prestringa As String
                Dim conta As Integer = 0
                ' Exactly five lines are read to match the five lines the save writes. A blank or
                ' missing line (ReadLine returns Nothing, which equals "") is skipped but still
                ' counted, so each name keeps its slot number.
                Do
                    prestringa = objReader.ReadLine()
                    If prestringa = "" Then
                        persog(conta) = ""
                    Else
                        etiPerso.Text = etiPerso.Text & Microsoft.VisualBasic.Format(conta + 1) & ". " & prestringa & Environment.NewLine
                        persog(conta) = prestringa
                    End If
                    conta = conta + 1
                Loop Until conta = 5
                objReader.Close()
            End If
            '* mostra o nascod il crnperso
            If Trim(etiPerso.Text) > "" Then
                KryptonHeader1.Values.Description = ""
                crnPerso.Visible = True
            Else
                crnPerso.Visible = False
            End If

            ' LoadFile fires TextChanged, which sets salva. It is cleared here so a freshly opened
            ' file does not ask to be saved.
            salva = False
            cmdApri.Visible = True
            cmdNuo.Visible = True
            cmdSalva.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            cmdTito.Visible = False
            cmdPerso.Visible = False
            rplPerso.Visible = False
            txtTito.Visible = False
            txtText.Focus()
        End If
        txtText.Focus()
    End Sub

    Private Sub cmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalva.Click
        ''''SALVA IL TESTO'''''''''''''''''''''''''''

        '*** mette il file
        Dim salvalo As New SaveFileDialog()

        salvalo.Filter = "Testi con sorpresa|*.sor"
        salvalo.Title = "Salva il testo"
        salvalo.InitialDirectory = mypath
        salvalo.FileName = nome
        If salvalo.ShowDialog() = Windows.Forms.DialogResult.OK AndAlso salvalo.FileName <> "" Then
            txtText.SaveFile(salvalo.FileName, RichTextBoxStreamType.RichText)

            Dim barra, ult, lunga As Int16, PH1 As String
            lunga = salvalo.FileName.Length
            ult = 0
            barra = 0
            PH1 = IO.Path.DirectorySeparatorChar
            Dim app As Integer
            ' Here barra stops on the last path separator itself, so ult = lunga - barra. With the same
            ' example this also gives 5.
            For app = lunga To 1 Step -1
                If Mid(salvalo.FileName, app, 1) = PH1 Then
                    barra = app
                    Exit For
                End If
                barra = app
            Next app
            ult = lunga - (barra)

            nome = Microsoft.VisualBasic.Right(salvalo.FileName, ult)
            etiNome.Text = nome

            Dim nomepre As String
            'ricava il nome del file personaggi
            nomepre = IO.Path.ChangeExtension(salvalo.FileName, ".pre")
            'crea il file di testo e lo riempie coi personaggi
            Dim objWrite As System.IO.StreamWriter
            objWrite = System.IO.File.CreateText(nomepre)
            ' All five slots are always written, blank ones as empty lines, so the reader can
            ' count on five lines.
            For app = 0 To 4
                objWrite.WriteLine(persog(app))
            Next app
            objWrite.Close()

            salva = False
            cmdConta.Visible = True
        End If
        salvalo = Nothing
        txtText.Focus()
    End Sub

    Public Sub New()

        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione in una delle linee che segue la chiamata InitializeComponent.

    End Sub

    Private Sub cmdCara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCara.Click
        ''''FONT'''''''''''''
        FontDialog1.Font = txtText.SelectionFont
        FontDialog1.Color = txtText.SelectionColor
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtText.SelectionFont = FontDialog1.Font
            txtText.SelectionColor = FontDialog1.Color
        End If
        txtText.Focus()
    End Sub

    Private Sub cmdColo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColo.Click
        ''''Colora scrittura'''''''''''''
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtText.SelectionColor = ColorDialog1.Color
        End If
        txtText.Focus()

    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        '''stampa il testo'''''''''''
        Me.Cursor = Cursors.AppStarting
        Dim MiaStampa As New SaveFileDialog
        MiaStampa.InitialDirectory = mypath
        MiaStampa.CheckFileExists = False
        MiaStampa.FileName = "Stampa"
        ' The dialog is never shown; only its FileName is used. The text is therefore written to
        ' "Stampa" in the current directory, and InitialDirectory has no effect.
        txtText.SaveFile(MiaStampa.FileName, RichTextBoxStreamType.RichNoOleObjs)
        MiaStampa = Nothing
        Stampa_co.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '''organizza le linee da sinistra''''''''''''''''''''''''
        txtText.SelectionAlignment = HorizontalAlignment.Left
        txtText.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '''organizza le linee centrando''''''''''''''''''''''''
        txtText.SelectionAlignment = HorizontalAlignment.Center
        txtText.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '''organizza le linee da destra''''''''''''''''''''''''
        txtText.SelectionAlignment = HorizontalAlignment.Right
        txtText.Focus()
    End Sub

    Private Sub cmdConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConta.Click
        ''''''''''Conta numero lettere e parole
        Cursor = Cursors.AppStarting
        ' The text and file name are handed to numeri through miotesto and nfile before it opens.
        miotesto = txtText.Text
        nfile = etiNome.Text
        numeri.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("guida_testi.pdf")

    End Sub

    Private Sub cmdTito_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdTito.Click
        '''apre la finestra dei titoli''''''''''''''
        Cursor = Cursors.AppStarting
        quale_testo = 2
        titoli.ShowDialog()
    End Sub

    Private Sub cmdPerso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPerso.Click
        ''''''Riempe rplPerso con i nomi dei protagonisti'''''''''''''''''''''''''''''
        Cursor = Cursors.AppStarting
        Randomize()
        Dim comando As System.Data.OleDb.OleDbCommand
        Dim connessione As System.Data.OleDb.OleDbConnection
        Dim risultati As System.Data.OleDb.OleDbDataReader
        Dim rndGen As New System.Random
        rplPerso.Items.Clear()
        etiPerso.Text = ""
        contaperso = 0

        Dim a, b As Integer
        Dim valore As String
        a = 0
        Do
            persog(a) = ""
            a = a + 1
        Loop Until a = 5

        connessione = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        connessione.Open()
        comando = New OleDb.OleDbCommand("select * from protagonisti", connessione)
        risultati = comando.ExecuteReader()
        'Legge i record della tabella protagonisti
        Do While risultati.Read()
            rplPerso.Items.Add(UCase(risultati.Item("protago")))
        Loop

        '*** Chiude le risorse ***
        'Chiude il recordset
        risultati.Close()
        risultati = Nothing
        'Chiude il comando
        comando = Nothing
        'Chiude la connessione
        connessione.Close()
        connessione = Nothing

        ' Each pass makes two draws, and it stops once two names are listed. A repeated draw adds
        ' nothing, so the result is two or three names. Example: draws A, A, B, C give A, B, C.
        Do
            For a = 0 To 1
                ' Next(1, Count + 1) returns 1..Count, and subtracting one gives a valid index.
                ' With 8 names the index is 0..7.
                b = rndGen.Next(1, rplPerso.Items.Count + 1)
                ' Setting SelectedIndex raises rplPerso_SelectedIndexChanged_1, and while cmdPerso
                ' is visible that handler already adds the name and increments contaperso. The
                ' InStr test below then finds the name present and skips it, so each name is added
                ' once, by the handler.
                rplPerso.SelectedIndex = b - 1
                valore = rplPerso.SelectedItem
                ' InStr matches substrings, so a name contained in one already listed counts as
                ' present.
                If InStr(etiPerso.Text, valore) = 0 Then
                    etiPerso.Text = etiPerso.Text & Microsoft.VisualBasic.Format(contaperso + 1) & ". " & valore & Environment.NewLine  '"."
                    contaperso = contaperso + 1
                    persog(contaperso - 1) = valore
                End If
            Next a
        Loop Until contaperso >= 2
        rndGen = Nothing
        etiPerso.Cursor = Cursors.Hand
        rplPerso.Visible = True
        txtTito.Text = "Fai clic qui e scrivi i tuoi personaggi confermando ogni volta con Invio"
        txtTito.Visible = True
        KryptonHeader1.Values.Description = "max 5"
        crnPerso.Visible = True
    End Sub


    Private Sub rplPerso_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplPerso.SelectedIndexChanged
        ' persog has only five slots. A hidden cmdPerso means writing has started or a file is
        ' open, so the character list is locked.
        If contaperso = 5 Or cmdPerso.Visible = 0 Then Exit Sub
        Dim valore As String = rplPerso.SelectedItem
        If InStr(etiPerso.Text, valore) = 0 Then
            etiPerso.Text = etiPerso.Text & Microsoft.VisualBasic.Format(contaperso + 1) & ". " & valore & Environment.NewLine
            contaperso = contaperso + 1
            persog(contaperso - 1) = valore
        End If
        If contaperso < 5 Then
            txtTito.Text = "Fai clic qui e scrivi un nuovo personaggio confermando con Invio"
        Else
            txtTito.Text = ""
        End If
        txtText.Focus()
    End Sub

    Private Sub etiPerso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etiPerso.Click
        ''''''''''cancella la listbox''''''''''''''''''''''''''''
        etiPerso.Cursor = Cursors.Default
        If cmdPerso.Visible = 0 Then Exit Sub
        etiPerso.Text = ""
        ' The label, the counter and persog all reset.
        contaperso = 0
        Dim i As Integer
        For i = 0 To 4
            persog(i) = ""
        Next i
        txtTito.Text = "Fai clic qui e scrivi un personaggio alla volta confermando con Invio"

        txtText.Focus()
    End Sub

    Private Sub txtTito_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTito.GotFocus

        ' When five names are listed or the list is locked, focus goes straight back to the
        ' editor.
        If contaperso = 5 Or cmdPerso.Visible = 0 Then
            txtText.Focus()
            Exit Sub
        End If
        txtTito.BackColor = Color.Yellow
        ' This clears the hint text so the child can type a name.
        txtTito.Text = ""
    End Sub
    Private Sub txtTito_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTito.KeyPress
        ''''''''''''''scrive nella casella sotto i personaggi''''''''''''''''''
        If Asc(e.KeyChar) > 90 Then
            e.KeyChar = UCase(e.KeyChar)
        End If

        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            Dim valore As String = txtTito.Text
            If InStr(etiPerso.Text, valore) = 0 Then
                etiPerso.Text = etiPerso.Text & Microsoft.VisualBasic.Format(contaperso + 1) & ". " & valore & Environment.NewLine ' aggiunge un numero a prima
                contaperso = contaperso + 1
                persog(contaperso - 1) = valore
                If contaperso < 5 Then
                    txtTito.Text = "Fai clic qui e scrivi un nuovo personaggio confermando con Invio"
                Else
                    txtTito.Text = ""
                End If
            End If
            txtText.Focus()
        End If
    End Sub

    Private Sub txtTito_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTito.LostFocus
        '''''''''''colora come se non ci fosse ''''''''''''
        txtTito.BackColor = Color.White

    End Sub

    Private Sub salvami()
        ''salva awomatico''''''''''''''''''''''''''
        Dim salvalo As New SaveFileDialog()
        salvalo.Filter = "Testi con sorpresa|*.sor"
        salvalo.Title = "Salva il tuo testo"
        salvalo.InitialDirectory = mypath
        salvalo.FileName = nome
        If salvalo.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        If salvalo.FileName = "" Then Exit Sub
        Dim nomepre As String = salvalo.FileName
        txtText.SaveFile(salvalo.FileName, RichTextBoxStreamType.RichText)
        salvalo = Nothing

        ' This keeps the full path, so the .pre file is written beside the .sor.
        nomepre = IO.Path.ChangeExtension(nomepre, ".pre")
        'crea il file di testo e lo riempie coi personaggi
        Dim objWrite As System.IO.StreamWriter
        objWrite = System.IO.File.CreateText(nomepre)
        Dim app As Integer
        For app = 0 To 4
            objWrite.WriteLine(persog(app))
        Next app
        objWrite.Close()
        objWrite = Nothing
        salva = False
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
End Class
