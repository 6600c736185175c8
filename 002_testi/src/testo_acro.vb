''' <summary>
''' Lets the user compose an acrostic on a dictionary word chosen at random, then format, save,
''' reopen, print and analyse the text. avvia reads a random word of 4 to 6 letters from frasi.mdb,
''' fills the header, meaning, example, synonym and antonym lists, and gives one of six TextBoxes to
''' each letter, keeping that letter in the box's Tag. While crnAcro is visible, each box's
''' TextChanged rebuilds txtText from all six boxes, LostFocus checks that a box starts with its
''' letter, and Enter moves on to the next box. cmdOk ends composition and lets typing, saving,
''' opening, printing and counting through. The salva flag drives the save prompts in cmdFine,
''' cmdNuo and cmdApri, and a text is stored as an RTF .acr file plus a .cro file beside it whose
''' first line is the acrostic word, which cmdApri hands to avvia_apri to restore that word's
''' details.
''' </summary>
Public Class testo_acro

    Dim stringToPrint As String
    ''' <summary>
    ''' Unsaved-changes flag. txtText_TextChanged sets it once txtText holds text, and it is cleared
    ''' after a load, a save or an emptied txtText.
    ''' </summary>
    Public salva As Boolean
    ''' <summary>
    ''' File name without folder of the text last saved through cmdSalva or opened through cmdApri,
    ''' shown in etiNome and offered as the default name in the save dialogs; empty for a new text.
    ''' </summary>
    Public nome As String

    Private Sub testo_acro_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Cursor = Cursors.Default
        ' While composing, the caret goes to the first letter box, otherwise to txtText. PGUP then
        ' END puts it at the end of the box's first line.
        If crnAcro.Visible = True Then
            TextBox1.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        Else
            txtText.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        End If
    End Sub
    ''' <summary>
    ''' mypath is the program folder, whatever folder a file dialog has made current. Both the help
    ''' file and the starting folder of the file dialogs depend on it. The selection font and colour
    ''' are set before avvia, so the first text written into txtText uses them.
    ''' </summary>
    Private Sub testo_acro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        mypath = Application.StartupPath
        HelpProvider1.HelpNamespace = mypath & "\tuoiacrostici.chm"
        Me.txtText.SelectionFont = FontDialog1.Font
        Me.txtText.SelectionColor = FontDialog1.Color
        salva = False
        Me.Cursor = Cursors.AppStarting
        cmdColo.Visible = True
        cmdCara.Visible = True
        cmdConta.Visible = False
        cmdVoca.Visible = True
        nome = ""
        txtText.SelectionAlignment = HorizontalAlignment.Left
        etiNome.Text = nome
        avvia()
        ' avvia fills the letter boxes, whose TextChanged rewrites txtText, and that makes
        ' txtText_TextChanged set salva to True, so the flag is cleared again after avvia returns.
        salva = False
    End Sub
    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Dim RispSalva As Integer
        ' salva is True while the text on screen has changes that have not been saved. Cancel
        ' keeps the form open, and No closes without saving.
        If salva = True Then 'quindi vuol dire che deve salvare
            ' MsgBox returns the button pressed, which is compared with the VB constants vbCancel
            ' and vbYes below.
            RispSalva = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di chiudere il programma?", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "SALVA IL TUO TESTO")
            If RispSalva = vbCancel Then
                txtText.Focus()
                Exit Sub
            End If
            If RispSalva = vbYes Then 'si
                salvami()
                If salva = True Then Exit Sub
            End If
        End If
        Me.Close()
    End Sub

    Private Sub cmdVoca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoca.Click
        Me.Cursor = Cursors.AppStarting
        ' The current acrostic word is written into the voca form's txtPa before that form is
        ' shown modally.
        voca.txtPa.Text = KryptonHeader1.Text
        voca.ShowDialog()
    End Sub

    Private Sub txtText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtText.KeyPress
        ' During composition txtText must change only through the letter boxes, so every key typed
        ' straight into it is discarded and the user is told to finish first.
        If crnAcro.Visible = True Then
            MsgBox("Prima di modificare l'aspetto del testo devi completare la composizione dell'acrostico.", MsgBoxStyle.Information, "FORMATO DEL TESTO")
            e.Handled = True
            Exit Sub
        End If
        ' An Enter keypress (character code 13) has its character overwritten, so Enter does not
        ' start a new paragraph in the finished text.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        ' With more than one character and salva already True, the handler stops early, so the
        ' buttons are only updated on the first change after a load, save or reset. cmdConta is
        ' shown once the text contains a full stop, an exclamation mark or a question mark.
        If txtText.TextLength > 1 Then
            If salva = True Then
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

    Private Sub cmdNuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuo.Click
        Dim RispSal As Integer
        If salva = True Then
            ' Only Yes and No are offered here, so No throws the unsaved text away. If salvami's
            ' dialog is cancelled, salva stays True and the new text is not started.
            RispSal = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di iniziare a comporne uno nuovo?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "SALVA")
            If RispSal = vbYes Then
                salvami()
                If salva = True Then Exit Sub
            End If
        End If

        ' Clearing txtText fires txtText_TextChanged with length 0. The default font, colour and
        ' left alignment are then reset before avvia, so the newly composed text uses them.
        txtText.Clear()
        txtText.SelectionAlignment = HorizontalAlignment.Left
        txtText.SelectionFont = FontDialog1.Font
        txtText.SelectionColor = FontDialog1.Color
        avvia()
        Panel6.Visible = False
        ' Showing crnAcro puts the form back into composition mode, which blocks direct typing,
        ' opening, saving, printing and counting until cmdOk.
        crnAcro.Visible = True
        cmdApri.Visible = True
        cmdSalva.Visible = False
        cmdSta.Visible = False
        cmdConta.Visible = False
        salva = False
        punto = 0
        nome = ""
        etiNome.Text = nome
        txtText.Focus()
    End Sub

    Private Sub cmdApri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApri.Click
        ' Opening is refused during composition, because the letter boxes would overwrite whatever
        ' is loaded into txtText.
        If crnAcro.Visible = True Then
            MsgBox("Prima di richiamare un testo già salvato devi completare la composizione dell'acrostico.", MsgBoxStyle.Information, "RICHIAMA UN TESTO")
            Exit Sub
        End If
        Dim RispSal As Integer
        If salva = True Then
            RispSal = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di caricarne uno già salvato?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "SALVA")
            If RispSal = vbYes Then
                salvami()
                If salva = True Then Exit Sub
            End If
        End If

        Dim ApFile As New OpenFileDialog
        ApFile.Filter = "Acrostici|*.acr"
        ApFile.Title = "Scegli un testo"
        ApFile.InitialDirectory = mypath

        If ApFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The .acr file is read as RichText, so fonts, colours and alignment come back as they
            ' were saved.
            txtText.LoadFile(ApFile.FileName, RichTextBoxStreamType.RichText)
            Dim separatore, trova As String
            Dim n, conta, conta1 As Short
            Dim letti As String
            ' This keeps what follows the last path separator. For example, "C:\x\poesia.acr" (15
            ' characters) stops at position 5, and the file name becomes the right 10 characters,
            ' "poesia.acr".
            n = ApFile.FileName.Length
            conta1 = 0 : conta = 0
            separatore = IO.Path.DirectorySeparatorChar
            For i As Integer = n To 0 Step -1
                trova = Mid(ApFile.FileName, i, 1)
                If trova = separatore Then
                    conta1 = n - i
                    Exit For
                End If
                conta = i
            Next
            conta1 = n - (conta - 1)
            nome = Strings.Right(ApFile.FileName, conta1)
            letti = ApFile.FileName
            ApFile = Nothing
            etiNome.Text = nome

            ' The .cro file is looked for beside the .acr, under the same base name.
            letti = System.IO.Path.ChangeExtension(letti, ".cro")
            ' When the .cro file is missing, the header, meaning and lists keep the previous
            ' word's data.
            If System.IO.File.Exists(letti) Then
                Dim file1 As System.IO.StreamReader
                file1 = System.IO.File.OpenText(letti)
                ' Only the first line is read. cmdSalva and salvami write the acrostic word there.
                Dim tit As String = file1.ReadLine()
                file1.Close()
                ' The loaded text counts as finished, so composition mode is left without going
                ' through cmdOk.
                crnAcro.Visible = False
                avvia_apri(tit)
            End If
            ' LoadFile fired txtText_TextChanged, which set salva to True. A freshly loaded text
            ' has no unsaved changes, so the flag is cleared.
            salva = False
            cmdApri.Visible = True
            cmdNuo.Visible = True
            cmdSalva.Visible = True
            cmdConta.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            txtText.Focus()
        End If
        txtText.Focus()
    End Sub

    Private Sub cmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalva.Click
        ' Saving is refused while crnAcro is visible, so a .cro is only written for a text whose
        ' composition was confirmed.
        If crnAcro.Visible = True Then
            MsgBox("Prima di salvare il testo devi completare la composizione dell'acrostico.", MsgBoxStyle.Information, "SALVA IL TESTO")
            Exit Sub
        End If
        Dim Savefi As New SaveFileDialog
        Savefi.Filter = "Acrostici|*.acr"
        Savefi.Title = "Salva il tuo testo"

        Savefi.InitialDirectory = mypath

        ' The default name is the file last opened or saved, so a second save overwrites it unless
        ' the user picks another name.
        Savefi.FileName = nome
        If Savefi.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim lunglet As Short
            Dim separatore, letFi, trova As String
            Dim lung, conta As Short
            Dim file1 As System.IO.StreamWriter

            lung = Savefi.FileName.Length
            letFi = Savefi.FileName
            txtText.SaveFile(Savefi.FileName, RichTextBoxStreamType.RichText)
            lunglet = 0 : conta = 0
            separatore = IO.Path.DirectorySeparatorChar
            ' This keeps what follows the last separator. For "C:\x\poesia.acr" (15 characters)
            ' the separator is at 5, so conta = 5, lunglet = 10 and nome = "poesia.acr". Unlike
            ' salvami, this handler updates nome.
            For i As Integer = lung To 1 Step -1
                trova = Mid(letFi, i, 1)
                If trova = separatore Then
                    conta = i
                    Exit For
                End If
                conta = i
            Next
            lunglet = lung - conta
            nome = Strings.Right(letFi, lunglet)
            letFi = System.IO.Path.ChangeExtension(letFi, ".cro")
            ' The .cro file is written under the full path, so it lands beside the .acr.
            file1 = System.IO.File.CreateText(letFi)
            ' The acrostic word goes on the first line, which is what cmdApri reads back to call
            ' avvia_apri.
            file1.WriteLine(KryptonHeader1.Text)
            file1.Close()
            salva = False
            cmdConta.Visible = True
        End If
        Savefi = Nothing
        etiNome.Text = nome
        txtText.Focus()
    End Sub

    Private Sub cmdCara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCara.Click
        ' The dialog starts from the selection's current font and colour. On OK only the selected
        ' text, or the text typed next, takes the new values.
        Me.FontDialog1.Font = Me.txtText.SelectionFont
        FontDialog1.Color = txtText.SelectionColor

        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.txtText.SelectionFont = FontDialog1.Font
            Me.txtText.SelectionColor = FontDialog1.Color
        End If
        txtText.Focus()
    End Sub

    Private Sub cmdColo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColo.Click
        ' Only the colour of the selection changes, and its font stays as it is.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtText.SelectionColor = ColorDialog1.Color
        End If
        txtText.Focus()
    End Sub

    ''' <summary>
    ''' The text is written as RichText to a file named Stampa in the current directory. The dialog
    ''' object only carries that name and is never shown. Stampa_co is opened afterwards.
    ''' </summary>
    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        If crnAcro.Visible = True Then
            MsgBox("Prima di stampare il testo devi completare la composizione dell'acrostico.", MsgBoxStyle.Information, "STAMPA IL TESTO")
            Exit Sub
        End If
        Dim Savefi As New SaveFileDialog

        Savefi.InitialDirectory = mypath
        Savefi.CheckFileExists = False
        Savefi.FileName = "Stampa"
        ' The relative name "Stampa" is resolved against the process's current directory.
        ' InitialDirectory has no effect because the dialog is never shown.
        txtText.SaveFile(Savefi.FileName, RichTextBoxStreamType.RichText)
        Savefi = Nothing
        Stampa_co.ShowDialog()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1, Button2 and Button3 align the paragraphs in the selection left, centred and
        ' right in turn.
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

    Private Sub cmdConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConta.Click
        If crnAcro.Visible = True Then
            MsgBox("Devi completare la compOsizione dell'acrostico.", MsgBoxStyle.Information, "NUMERI DEL TESTO")
            Exit Sub
        End If
        Me.Cursor = Cursors.AppStarting
        ' The text and the name shown in etiNome are copied into the shared variables miotesto and
        ' nfile before numeri is shown modally.
        miotesto = txtText.Text
        nfile = etiNome.Text
        ' A closing full stop is added when the last character is anything else. For example
        ' "Ciao" becomes "Ciao.", "Ciao." is unchanged and "Ciao!" becomes "Ciao!.".
        If Strings.Right(miotesto, 1) <> "." Then
            miotesto += "."
        End If
        numeri.ShowDialog()
    End Sub

    ''' <summary>
    ''' Picks a new random word and sets up composition for it: it loads the candidate words, picks
    ''' one, shows its details and lists, then resets the six letter boxes and gives them the word's
    ''' letters.
    ''' </summary>
    Private Sub avvia()
        Dim paro As String
        Dim m As Short
        Me.Cursor = Cursors.AppStarting
        rplEspre.Items.Clear()
        rplSino.Items.Clear()
        rplContra.Items.Clear()
        Dim db As System.Data.OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        db.Open()
        Dim cmd As System.Data.OleDb.OleDbCommand
        ' nl > 3 and nl < 7 keeps words of 4, 5 or 6 letters, which matches the six letter boxes.
        cmd = New OleDb.OleDbCommand("select * from PAROLE where nl > 3 and nl < 7", db)
        Dim r As System.Data.OleDb.OleDbDataReader
        r = cmd.ExecuteReader
        Do While r.Read
            rplEspre.Items.Add(r.Item("parola"))
        Loop
        r.Close() : r = Nothing

        cmd = Nothing

        Dim cmd1 As System.Data.OleDb.OleDbCommand
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim lettera As String
        Dim riga As Integer

        Randomize()
        Dim l1 As New Random
        Do
            ' Random.Next's upper bound is exclusive, so riga is an index from 0 to Items.Count -
            ' 1.
            riga = l1.Next(0, rplEspre.Items.Count)
        Loop Until riga > -1
        paro = rplEspre.Items.Item(riga)
        l1 = Nothing
        cmd1 = New OleDb.OleDbCommand("select * from PAROLE where parola = ?", db)
        cmd1.Parameters.AddWithValue("@parola", If(paro, ""))
        rs = cmd1.ExecuteReader
        ' If more than one row has the same parola, each row overwrites the controls and the last
        ' row read wins. idpa keeps that row's id for the next two queries.
        Do While rs.Read
            KryptonHeader1.Text = rs.Item("parola")
            KryptonHeader1.Values.Description = rs.Item("gra")
            etiSigni.Text = rs.Item("signi")
            etiEse.Text = rs.Item("ese")
            idpa = rs.Item("id")
        Loop
        rs.Close() : rs = Nothing
        cmd1 = Nothing

        ' Str puts a leading space before a non-negative number (Str(7) is " 7"), which the SQL
        ' accepts.
        cmd1 = New OleDb.OleDbCommand("select * from sinonimi where id = " & Str(idpa), db)
        rs = cmd1.ExecuteReader

        Do While rs.Read
            rplSino.Items.Add(rs.Item("sino"))
        Loop
        ' A synonym list is only shown when the word has at least one synonym.
        If rplSino.Items.Count <> 0 Then
            rplSino.Visible = True
        Else
            rplSino.Visible = False
        End If
        rs.Close() : rs = Nothing
        cmd1 = Nothing

        cmd1 = New OleDb.OleDbCommand("select * from contrari where id = " & Str(idpa), db)
        rs = cmd1.ExecuteReader

        Do While rs.Read
            rplContra.Items.Add(rs.Item("contra"))
        Loop
        rs.Close() : rs = Nothing
        cmd1 = Nothing
        If rplContra.Items.Count <> 0 Then
            rplContra.Visible = True
        Else
            rplContra.Visible = False
        End If
        db.Close() : db = Nothing

        ' Each box's Tag is cleared before its Clear, and the Clear fires its TextChanged, which
        ' rebuilds txtText from the now empty boxes.
        TextBox1.Visible = False
        TextBox1.Tag = ""
        TextBox1.Clear()
        TextBox2.Visible = False
        TextBox2.Tag = ""
        TextBox2.Clear()
        TextBox3.Visible = False
        TextBox3.Tag = ""
        TextBox3.Clear()
        TextBox4.Visible = False
        TextBox4.Tag = ""
        TextBox4.Clear()
        TextBox5.Visible = False
        TextBox5.Tag = ""
        TextBox5.Clear()
        TextBox6.Visible = False
        TextBox6.Tag = ""
        TextBox6.Clear()

        txtText.SelectionAlignment = HorizontalAlignment.Left

        ' Each box from 1 to the word's length gets its letter as both text and Tag, and is shown.
        ' For "CASA", boxes 1 to 4 get C, A, S, A and boxes 5 and 6 stay hidden. Every Text
        ' assignment rebuilds txtText, so it ends as the letters separated by blank lines.
        For m = 1 To paro.Length
            lettera = Mid(paro, m, 1)
            Select Case m
                Case 1
                    TextBox1.Text = lettera : TextBox1.Tag = lettera : TextBox1.Visible = True
                Case 2
                    TextBox2.Text = lettera : TextBox2.Tag = lettera : TextBox2.Visible = True
                Case 3
                    TextBox3.Text = lettera : TextBox3.Tag = lettera : TextBox3.Visible = True
                Case 4
                    TextBox4.Text = lettera : TextBox4.Tag = lettera : TextBox4.Visible = True
                Case 5
                    TextBox5.Text = lettera : TextBox5.Tag = lettera : TextBox5.Visible = True
                Case 6
                    TextBox6.Text = lettera : TextBox6.Tag = lettera : TextBox6.Visible = True
            End Select
        Next
        TextBox1.Focus()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub rplSino_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rplSino.SelectedIndexChanged
        Dim si As String
        ' SelectedItem is Nothing when no item is selected. approfondisci then searches for an
        ' empty word.
        si = rplSino.SelectedItem
        approfondisci(si)
    End Sub

    Private Sub rplContra_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rplContra.SelectedIndexChanged
        Dim si As String
        si = rplContra.SelectedItem
        approfondisci(si)
    End Sub
    ''' <summary>
    ''' Shows a message box about one word: its grammar, meaning and example from parole, plus a
    ''' conjugation summary when the grammar value is "VERBO". trovato counts matching rows and
    ''' decides between the details and a "no more information" message.
    ''' </summary>
    Private Sub approfondisci(ByVal t As String)
        Dim db As System.Data.OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim r As System.Data.OleDb.OleDbDataReader
        Dim trovato As Short
        Dim stringa As String

        trovato = 0 : stringa = ""
        db.Open()
        cmd = New OleDb.OleDbCommand("select * from parole where parola = ?", db)
        ' If(t, "") gives the parameter an empty string in place of Nothing.
        cmd.Parameters.AddWithValue("@parola", If(t, ""))
        r = cmd.ExecuteReader
        Dim id As Integer
        Do While r.Read
            stringa = stringa + r.Item("parola") + Environment.NewLine + Environment.NewLine
            stringa = stringa + "Analisi grammaticale" + Environment.NewLine
            stringa = stringa + r.Item("gra") + Environment.NewLine + Environment.NewLine
            ' grammav is a shared variable, and its value after this loop decides whether the verb
            ' query below runs. id keeps the last row's id for that query.
            grammav = r.Item("gra")
            id = r.Item("id")
            stringa = stringa + "Significato" + Environment.NewLine
            stringa = stringa + r.Item("signi") + Environment.NewLine + Environment.NewLine
            stringa = stringa + "Esempio" + Environment.NewLine
            stringa = stringa + r.Item("ese")
            trovato = trovato + 1
        Loop
        r.Close() : r = Nothing
        cmd = Nothing

        Dim stringag As String
        stringag = ""
        ' The comparison is case-sensitive, so only the exact value "VERBO" adds the verb forms.
        If grammav = "VERBO" Then
            cmd = New OleDb.OleDbCommand("select * from verbi where id = " & Str(id), db)
            r = cmd.ExecuteReader
            Do While r.Read
                stringag = stringag + "Indicativo presente IO " + r.Item("ipres") + Environment.NewLine
                stringag = stringag + "Indicativo imperfetto IO " + r.Item("iimp") + Environment.NewLine
                stringag = stringag + "Indicativo passato remoto IO " + r.Item("ipasr") + Environment.NewLine
                stringag = stringag + "Indicativo futuro semplice IO " + r.Item("ifut") + Environment.NewLine
                stringag = stringag + "Congiuntivo presente IO " + r.Item("cpres") + Environment.NewLine
                stringag = stringag + "Congiuntivo imperfetto IO " + r.Item("cimp") + Environment.NewLine
                stringag = stringag + "Condizionale presente IO " + r.Item("copres") + Environment.NewLine
                stringag = stringag + "Participio passato " + r.Item("partic") + Environment.NewLine + Environment.NewLine
                ' coniu 1 to 3 name the first, second and third conjugation and 4 marks an
                ' irregular verb. Any other value adds no line.
                Select Case r.Item("coniu")
                    Case 1
                        stringag = stringag + "PRIMA coniugazione" + Environment.NewLine
                    Case 2
                        stringag = stringag + "SECONDA coniugazione" + Environment.NewLine
                    Case 3
                        stringag = stringag + "TERZA coniugazione" + Environment.NewLine
                    Case 4
                        stringag = stringag + "Coniugazione IRREGOLARE" + Environment.NewLine
                End Select
                stringag = stringag + Environment.NewLine
                ' ausili 1 gives avere and 2 gives essere as auxiliary. Other values add nothing.
                Select Case r.Item("ausili")
                    Case 1
                        stringag = stringag + "Ausiliare AVERE"
                    Case 2
                        stringag = stringag + "Ausiliare ESSERE"
                End Select

            Loop
            r.Close() : r = Nothing
            cmd = Nothing
        End If
        db.Close() : db = Nothing
        ' The verb summary, empty for other words, goes after three line breaks below the example.
        stringa = stringa + Environment.NewLine + Environment.NewLine + Environment.NewLine + stringag
        If trovato > 0 Then
            MsgBox(stringa, MsgBoxStyle.Information, "INFORMAZIONI SU " & t)
        Else
            MsgBox("Non ci sono altre informazioni.", MsgBoxStyle.Information, "INFORMAZIONI SU " & t)
        End If
        txtText.Focus()
    End Sub
    ''' <summary>
    ''' Restores a saved acrostic's word data: given the word read from the .cro file, it fills the
    ''' header, meaning, example, idpa and the synonym and antonym lists, like avvia. It leaves the
    ''' random-word list and the letter boxes untouched, so the loaded txtText is not overwritten.
    ''' </summary>
    Private Sub avvia_apri(ByVal scelta As String)
        Dim cmd1 As System.Data.OleDb.OleDbCommand
        Dim rs As System.Data.OleDb.OleDbDataReader
        Me.Cursor = Cursors.AppStarting
        rplSino.Items.Clear()
        rplContra.Items.Clear()
        Dim db As System.Data.OleDb.OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        db.Open()
        cmd1 = New OleDb.OleDbCommand("select * from PAROLE where parola = ?", db)
        cmd1.Parameters.AddWithValue("@parola", If(scelta, ""))

        rs = cmd1.ExecuteReader
        ' If no row matches scelta, the header and labels keep their previous values and idpa
        ' stays as it was, so the lists are filled for that earlier id.
        Do While rs.Read
            KryptonHeader1.Text = rs.Item("parola")
            KryptonHeader1.Values.Description = rs.Item("gra")
            etiSigni.Text = rs.Item("signi")
            etiEse.Text = rs.Item("ese")
            idpa = rs.Item("id")
        Loop
        rs.Close() : rs = Nothing
        cmd1 = Nothing

        cmd1 = New OleDb.OleDbCommand("select * from sinonimi where id = " & Str(idpa), db)
        rs = cmd1.ExecuteReader

        Do While rs.Read
            rplSino.Items.Add(rs.Item("sino"))
        Loop
        If rplSino.Items.Count <> 0 Then
            rplSino.Visible = True
        Else
            rplSino.Visible = False
        End If
        rs.Close() : rs = Nothing
        cmd1 = Nothing

        cmd1 = New OleDb.OleDbCommand("select * from contrari where id = " & Str(idpa), db)
        rs = cmd1.ExecuteReader

        Do While rs.Read
            rplContra.Items.Add(rs.Item("contra"))
        Loop
        rs.Close() : rs = Nothing
        cmd1 = Nothing
        If rplContra.Items.Count <> 0 Then
            rplContra.Visible = True
        Else
            rplContra.Visible = False
        End If
        db.Close() : db = Nothing
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This is called from cmdFine, cmdNuo and cmdApri when the user answers Yes. It writes the
    ''' .cro file next to the full .acr path. It does not change nome. After a completed save it
    ''' sets salva to False, so salva still True tells the caller the dialog was cancelled.
    ''' </summary>
    Private Sub salvami()
        Dim Savefi As New SaveFileDialog
        Savefi.Filter = "Acrostici|*.acr"
        Savefi.Title = "Salva il tuo testo"

        Savefi.InitialDirectory = mypath

        Savefi.FileName = nome
        If Savefi.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtText.SaveFile(Savefi.FileName, RichTextBoxStreamType.RichText)
            Dim letFi As String
            Dim file1 As System.IO.StreamWriter
            letFi = Savefi.FileName
            Savefi = Nothing
            letFi = System.IO.Path.ChangeExtension(letFi, ".cro")
            file1 = System.IO.File.CreateText(letFi)
            file1.WriteLine(KryptonHeader1.Text)
            file1.Close()
            salva = False
        End If
        Savefi = Nothing
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Composition ends here. With crnAcro hidden, txtText accepts typing again and the open,
        ' save, print and count buttons stop refusing.
        crnAcro.Visible = False
        Panel6.Visible = True
        txtText.Focus()
        SendKeys.Send("{PGUP}")
        SendKeys.Send("{END}")
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter (code 13) loses its character and moves focus to the next box. Leaving this box
        ' fires its LostFocus letter check. PGUP then END place the caret at the end of the next
        ' box's first line.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            TextBox2.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        Dim lettera As String
        ' The check ignores case and looks only at the first character. With Tag "C", "casa" and
        ' "Cane" pass and "Mare" fails, and so does an empty box, because Left of "" is "".
        lettera = UCase(Strings.Left(TextBox1.Text, 1))
        If lettera <> UCase(TextBox1.Tag) Then
            MsgBox("La prima lettera di questa parte del testo deve essere " + TextBox1.Tag + " oppure " + LCase(TextBox1.Tag), MsgBoxStyle.Exclamation, "REGOLA ACROSTICO")
            ' Focus is pulled back to the failing box, and PGUP then HOME put the caret at its
            ' first character so the user can correct it.
            TextBox1.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{HOME}")
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Every change in any letter box rebuilds txtText from all six boxes, two line breaks
        ' after each of the first five, so txtText always mirrors the boxes while composing. Each
        ' assignment replaces txtText's whole content and fires txtText_TextChanged.
        txtText.Text = TextBox1.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox2.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox3.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox4.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox5.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox6.Text
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Same as TextBox1: Enter moves on to TextBox3.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            TextBox3.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        End If
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        Dim lettera As String
        ' Same first-letter rule as TextBox1, against this box's Tag.
        lettera = UCase(Strings.Left(TextBox2.Text, 1))
        If lettera <> UCase(TextBox2.Tag) Then
            MsgBox("La prima lettera di questa parte del testo deve essere " + TextBox2.Tag + " oppure " + LCase(TextBox2.Tag), MsgBoxStyle.Exclamation, "REGOLA ACROSTICO")
            TextBox2.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{HOME}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Same rebuild of txtText from all six boxes as in TextBox1_TextChanged.
        txtText.Text = TextBox1.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox2.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox3.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox4.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox5.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox6.Text

    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Enter moves on to TextBox4.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            TextBox4.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        End If
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        Dim lettera As String
        ' Same first-letter rule, against TextBox3's Tag.
        lettera = UCase(Strings.Left(TextBox3.Text, 1))
        If lettera <> UCase(TextBox3.Tag) Then
            MsgBox("La prima lettera di questa parte del testo deve essere " + TextBox3.Tag + " oppure " + LCase(TextBox3.Tag), MsgBoxStyle.Exclamation, "REGOLA ACROSTICO")
            TextBox3.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{HOME}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Same full rebuild of txtText.
        txtText.Text = TextBox1.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox2.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox3.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox4.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox5.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox6.Text

    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Enter moves on to TextBox5.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            TextBox5.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        End If
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        Dim lettera As String
        ' Same first-letter rule, against TextBox4's Tag.
        lettera = UCase(Strings.Left(TextBox4.Text, 1))
        If lettera <> UCase(TextBox4.Tag) Then
            MsgBox("La prima lettera di questa parte del testo deve essere " + TextBox4.Tag + " oppure " + LCase(TextBox4.Tag), MsgBoxStyle.Exclamation, "REGOLA ACROSTICO")
            TextBox4.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{HOME}")
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Same full rebuild of txtText.
        txtText.Text = TextBox1.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox2.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox3.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox4.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox5.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox6.Text
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        ' Enter moves on to TextBox6.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            TextBox6.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{END}")
        End If
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        Dim lettera As String
        ' Same first-letter rule, against TextBox5's Tag.
        lettera = UCase(Strings.Left(TextBox5.Text, 1))
        If lettera <> UCase(TextBox5.Tag) Then
            MsgBox("La prima lettera di questa parte del testo deve essere " + TextBox5.Tag + " oppure " + LCase(TextBox5.Tag), MsgBoxStyle.Exclamation, "REGOLA ACROSTICO")
            TextBox5.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{HOME}")
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Same full rebuild of txtText.
        txtText.Text = TextBox1.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox2.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox3.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox4.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox5.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox6.Text
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        ' In the last box Enter moves focus to cmdOk, which the user presses to end composition.
        ' Box 6 is used only by six-letter words.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            cmdOk.Focus()
        End If
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        Dim lettera As String
        ' Same first-letter rule, against TextBox6's Tag.
        lettera = UCase(Strings.Left(TextBox6.Text, 1))
        If lettera <> UCase(TextBox6.Tag) Then
            MsgBox("La prima lettera di questa parte del testo deve essere " + TextBox6.Tag + " oppure " + LCase(TextBox6.Tag), MsgBoxStyle.Exclamation, "REGOLA ACROSTICO")
            TextBox6.Focus()
            SendKeys.Send("{PGUP}")
            SendKeys.Send("{HOME}")
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        ' Same full rebuild of txtText. TextBox6 is the last part and gets no trailing line
        ' breaks.
        txtText.Text = TextBox1.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox2.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox3.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox4.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox5.Text + Environment.NewLine + Environment.NewLine
        txtText.Text = txtText.Text + TextBox6.Text
    End Sub
End Class
