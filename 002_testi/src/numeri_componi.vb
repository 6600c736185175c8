''' <summary>
''' Analyses the text composed on the testo_componi form and writes a statistics report into
''' txtNume. Load copies the title and trimmed text and makes sure the text ends with a sentence
''' mark. Each Activated event resets the counters, normalises the spacing around punctuation, and
''' scans the text one character at a time to fill the sentence, word, letter and punctuation lists.
''' It then builds the report from those lists and counters. miotesto is shared by Load and
''' Activated, and the print button sends the finished report to Stampa_compo.
''' </summary>
Public Class numeri_componi
    Private consele As Short
    ''' <summary>
    ''' Text under analysis: set in Load, then rewritten in place by the replacements in Activated.
    ''' </summary>
    Private miotesto As String

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Close()
    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click

        Dim mydialog As New SaveFileDialog
        mydialog.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        mydialog.CheckFileExists = False
        mydialog.FileName = "Stampa"
        ' The dialog is never shown, so the report is saved as rich text without OLE objects under
        ' the preset name "Stampa".
        txtNume.SaveFile(mydialog.FileName, RichTextBoxStreamType.RichNoOleObjs)
        mydialog = Nothing
        Stampa_compo.ShowDialog()

    End Sub

    Private Sub numeri_componi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Dim frase As String
        frase = ""
        Dim miachar, lettereValide, punteggiatura As String
        Dim miaparola As String
        miaparola = "" : miachar = ""
        punteggiatura = "!()?'-.,:;'"
        ' Only membership is tested with InStr, so the order of the letters and the repeated A do
        ' not matter; all 26 letters A–Z are present.
        lettereValide = "ABCDEFGHILAMNOPQRSTUVZWYXKJ"
        Dim miostrAcc As String
        miostrAcc = "éèòàùì"
        Dim ii As Integer
        ' Activated runs every time the form regains focus, so the 26 letter counters (index 0 = A
        ' … 25 = Z) and the punctuation counters are zeroed on each run.
        For ii = 0 To 25
            car(ii) = 0
        Next
        punto = 0 : duepunti = 0 : puntovirgola = 0 : virgola = 0
        domanda = 0 : esclama = 0 : apo = 0 : altro = 0

        ' The replacement order matters. Hyphens become spaces, so hyphenated words split in two.
        ' Doubled marks collapse to one, so "Davvero?!" becomes "Davvero? " and counts as one
        ' sentence end. "..." becomes a single period.
        miotesto = Replace(miotesto, "-", " ")
        miotesto = Replace(miotesto, "!?", "! ")
        miotesto = Replace(miotesto, "?!", "? ")
        miotesto = Replace(miotesto, "!!", "! ")
        miotesto = Replace(miotesto, "??", "? ")
        miotesto = Replace(miotesto, "...", ". ")
        miotesto = Replace(miotesto, "!", "! ")
        miotesto = Replace(miotesto, "?", "? ")
        ' Spaces next to apostrophes are removed, so "l' amico" becomes "l'amico"; the scan below
        ' then splits it at the apostrophe.
        miotesto = Replace(miotesto, "' ", "'")
        miotesto = Replace(miotesto, " '", "'")
        miotesto = Replace(miotesto, " ' ", "'")
        miotesto = Replace(miotesto, "( ", "(")
        miotesto = Replace(miotesto, " )", ")")
        ' A space before a mark is moved after it, so the mark stays attached to the preceding
        ' word.
        miotesto = Replace(miotesto, " ,", ", ")
        miotesto = Replace(miotesto, " .", ". ")
        miotesto = Replace(miotesto, " ;", "; ")
        miotesto = Replace(miotesto, " :", ": ")
        ' These are single passes, so a long run of spaces may leave doubles; that is harmless
        ' because empty words are never added.
        miotesto = Replace(miotesto, "    ", " ")
        miotesto = Replace(miotesto, "  ", " ")
        miotesto = Replace(miotesto, "   ", " ")
        rplFrasi.Items.Clear()
        rplLettere.Items.Clear()
        rplParole.Items.Clear()
        rplPunteg.Items.Clear()
        For pos As Integer = 1 To miotesto.Length
            ' Mid is 1-based, which matches the loop running from 1 to Length.
            miachar = Mid(miotesto, pos, 1)
            If InStr(punteggiatura, miachar) > 0 Then
                ' A sentence ends only at ".", "?" or "!"; the mark is kept in the sentence text,
                ' which is then pushed and restarted.
                If miachar = "." Or miachar = "?" Or miachar = "!" Then
                    frase = frase + miachar
                    rplFrasi.Items.Add(frase)
                    frase = ""
                    ' Only non-empty words are added, as at the space branch, so a mark after a
                    ' space or a number adds no empty word.
                    If Trim(miaparola).Length > 0 Then rplParole.Items.Add(miaparola)
                    miaparola = ""
                ElseIf miachar = "'" Then
                    ' An apostrophe stays in the sentence but ends the word, so "l'amico" gives
                    ' the words "l" and "amico".
                    frase = frase + miachar
                    If Trim(miaparola).Length > 0 Then rplParole.Items.Add(miaparola)
                    miaparola = ""
                End If
                ' "(" and ")" fall to Case Else and are counted as altro; "-" also lands there but
                ' has already been replaced.
                Select Case miachar
                    Case ","
                        virgola = virgola + 1
                    Case ";"
                        puntovirgola = puntovirgola + 1
                    Case ":"
                        duepunti = duepunti + 1
                    Case "."
                        punto = punto + 1
                    Case "?"
                        domanda = domanda + 1
                    Case "!"
                        esclama = esclama + 1
                    Case "'"
                        apo = apo + 1
                    Case Else
                        altro = altro + 1
                End Select
            ElseIf InStr(lettereValide, UCase(miachar)) > 0 Then 'Lettera dell'alfabeto inglese
                frase = frase + miachar
                miaparola = miaparola + miachar
                ' The index comes from the upper-case character code, e.g. "c" → "C" = 67, minus
                ' 65 gives 2.
                car(Asc(UCase(miachar)) - Asc("A")) = car(Asc(UCase(miachar)) - Asc("A")) + 1    'calcola l'uso di ogni lettera
            ElseIf InStr(miostrAcc, LCase(miachar)) > 0 Then       'lettere con accento?
                ' Accented vowels are counted under their base letter, e.g. "è" and "é" both add
                ' to car(4), which is E.
                Select Case LCase(miachar)
                    Case "è", "é"
                        car(Asc(UCase("e")) - Asc("A")) = car(Asc(UCase("e")) - Asc("A")) + 1
                    Case "à"
                        car(Asc(UCase("a")) - Asc("A")) = car(Asc(UCase("a")) - Asc("A")) + 1
                    Case "ò"
                        car(Asc(UCase("o")) - Asc("A")) = car(Asc(UCase("o")) - Asc("A")) + 1
                    Case "ì"
                        car(Asc(UCase("i")) - Asc("A")) = car(Asc(UCase("i")) - Asc("A")) + 1
                    Case "ù"
                        car(Asc(UCase("u")) - Asc("A")) = car(Asc(UCase("u")) - Asc("A")) + 1
                End Select
                frase = frase + miachar
                miaparola = miaparola + miachar
            ElseIf miachar = " " Then
                ' Digits and any other character match none of these branches, so they are dropped
                ' from both sentence and word: "3 gatti" yields only the word "gatti".
                frase = frase + miachar
                If Trim(miaparola).Length > 0 Then
                    rplParole.Items.Add(miaparola)
                End If
                miaparola = ""

            End If
        Next pos
        rplPunteg.Items.Add("virgola (,)  " & Format(virgola, ""))
        rplPunteg.Items.Add("punto e virgola (;)  " & Format(puntovirgola, ""))
        rplPunteg.Items.Add("due punti (:)  " & Format(duepunti, ""))
        rplPunteg.Items.Add("punto (.)  " & Format(punto, ""))
        rplPunteg.Items.Add("punto di domanda (?)  " & Format(domanda, ""))
        rplPunteg.Items.Add("punto esclamativo (!)  " & Format(esclama, ""))
        rplPunteg.Items.Add("apostrofo (')  " & Format(apo, ""))
        rplPunteg.Items.Add("altro  " & Format(altro, ""))
        ' Integer holds counts well beyond any composed text.
        Dim miefrasi, miolettere, paroleUsate As Integer
        Dim mioparole As Integer
        ' Averages are taken from the list counts. Because Load forces a final sentence mark, at
        ' least one sentence is always pushed.
        miefrasi = rplFrasi.Items.Count
        mioparole = rplParole.Items.Count

        miolettere = 0
        For mioi As Integer = 0 To 25
            rplLettere.Items.Add(Chr(mioi + Asc("A")) & ": " & Format(car(mioi), ""))
            miolettere = miolettere + car(mioi)
        Next mioi
        ' Integer "/" yields a Double here, so 30 used out of 120 is shown as 25.00%.
        paroleUsate = lingua_ita.totale - lingua_ita.rimaste

        'write the report text
        'titolo
        txtNume.Text = etiNome.Text & Environment.NewLine & Environment.NewLine
        'le parole
        txtNume.Text = txtNume.Text & "N. parole usate: " & Format(paroleUsate, "") & " su " & Format(lingua_ita.totale, "") & " (" & Format((paroleUsate / lingua_ita.totale) * 100, "##0.00") & "%)" & Environment.NewLine & Environment.NewLine
        'le frasi
        txtNume.Text = txtNume.Text & "N. frasi: " & Format(rplFrasi.Items.Count, "") & Environment.NewLine & Environment.NewLine

        txtNume.Text = txtNume.Text & "N. parole: " & Format(rplParole.Items.Count, "") & Environment.NewLine
        ' Per-sentence averages, e.g. 40 words in 5 sentences gives 8.00 words.
        txtNume.Text = txtNume.Text & "Lunghezza media di ciascuna frase: " & Format(mioparole / miefrasi, "##0.00") & " parole e " & Format(miolettere / miefrasi, "##0.00") & " lettere" & Environment.NewLine & Environment.NewLine

        txtNume.Text = txtNume.Text & "N. lettere usate: " & Format(miolettere, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "Lunghezza media di ogni parola: " & Format(miolettere / mioparole, "#0.00") & " lettere" & Environment.NewLine & Environment.NewLine
        txtNume.Text = txtNume.Text & "Uso di ciascuna lettera: " & Environment.NewLine
        ' mioi takes the values 0, 5, 10, 15 and 20, printing five letters per row for A–Y
        ' (indices 0–24); Z is written separately below.
        For mioi As Integer = 0 To 20 Step 5
            txtNume.Text = txtNume.Text & Chr(mioi + Asc("A")) & ": " & Format(car(mioi), "##0") & "      " & Chr(mioi + 1 + Asc("A")) & ": " & Format(car(mioi + 1), "##0") & "      " & Chr(mioi + 2 + Asc("A")) & ": " & Format(car(mioi + 2), "##0") & "      " & Chr(mioi + 3 + Asc("A")) & ": " & Format(car(mioi + 3), "##0") & "      " & Chr(mioi + 4 + Asc("A")) & ": " & Format(car(mioi + 4), "##0") & Environment.NewLine
        Next mioi

        txtNume.Text = txtNume.Text & "Z: " & Format(car(25), "##0") & Environment.NewLine & Environment.NewLine
        txtNume.Text = txtNume.Text & "Uso dei segni di punteggiatura: " & Environment.NewLine
        txtNume.Text = txtNume.Text & "- virgola (,)  " & Format(virgola, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- punto e virgola (;)  " & Format(puntovirgola, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- due punti (:)  " & Format(duepunti, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- punto (.)  " & Format(punto, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- punto di domanda (?)  " & Format(domanda, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- punto esclamativo (!)  " & Format(esclama, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- apostrofo (')  " & Format(apo, "") & Environment.NewLine
        txtNume.Text = txtNume.Text & "- altro  " & Format(altro, "") & Environment.NewLine & Environment.NewLine
        ' Closes the report with the current date and time.
        txtNume.Text = txtNume.Text & Format(Now, "")
        ' Restores the cursor set to AppStarting in Load, and shows the print button only once the
        ' report text is complete.
        Me.Cursor = Cursors.Default
        cmdSta.Visible = True

    End Sub

    Private Sub numeri_componi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Cursor = Cursors.AppStarting
        ' The help file is looked up in the folder held by mypath.
        HelpProvider1.HelpNamespace = mypath & "\componi_testi.chm"
        ' The title and text are read from the testo_componi form, so that form must already hold
        ' them.
        etiNome.Text = testo_componi.etiNome.Text
        miotesto = Trim(testo_componi.txtText.Text)
        ' Forces a closing period, unless the text already ends with ".", "?" or "!", so the last
        ' sentence and word are flushed into the lists at the sentence end. Right on an empty
        ' string returns "", so empty text becomes "." and yields one sentence.
        If Microsoft.VisualBasic.Right(miotesto, 1) <> "." And Microsoft.VisualBasic.Right(miotesto, 1) <> "?" And Microsoft.VisualBasic.Right(miotesto, 1) <> "!" Then
            miotesto = miotesto & "."
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        grafo.ShowDialog()
    End Sub
End Class
