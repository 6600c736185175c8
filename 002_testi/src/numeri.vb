''' <summary>
''' Builds a text-statistics report for the loaded text. Load copies the trimmed text into mitest
''' and sets the help file and the file-name label. Each activation resets the shared counters and
''' lists, normalizes spacing around punctuation in mitest, then walks it one character at a time,
''' splitting it into sentences and words and counting letters and punctuation marks. The results
''' fill four lists and a written report in txtNume, which cmdSta saves as RTF before opening
''' Stampa_co, while cmdGrafo opens grafo.
''' </summary>
Public Class numeri
    Dim consele As Short
    ''' <summary>
    ''' Working copy of the text, set in Load. Activated rewrites it in place, so each later
    ''' activation analyses the already-normalized text.
    ''' </summary>
    Dim mitest As String

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Close()
    End Sub

    Private Sub cmdSta_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSta.Click
        Dim stampa As New SaveFileDialog
        stampa.InitialDirectory = mypath
        stampa.CheckFileExists = False
        stampa.FileName = "Stampa"
        ' The dialog is never shown, so the name used is the literal "Stampa". The report is
        ' written as rich text without OLE objects.
        txtNume.SaveFile(stampa.FileName, RichTextBoxStreamType.RichNoOleObjs)
        stampa = Nothing
        ' Stampa_co opens only after the file has been written. Closing it reactivates this form
        ' and reruns the analysis.
        Stampa_co.ShowDialog()
    End Sub

    Private Sub numeri_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim frase As String = ""
        Dim carat As String
        Dim nf, np, ic As Integer
        Dim parola As String = ""
        carat = ""
        ' Only characters listed here reach the punctuation branch. The brackets fall through to
        ' "altro", and "-" is turned into a space before the scan, so it is never counted.
        Dim punt As String = "!()?'-.,:;'"
        ' Matching is done on the upper-cased character, so lower-case letters count the same as
        ' capitals. Every letter here lies between A and Z, which keeps the car index in the range
        ' 0 to 25.
        Dim valid As String = "ABCDEFGHILAMNOPQRSTUVZWYXKJ"
        ' Held in lower case. The check lower-cases the character first, so accented capitals
        ' match too.
        Dim acca As String = "éèòàùì"
        ' Counts and lists are reset on every activation, so coming back from Stampa_co or grafo
        ' leaves the report as it was.
        For cz = 0 To 25
            car(cz) = 0
        Next
        virgola = 0
        punto = 0
        puntovirgola = 0
        duepunti = 0
        domanda = 0
        esclama = 0
        apo = 0
        altro = 0
        rplFrasi.Items.Clear()
        rplLettere.Items.Clear()
        rplParole.Items.Clear()
        rplPunteg.Items.Clear()
        ' Line breaks become spaces, so a sentence may run across lines and still count once.
        mitest = Replace(mitest, vbLf, " ")
        mitest = Replace(mitest, vbCr, " ")
        mitest = Replace(mitest, "-", " ")
        ' Mark pairs and ellipses collapse to a single mark, which is then counted once. For
        ' example, "Davvero?!" becomes "Davvero? ", giving one question mark and one sentence.
        mitest = Replace(mitest, "!?", "! ")
        mitest = Replace(mitest, "?!", "? ")
        mitest = Replace(mitest, "!!", "! ")
        mitest = Replace(mitest, "??", "? ")
        mitest = Replace(mitest, "...", ". ")
        mitest = Replace(mitest, "!", "! ")
        mitest = Replace(mitest, "?", "? ")
        ' Spaces around an apostrophe are removed, so "l' uomo" becomes "l'uomo".
        mitest = Replace(mitest, "' ", "'")
        mitest = Replace(mitest, " '", "'")
        mitest = Replace(mitest, " ' ", "'")
        mitest = Replace(mitest, "( ", "(")
        mitest = Replace(mitest, " )", ")")
        ' A space before a comma, period, semicolon or colon is moved after the mark, so the word
        ' before it closes cleanly.
        mitest = Replace(mitest, " ,", ", ")
        mitest = Replace(mitest, " .", ". ")
        mitest = Replace(mitest, " ;", "; ")
        mitest = Replace(mitest, " :", ": ")
        mitest = Replace(mitest, "    ", " ")
        mitest = Replace(mitest, "  ", " ")
        mitest = Replace(mitest, "   ", " ")
        For cz = 1 To mitest.Length
            carat = Mid(mitest, cz, 1)
            If InStr(punt, carat) > 0 Then
                ' Sentence-ending marks are kept in the sentence text and also close the current
                ' word.
                If carat = "." Or carat = "?" Or carat = "!" Then
                    frase += carat
                    rplFrasi.Items.Add(frase)
                    frase = ""
                    If Trim(parola).Length > 0 Then rplParole.Items.Add(parola)
                    parola = ""
                ElseIf carat = "'" Then
                    frase += carat
                    If Trim(parola).Length > 0 Then rplParole.Items.Add(parola)
                    parola = ""
                End If


                ' Every character in punt is tallied here, including the marks that have just
                ' closed a word or sentence.
                Select Case carat
                    Case Is = ","
                        virgola = virgola + 1
                    Case Is = ";"
                        puntovirgola = puntovirgola + 1
                    Case Is = ":"
                        duepunti = duepunti + 1
                    Case Is = "."
                        punto = punto + 1
                    Case Is = "?"
                        domanda = domanda + 1
                    Case Is = "!"
                        esclama = esclama + 1
                    Case Is = "'"
                        apo = apo + 1
                    Case Else
                        altro = altro + 1

                End Select
            ElseIf InStr(valid, UCase(carat)) > 0 Then
                frase += carat
                parola += carat
                ' Index from the character code. For example, "c" becomes "C", which is 67, and 67
                ' minus 65 gives slot 2.
                car(Asc(UCase(carat)) - 65) += 1
            ElseIf InStr(acca, LCase(carat)) > 0 Then

                ' Accented vowels, capitals too, are counted under their plain letter, so the
                ' letter totals include them.
                Select Case LCase(carat)
                    Case Is = "è", "é"
                        car(Asc(UCase("e")) - 65) += 1
                    Case Is = "à"
                        car(Asc(UCase("a")) - 65) += 1
                    Case Is = "ò"
                        car(Asc(UCase("o")) - 65) += 1
                    Case Is = "ì"
                        car(Asc(UCase("i")) - 65) += 1
                    Case Is = "ù"
                        car(Asc(UCase("u")) - 65) += 1
                End Select
                ' Accented letters stay in the sentence and word text as written, even though they
                ' are counted under their plain letter.
                frase += carat
                parola += carat
            ElseIf carat = " " Then
                frase += carat
                If Trim(parola).Length > 0 Then
                    rplParole.Items.Add(parola)
                End If
                parola = ""
            End If
        Next
        ' A text that ends without a mark still closes its last word and sentence.
        If Trim(parola).Length > 0 Then rplParole.Items.Add(parola)
        If Trim(frase).Length > 0 Then rplFrasi.Items.Add(frase)
        rplPunteg.Items.Add("virgola (,)  " & Format(virgola))
        rplPunteg.Items.Add("punto e virgola (;)  " & Format(puntovirgola))
        rplPunteg.Items.Add("due punti (:)  " & Format(duepunti))
        rplPunteg.Items.Add("punto (.)  " & Format(punto))
        rplPunteg.Items.Add("punto di domanda (?)  " & Format(domanda))
        rplPunteg.Items.Add("punto esclamativo (!)  " & Format(esclama))
        rplPunteg.Items.Add("apostrofo (')  " & Format(apo))
        rplPunteg.Items.Add("altro  " & Format(altro))

        nf = rplFrasi.Items.Count
        np = rplParole.Items.Count
        ic = 0
        For cz = 0 To 25
            rplLettere.Items.Add(Chr(cz + 65) & ": " & Format(car(cz)))
            ' ic totals all counted letters, accented ones included, and it is the letter count
            ' used for the averages.
            ic = ic + car(cz)
        Next
        txtNume.Text = etiNome.Text & vbCrLf & vbCrLf & vbCrLf

        txtNume.Text = txtNume.Text & "N. frasi: " & Format(rplFrasi.Items.Count) & vbCrLf & vbCrLf
        txtNume.Text = txtNume.Text & "N. parole: " & Format(rplParole.Items.Count) & vbCrLf
        ' "/" is floating-point division. For example, 12 words over 3 sentences gives 4.00.
        txtNume.Text = txtNume.Text & "Lunghezza media di ciascuna frase: " & Format(np / nf, "##0.00") & " parole e " & Format(ic / nf, "##0.00") & " lettere" & vbCrLf & vbCrLf
        txtNume.Text = txtNume.Text & "N. lettere usate: " & Format(ic) & vbCrLf
        txtNume.Text = txtNume.Text & "Lunghezza media di ogni parola: " & Format(ic / np, "#0.00") & " lettere" & vbCrLf & vbCrLf
        txtNume.Text = txtNume.Text & "Uso di ciascuna lettera: " & vbCrLf
        ' Steps of five over indices 0 to 24 print rows A to E through U to Y. Z is left over and
        ' is printed on its own below.
        For cz = 0 To 20 Step 5
            txtNume.Text = txtNume.Text & Chr(cz + 65) & ": " & Format(car(cz), "##0") & "      " & Chr(cz + 1 + 65) & ": " & Format(car(cz + 1), "##0") & "      " & Chr(cz + 2 + 65) & ": " & Format(car(cz + 2), "##0") & "      " & Chr(cz + 3 + 65) & ": " & Format(car(cz + 3), "##0") & "      " & Chr(cz + 4 + 65) & ": " & Format(car(cz + 4), "##0") & vbCrLf
        Next
        txtNume.Text = txtNume.Text & "Z: " & Format(car(25), "##0") & vbCrLf & vbCrLf
        txtNume.Text = txtNume.Text & "Uso dei segni di punteggiatura: " & vbCrLf
        txtNume.Text = txtNume.Text & "- virgola (,)  " & Format(virgola) & vbCrLf
        txtNume.Text = txtNume.Text & "- punto e virgola (;)  " & Format(puntovirgola) & vbCrLf
        txtNume.Text = txtNume.Text & "- due punti (:)  " & Format(duepunti) & vbCrLf
        txtNume.Text = txtNume.Text & "- punto (.)  " & Format(punto) & vbCrLf
        txtNume.Text = txtNume.Text & "- punto di domanda (?)  " & Format(domanda) & vbCrLf
        txtNume.Text = txtNume.Text & "- punto esclamativo (!)  " & Format(esclama) & vbCrLf
        txtNume.Text = txtNume.Text & "- apostrofo (')  " & Format(apo) & vbCrLf
        txtNume.Text = txtNume.Text & "- altro  " & Format(altro) & vbCrLf & vbCrLf

        ' The report ends with the current date and time of the analysis.
        txtNume.Text = txtNume.Text & Format(Now)

        ' Restores the cursor set in Load. Printing becomes available only once a report exists.
        Cursor = Cursors.Default
        cmdSta.Visible = True
    End Sub

    Private Sub numeri_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor = Cursors.AppStarting
        ' The help file is looked up in the folder held in mypath.
        HelpProvider1.HelpNamespace = mypath & "\i_testi.chm"
        etiNome.Text = nfile

        txtNume.Clear()
        mitest = Trim(miotesto)
    End Sub

    Private Sub cmdGrafo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrafo.Click
        ' grafo is modal. When it closes, this form reactivates and the analysis runs again.
        grafo.ShowDialog()
    End Sub
End Class
