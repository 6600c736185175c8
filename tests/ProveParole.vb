Imports System.Reflection
Imports testi
Imports testi.My

Public Class ProveParole
    Implements IDisposable
    ''' <summary>The default instances of the forms' thread, those the program's code opens.</summary>
    Private Shared ReadOnly Forms As MyProject.MyForms = Gui.Run(Function() MyProject.Forms)

    ''' <summary>Each test ends with no form open but avvio, even when it fails.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each a As Form In Gui.Run(Function() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso x IsNot Forms.avvio).Reverse().ToArray())
            ProveCalendario.Chiudi(a, AddressOf a.Close)
        Next
    End Sub

    ''' <summary>
    ''' voca: a search selects the exact word among those sharing its first half and shows its
    ''' meaning and its synonyms and opposites; a click on a verb's header gives its conjugation;
    ''' Stampa puts the card in Stampavoca.
    ''' </summary>
    <Fact> Public Sub Voca_cerca_mostra_parola_sinonimi_contrari_e_coniugazione()
        Dim f As voca = Forms.voca
        DaAvvio(f, Forms.avvio.cmdVoca)
        Gui.Run(Sub()
                    Cerca(f.txtPa, "CASA")
                    Assert.Equal({"CALDO", "CANE", "CASA"}, Colonna(f.PAROLEDataGridView))
                    Assert.Equal("CASA NOME Edificio in cui si abita.", f.KryptonHeader1.Values.Heading & " " & f.KryptonHeader1.Values.Description & " " & f.SIGNITextBox.Text)
                    Assert.Equal({"DIMORA"}, Colonna(f.SinonimiDataGridView))
                    Assert.Equal("1 Significati simili vicini o sinonimi", f.TabControl1.TabPages(0).Text)
                    Cerca(f.txtPa, "AMARE")
                    f.TabControl1.SelectedIndex = 1
                    Assert.Equal({"ODIARE"}, Colonna(f.ContrariDataGridView))
                    Assert.Equal("0 Significati simili vicini o sinonimi|1 Significati lontani o contrari", f.TabControl1.TabPages(0).Text & "|" & f.TabControl1.TabPages(1).Text)
                End Sub)
        Gui.Post(Sub() Alza(f.KryptonHeader1, "OnClick", EventArgs.Empty))
        Dim verbo As String = Messaggio("AMARE")
        Assert.Contains("Indicativo presente IO amo" & Environment.NewLine, verbo)
        Assert.EndsWith("PRIMA coniugazione" & Environment.NewLine & Environment.NewLine & "Ausiliare AVERE", verbo)
        Gui.Post(Sub() Alza(f.ContrariDataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0)))
        Assert.StartsWith("ODIARE" & Environment.NewLine & Environment.NewLine & "Analisi grammaticale" & Environment.NewLine & "VERBO", Messaggio("INFORMAZIONI SU ODIARE"))
        Apri(Forms.Stampavoca, AddressOf f.cmdSta.PerformClick)
        Gui.Run(Sub()
                    Assert.Matches("^AMARE\n\nAnalisi grammaticale\nVERBO\n(.|\n)*Significati lontani o contrari\nODIARE\n$", Forms.Stampavoca.RichTextBoxPrintCtrl1.Text)
                    Forms.Stampavoca.cmdFine.PerformClick()
                    f.cmdFine.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' voca as the user types: the example shows inside the card; after Stampavoca and after vocapiù
    ''' close, the keys go to the search box again; a click in the box clears what was left there.
    ''' </summary>
    <Fact> Public Sub Voca_si_cerca_ancora_dopo_stampa_e_approfondisci()
        Dim f As voca = Forms.voca
        DaAvvio(f, Forms.avvio.cmdVoca)
        Gui.Run(Sub()
                    Cerca(f.txtPa, "FELICE")
                    Assert.True(f.crnRisu.Panel.ClientRectangle.Contains(f.ESETextBox.Bounds), "the example is out of the card")
                End Sub)
        Dim scrivi As Action(Of String) = Sub(parola)
                                              ProveCalendario.Xdotool("type --delay 50 " & parola.ToLower())
                                              ProveCalendario.Xdotool("key Return")
                                              Gui.Wait(Function() f.KryptonHeader1.Values.Heading = parola)
                                          End Sub
        Dim dopo As Action(Of Form, ToolStripItem, String) = Sub(d, bottone, parola)
                                                                 Dim centro As Point = Gui.Run(Function() bottone.Bounds.Location + New Size(bottone.Width \ 2, bottone.Height \ 2))
                                                                 Apri(d, Sub() ProveTesti.Clic(f.PAROLEBindingNavigator, centro)) ' with the mouse: the focus leaves txtPa
                                                                 ProveCalendario.Chiudi(d, AddressOf d.Close)
                                                                 scrivi(parola)
                                                             End Sub
        dopo(Forms.Stampavoca, f.cmdSta, "LENTO")
        dopo(Forms.vocapiù, f.cmdPiu, "AMICO")
        ProveCalendario.Xdotool("type xyz")
        ProveTesti.Clic(f.txtPa.TextBox, New Point(5, 5))
        scrivi("FELICE")
        ProveCalendario.Xdotool("mousemove 0 0") ' off the buttons that the next forms show there
        Gui.Run(AddressOf f.cmdFine.PerformClick)
    End Sub

    ''' <summary>
    ''' vocapiù lists the headwords that have the searched word among their synonyms (CASA is
    ''' DIMORA's synonym and nobody's opposite) or opposites; a word that no headword lists gives
    ''' the message and the window closes.
    ''' </summary>
    <Fact> Public Sub Vocapiu_trova_chi_ha_la_parola_fra_sinonimi_e_contrari()
        Dim f As voca = Forms.voca
        DaAvvio(f, Forms.avvio.cmdVoca)
        Gui.Run(Sub() Cerca(f.txtPa, "CASA"))
        Apri(Forms.vocapiù, AddressOf f.cmdPiu.PerformClick)
        Gui.Run(Sub()
                    Dim p As vocapiù = Forms.vocapiù
                    Assert.Equal({"DIMORA"}, p.rplSino.Items.Cast(Of String))
                    Assert.False(p.rplContra.Visible)
                    Assert.Equal("DIMORA NOME", p.KryptonHeader1.Values.Heading & " " & p.KryptonHeader1.Values.Description)
                    Assert.Equal({"CASA"}, Colonna(p.SinonimiDataGridView))
                    p.cmdFine.PerformClick()
                End Sub)
        Gui.Run(Sub() Cerca(f.txtPa, "ZAINO"))
        Gui.Wait(Function() Not Forms.vocapiù.Modal)
        Gui.Post(AddressOf f.cmdPiu.PerformClick)
        Assert.Equal("Non ho trovato altre informazioni nel dizionario.", Messaggio("ZAINO"))
        Gui.Wait(Function() Not Forms.vocapiù.Modal)
        Gui.Run(AddressOf f.cmdFine.PerformClick)
    End Sub

    ''' <summary>
    ''' gioca: a word drawn from the dictionary, all asterisks; first and last letter given free; a
    ''' missing letter costs 250, a hint 150, a present one earns 100 and shows everywhere; the
    ''' summary counts this word's points and the attempts; Nuova parola draws another word and
    ''' adds 500 a letter.
    ''' </summary>
    <Fact> Public Sub Gioca_scopri_la_parola_con_lettere_e_aiuti()
        Dim f As gioca = Forms.gioca
        DaAvvio(f, Forms.avvio.cmdGioca)
        Assert.Equal(Dizionario().Count - 1, Gui.Run(Function() f.rplParo.Items.Count)) ' also when opened again
        Dim w As frasiDataSet.PAROLERow = Gui.Run(Function() Dizionario().First(Function(r) r.SIGNI = f.etiSigni.Text))
        Dim p As String = w.PAROLA, n As Integer = p.Length
        Dim dentro As String() = p.Substring(1, n - 2).Distinct().Select(Function(c) c.ToString()).ToArray()
        Dim manca As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ".First(Function(c) Not p.Contains(c)).ToString()
        Dim inizio As Integer = Gui.Run(Function()
                                            Assert.Equal(New String("*"c, n), f.etiParo.Text)
                                            Assert.Equal("Scopri la parola di " & n & " lettere", f.crnParo.ValuesPrimary.Heading)
                                            Dim t As Integer = Tesoro(f)
                                            f.cmdIni.PerformClick()
                                            f.cmdFina.PerformClick()
                                            Assert.Equal(p(0) & New String("*"c, n - 2) & p(n - 1), f.etiParo.Text)
                                            Assert.Equal(t, Tesoro(f))
                                            Lettera(f, manca)
                                            Assert.Equal(t - 250, Tesoro(f))
                                            f.cmdHlp.PerformClick()
                                            Assert.Equal(w.GRA, f.crnParo.ValuesPrimary.Description)
                                            If dentro.Length = 1 Then Return t ' (MAI, OGGI) its one letter ends the word, below
                                            Lettera(f, dentro(0))
                                            Assert.Equal(t - 300, Tesoro(f))
                                            Assert.Equal(String.Concat(p.Select(Function(c, i) If(i = 0 OrElse i = n - 1 OrElse c = dentro(0), c, "*"c))), f.etiParo.Text)
                                            For Each l As String In dentro.Skip(1).Take(dentro.Length - 2)
                                                Lettera(f, l)
                                            Next
                                            Return t
                                        End Function)
        Gui.Post(Sub() Lettera(f, dentro.Last()))
        Dim riassunto As String = Messaggio(p & "   " & w.GRA)
        Assert.EndsWith("Punti: " & Format(100 * dentro.Length - 400, "###,###,###") & vbLf & vbLf & "Tentativi (lettere selezionate): " & (3 + dentro.Length), riassunto.Replace(vbCr, ""))
        Gui.Run(Sub()
                    Assert.Equal(p, f.etiParo.Text)
                    Dim resto As Integer = f.rplParo.Items.Count, t As Integer = Tesoro(f)
                    f.cmdNuo.PerformClick()
                    Assert.Equal(resto - 1, f.rplParo.Items.Count)
                    Assert.Equal(t + 500 * f.etiParo.Text.Length, Tesoro(f))
                    f.cmdFine.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' gioca's hints come in order, 150 points each: grammar, meaning, the synonyms, the opposites
    ''' (both from the dictionary); after the fourth the button goes.
    ''' </summary>
    <Fact> Public Sub Gioca_quattro_aiuti_in_ordine()
        Dim f As gioca = Forms.gioca
        DaAvvio(f, Forms.avvio.cmdGioca)
        Assert.Equal(Dizionario().Count - 1, Gui.Run(Function() f.rplParo.Items.Count)) ' also when opened again
        Gui.Run(Sub()
                    Dim w As frasiDataSet.PAROLERow = Dizionario().First(Function(r) r.SIGNI = f.etiSigni.Text)
                    Dim t As Integer = Tesoro(f)
                    Dim mostrati As Func(Of String) = Function() String.Join(",", {f.crnSigni, f.crnSino, f.crnContra}.Select(Function(c) c.Visible))
                    f.cmdHlp.PerformClick()
                    Assert.Equal(w.GRA & " False,False,False", f.crnParo.ValuesPrimary.Description & " " & mostrati())
                    f.cmdHlp.PerformClick()
                    Assert.Equal("True,False,False", mostrati())
                    f.cmdHlp.PerformClick()
                    Assert.Equal("True,True,False", mostrati())
                    f.cmdHlp.PerformClick()
                    Assert.Equal("True,True,True False", mostrati() & " " & f.cmdHlp.Visible)
                    Assert.Equal(t - 600, Tesoro(f))
                    Assert.Equal(String.Concat(w.GetsinonimiRows().Select(Function(r) r.sino & " • ")), f.etiSino.Text)
                    Assert.Equal(String.Concat(w.GetcontrariRows().Select(Function(r) r.contra & " • ")), f.etiContra.Text)
                    f.cmdFine.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' acrosta: the worksheet of a 4-6 letter word of the dictionary, its letters one to a line, the
    ''' name line first; Nuovo acrostico makes another with the name line last; Stampa prints it.
    ''' </summary>
    <Fact> Public Sub Acrosta_scheda_di_una_parola_e_stampa()
        Dim f As acrosta = Forms.acrosta
        Dim parole As String() = Dizionario().Where(Function(r) r.NL >= 4 AndAlso r.NL <= 6).Select(Function(r) r.PAROLA).ToArray()
        DaAvvio(f, Forms.avvio.cmdAcrosta)
        Gui.Run(Sub()
                    Dim r As String() = Righe(f.RichTextBoxPrintCtrl1.Text)
                    Dim w As String = Split(r(1), " - ")(0)
                    Assert.Contains(w, parole)
                    Assert.Equal({"Cognome, nome, classe: __________________________________________", w & " - componi un acrostico:"}.Concat(w.Select(Function(c) c.ToString())), r)
                    f.Button1.PerformClick()
                    r = Righe(f.RichTextBoxPrintCtrl1.Text)
                    w = Split(r(0), " - ")(0)
                    Assert.Contains(w, parole)
                    Assert.Equal({w & " - componi un acrostico:"}.Concat(w.Select(Function(c) c.ToString())).Concat({"Cognome, nome, classe: ____________________________"}), r)
                End Sub)
        ProveTesti.Stampa(Sub()
                              Gui.Post(AddressOf f.btnPrint.PerformClick)
                              Messaggio("Print")
                          End Sub)
        Gui.Run(AddressOf f.cmdFine.PerformClick)
    End Sub

    ''' <summary>
    ''' grafo_esplora: one bar for each initial letter and one for each part of speech, counted from
    ''' the dictionary, and the number of words; a click on a chart prints it.
    ''' </summary>
    <Fact> Public Sub Grafo_esplora_conta_iniziali_e_grammatica_del_dizionario()
        Dim f As grafo_esplora = Forms.grafo_esplora
        Dim d As frasiDataSet.PAROLEDataTable = Dizionario()
        DaAvvio(f, Forms.avvio.cmdGrafo)
        Gui.Run(Sub()
                    Assert.Equal("ABCDEFGHIJKLMNOPQRSTUVWXYZ".Select(Function(c) CDbl(d.Where(Function(r) r.PAROLA(0) = c).Count())), f.Chart1.Series("Series1").Points.Select(Function(p) p.YValues(0)))
                    Assert.Equal({"AGGETTIVO", "AVVERBIO", "NOME", "VERBO"}.Select(Function(g) CDbl(d.Where(Function(r) r.GRA = g).Count())), f.Chart2.Series("Series1").Points.Select(Function(p) p.YValues(0)))
                    Assert.Equal(CStr(d.Count), f.etiNuparo.Values.ExtraText)
                End Sub)
        ProveTesti.Stampa(Sub() Gui.Run(Sub() Alza(f.Chart2, "OnClick", EventArgs.Empty)))
        Gui.Run(AddressOf f.cmdFine.PerformClick)
    End Sub

    ''' <summary>
    ''' schema_titoli: the titles are the example sentences: searched in them, or those of the words
    ''' with a random initial; a click adds one to the list and shows Stampa, which puts the
    ''' worksheet in Stamparepo.
    ''' </summary>
    <Fact> Public Sub Schema_titoli_cerca_sceglie_e_stampa_i_titoli()
        Dim f As schema_titoli = Forms.schema_titoli
        DaAvvio(f, Forms.avvio.cmdTitoli)
        Dim titolo As String = Gui.Run(Function()
                                           Dim t As String = Titoli(f.PAROLEDataGridView, f.txtCerca, f.cmdAcaso, f.rplTitoli)
                                           Assert.True(f.StampaToolStripButton.Visible)
                                           Return t
                                       End Function)
        Apri(Forms.Stamparepo, AddressOf f.StampaToolStripButton.PerformClick)
        Gui.Run(Sub()
                    Assert.Equal({"Cognome e nome: _______________________________________", "Scrivi un testo osservando lo schema seguente:", titolo}, Righe(Forms.Stamparepo.RichTextBoxPrintCtrl1.Text))
                End Sub)
        Gui.Wait(Function()
                     If Forms.Stamparepo.Modal Then Forms.Stamparepo.cmdFine.PerformClick() ' again if Mono dropped a Close made while it was still showing the dialog
                     Return Not Forms.Stamparepo.Modal
                 End Function)
        Gui.Run(AddressOf f.cmdFine.PerformClick)
    End Sub

    ''' <summary>titoli, opened by testo_sor, searches and picks the same way and hands the title to testo_sor.</summary>
    <Fact> Public Sub Titoli_scelti_tornano_in_testo_sor()
        Dim s As testo_sor = Forms.testo_sor
        DaAvvio(s, Forms.avvio.cmdSor)
        Apri(Forms.titoli, AddressOf s.cmdTito.PerformClick)
        Dim titolo As String = Gui.Run(Function() Titoli(Forms.titoli.PAROLEDataGridView, Forms.titoli.txtCerca, Forms.titoli.cmdAcaso, Forms.titoli.rplTitoli))
        Gui.Run(AddressOf Forms.titoli.cmdFine.PerformClick)
        Gui.Wait(Function() Not Forms.titoli.Modal)
        Gui.Run(Sub()
                    Assert.Equal(titolo & vbLf & vbLf, s.txtText.Text.Replace(vbCr, ""))
                    s.txtText.Clear()
                    s.cmdFine.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' testo_sor: Personaggi draws two or three of the dictionary's characters; Enter after two
    ''' sentence marks adds a surprise phrase, drawn from the dictionary's and not drawn again.
    ''' </summary>
    <Fact> Public Sub Testo_sor_personaggi_e_frase_a_sorpresa()
        Dim s As testo_sor = Forms.testo_sor
        DaAvvio(s, Forms.avvio.cmdSor)
        Gui.Run(Sub()
                    s.cmdPerso.PerformClick()
                    Assert.Equal(5, s.rplPerso.Items.Count)
                    Dim scelti As String() = Righe(s.etiPerso.Text)
                    Assert.InRange(scelti.Length, 2, 3)
                    For i As Integer = 0 To scelti.Length - 1
                        Assert.Contains(Split(scelti(i), ". ", 2)(1), s.rplPerso.Items.Cast(Of String))
                    Next
                    Dim frasi As String() = s.rplEspre.Items.Cast(Of String).ToArray()
                    s.txtText.Text = "Il gatto dorme. Il cane abbaia."
                    For Each c As Char In ".." & vbCr
                        Alza(s.txtText, "OnKeyPress", New KeyPressEventArgs(c))
                    Next
                    Dim frase As String = frasi.Single(Function(x) s.txtText.Text.EndsWith("abbaia." & x & vbLf))
                    Assert.DoesNotContain(frase, s.rplEspre.Items.Cast(Of String))
                    Assert.Equal(frasi.Length - 1, s.rplEspre.Items.Count)
                    s.txtText.AppendText("Piove. Tutti a casa.") ' after a line break, the red still covers just the phrase
                    For Each c As Char In "..." & vbCr ' three marks before Enter: a phrase all the same
                        Alza(s.txtText, "OnKeyPress", New KeyPressEventArgs(c))
                    Next
                    Dim seconda As String = frasi.Single(Function(x) s.txtText.Text.EndsWith("casa." & x & vbLf))
                    Assert.Equal((frase & seconda).Replace(" ", ""), String.Concat(Enumerable.Range(0, s.txtText.TextLength).Where(Function(i)
                                                                                                                                     s.txtText.Select(i, 1) ' the letters: Mono reads a blank where a line wraps as the next line's
                                                                                                                                     Return s.txtText.SelectionColor = Color.Red AndAlso Not Char.IsWhiteSpace(s.txtText.Text(i))
                                                                                                                                 End Function).Select(Function(i) s.txtText.Text(i))))
                    s.txtText.Clear()
                    s.cmdFine.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' testo_acro: a 4-6 letter word with its grammar, meaning, example, synonyms and opposites, one
    ''' box for each of its letters; a synonym's details come from the dictionary; Voca opens voca
    ''' with the word to search.
    ''' </summary>
    <Fact> Public Sub Testo_acro_parola_dettagli_caselle_e_voca()
        Dim a As testo_acro = Forms.testo_acro
        Dim d As frasiDataSet.PAROLEDataTable = Dizionario()
        DaAvvio(a, Forms.avvio.cmdAcro)
        Dim w As frasiDataSet.PAROLERow = Gui.Run(Function()
                                                      Dim r As frasiDataSet.PAROLERow = d.First(Function(x) x.PAROLA = a.KryptonHeader1.Text)
                                                      Assert.InRange(r.NL, 4, 6)
                                                      Assert.Equal({r.GRA, r.SIGNI, r.ESE}, {a.KryptonHeader1.Values.Description, a.etiSigni.Text, a.etiEse.Text})
                                                      Using b As New Bitmap(a.crnPerso.Width, a.crnPerso.Height)
                                                          a.crnPerso.DrawToBitmap(b, a.crnPerso.ClientRectangle)
                                                          Assert.True(b.GetPixel(a.etiSigni.Left, a.etiSigni.Top).GetBrightness() < 0.4, "the white meaning stands on a pale panel")
                                                      End Using
                                                      Assert.Equal(r.GetsinonimiRows().Select(Function(x) x.sino).OrderBy(Function(x) x), a.rplSino.Items.Cast(Of String))
                                                      Assert.Equal(r.GetcontrariRows().Select(Function(x) x.contra).OrderBy(Function(x) x), a.rplContra.Items.Cast(Of String))
                                                      Dim caselle As TextBox() = {a.TextBox1, a.TextBox2, a.TextBox3, a.TextBox4, a.TextBox5, a.TextBox6}
                                                      Assert.Equal(r.PAROLA.Select(Function(c) c & "|" & c & "|True").Concat(Enumerable.Repeat("||False", 6 - r.NL)), caselle.Select(Function(c) c.Text & "|" & CStr(c.Tag) & "|" & c.Visible))
                                                      Return r
                                                  End Function)
        Dim sino As String = If(w.GetsinonimiRows().Select(Function(x) x.sino).Min(), w.GetcontrariRows().Select(Function(x) x.contra).Min()) ' the lists' first
        If sino IsNot Nothing Then
            Gui.Post(Sub() If a.rplSino.Items.Count > 0 Then a.rplSino.SelectedIndex = 0 Else a.rplContra.SelectedIndex = 0)
            Assert.StartsWith(sino & vbLf & vbLf & "Analisi grammaticale" & vbLf & d.First(Function(x) x.PAROLA = sino).GRA, Messaggio("INFORMAZIONI SU " & sino).Replace(vbCr, ""))
        End If
        Apri(Forms.voca, AddressOf a.cmdVoca.PerformClick)
        Gui.Run(Sub()
                    Assert.Equal(w.PAROLA, Forms.voca.txtPa.Text)
                    Alza(Forms.voca.txtPa, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                    Assert.Equal(w.SIGNI, Forms.voca.SIGNITextBox.Text)
                    Forms.voca.cmdFine.PerformClick()
                End Sub)
        Gui.Wait(Function() Not Forms.voca.Modal)
        Gui.Run(AddressOf a.cmdOk.PerformClick)
        Gui.Post(AddressOf a.cmdFine.PerformClick)
        Gui.Wait(Function() Not a.Visible) ' nothing typed: Fine does not ask to save
    End Sub

    ''' <summary>
    ''' The acrostic's rule, checked when a box is left: its text must start with the box's letter, in
    ''' either case; otherwise the message names the letter.
    ''' </summary>
    <Fact> Public Sub Testo_acro_la_prima_lettera_di_ogni_casella()
        Dim a As testo_acro = Forms.testo_acro
        DaAvvio(a, Forms.avvio.cmdAcro)
        Dim l As String = Gui.Run(Function()
                                      a.TextBox2.Text = LCase(a.TextBox2.Tag) & "ome"
                                      Alza(a.TextBox2, "OnLostFocus", EventArgs.Empty)
                                      a.TextBox2.Text = "9ome"
                                      Return CStr(a.TextBox2.Tag)
                                  End Function)
        Gui.Post(Sub() Alza(a.TextBox2, "OnLostFocus", EventArgs.Empty))
        ' The box is put right before OK: the focus goes back to it, and leaving it asks again.
        Assert.Equal("La prima lettera di questa parte del testo deve essere " & l & " oppure " & LCase(l), Messaggio("REGOLA ACROSTICO", prima:=Sub() a.TextBox2.Text = l))
        Gui.Run(AddressOf a.cmdOk.PerformClick)
        Gui.Post(AddressOf a.cmdFine.PerformClick)
        Messaggio("SALVA IL TUO TESTO", "No")
    End Sub

    ''' <summary>
    ''' testo_componi: the words of four example sentences of the dictionary, cut at spaces and at
    ''' . : , ?; a word clicked goes into the text and the bar shows the share used.
    ''' </summary>
    <Fact> Public Sub Testo_componi_parole_di_quattro_frasi_e_avanzamento()
        Dim c As testo_componi = Forms.testo_componi
        Dim frasi As String()() = Dizionario().Select(Function(r) Parti(r.ESE)).ToArray()
        DaAvvio(c, Forms.avvio.cmdComponi)
        Gui.Run(Sub()
                    Dim voci As String() = c.rplPerso.Items.Cast(Of String).ToArray()
                    Dim n As Integer = voci.Length
                    Assert.Equal(n & " parole", c.KryptonHeader1.Text)
                    Dim chiave As Func(Of IEnumerable(Of String), String) = Function(x) String.Join("|", x.OrderBy(Function(y) y, StringComparer.Ordinal))
                    Dim k As String()() = frasi.Where(Function(x) x.All(Function(y) voci.Contains(y))).ToArray()
                    Dim quattro = From i In Enumerable.Range(0, k.Length) From j In Enumerable.Range(0, i) From l In Enumerable.Range(0, j) From m In Enumerable.Range(0, l)
                                  Where chiave(k(i).Concat(k(j)).Concat(k(l)).Concat(k(m))) = chiave(voci)
                    Assert.NotEmpty(quattro)
                    Dim w As String = CStr(c.rplPerso.Items(0))
                    c.rplPerso.SelectedIndex = 0
                    Assert.Equal(w & " ", c.txtText.Text)
                    Assert.Equal("parole usate " & Format(1 / n, "##0.00%") & " " & CInt(100 / n), c.etiPerce.Text & " " & c.proPerce.Value)
                    Assert.Equal(n - 1 & " parole", c.KryptonHeader1.Text)
                End Sub)
        Gui.Post(AddressOf c.cmdFine.PerformClick)
        Messaggio("SALVA IL TUO TESTO", "No")
    End Sub

    ''' <summary>
    ''' The word and sentence searches through the table adapters: LIKE folds case, accented letters
    ''' too; _ stands for one letter; with no wildcard only the word itself; a quote is a value.
    ''' </summary>
    <Theory>
    <InlineData("Parola", "%ca%", "CALDO CANE CASA")>
    <InlineData("Parola", "CAS_", "CASA")>
    <InlineData("Parola", "casa", "CASA")>
    <InlineData("ese", "%CITTÀ%", "CITTÀ ESSERE")>
    <InlineData("ese", "%d'acqua%", "ACQUA")>
    Public Sub TableAdapter_like_e_parametri(ByVal ricerca As String, ByVal modello As String, ByVal trovate As String)
        Dim t As New frasiDataSet.PAROLEDataTable
        Dim a As New frasiDataSetTableAdapters.PAROLETableAdapter
        CallByName(a, ricerca, CallType.Method, t, modello)
        Assert.Equal(trovate, String.Join(" ", t.Select(Function(r) r.PAROLA)))
    End Sub

    ''' <summary>ClearBeforeFill: a fill replaces the rows, or adds to them when it is off.</summary>
    <Fact> Public Sub TableAdapter_clear_before_fill()
        Dim t As New frasiDataSet.PAROLEDataTable
        Dim a As New frasiDataSetTableAdapters.PAROLETableAdapter
        a.Parola(t, "CASA")
        Assert.Equal(1, a.Parola(t, "CANE"))
        Assert.Equal("CANE", String.Join(" ", t.Select(Function(r) r.PAROLA)))
        a.ClearBeforeFill = False
        a.Parola(t, "CASA")
        Assert.Equal("CANE CASA", String.Join(" ", t.Select(Function(r) r.PAROLA)))
    End Sub

    ''' <summary>
    ''' The titles part of titoli and schema_titoli: a search keeps the sentences that hold the
    ''' words, in any case; Scegli a caso the words of one initial; a click on a row adds its
    ''' sentence to the list. Returns the title chosen.
    ''' </summary>
    Private Shared Function Titoli(ByVal g As DataGridView, ByVal ricerca As ToolStripTextBox, ByVal aCaso As ToolStripButton, ByVal scelti As ListBox) As String
        Dim d As frasiDataSet.PAROLEDataTable = Dizionario()
        Cerca(ricerca, "notte")
        Assert.Equal(d.Where(Function(r) r.ESE.ToUpper().Contains("NOTTE")).Select(Function(r) r.ESE), Colonna(g))
        aCaso.PerformClick()
        Dim iniziale As Char = d.First(Function(r) r.ESE = CStr(g.Rows(0).Cells(0).Value)).PAROLA(0)
        Assert.Equal(d.Where(Function(r) r.PAROLA(0) = iniziale).Select(Function(r) r.ESE), Colonna(g))
        g.CurrentCell = g.Rows(g.RowCount - 1).Cells(0)
        Alza(g, "OnCellContentClick", New DataGridViewCellEventArgs(0, g.RowCount - 1))
        Assert.Equal({CStr(g.CurrentCell.Value)}, scelti.Items.Cast(Of String))
        Return CStr(g.CurrentCell.Value)
    End Function

    ''' <summary>A sentence cut into testo_componi's words: at spaces and . : , ?, no piece empty.</summary>
    Private Shared Function Parti(ByVal frase As String) As String()
        Return frase.Split(" .:,?".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>The non-empty lines of a text.</summary>
    Private Shared Function Righe(ByVal testo As String) As String()
        Return testo.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>The points in gioca's "Il tuo tesoro vale ... punti".</summary>
    Private Shared Function Tesoro(ByVal f As gioca) As Integer
        Return CInt(Split(f.crnParo.ValuesSecondary.Heading, " ")(4).Replace(".", ""))
    End Function

    ''' <summary>Picks a letter in gioca's list, as the user's click does.</summary>
    Private Shared Sub Lettera(ByVal f As gioca, ByVal l As String)
        f.rplLette.SelectedIndex = f.rplLette.Items.IndexOf(l)
    End Sub

    ''' <summary>The whole dictionary, with its synonyms and opposites, as the program's adapters read it.</summary>
    Private Shared Function Dizionario() As frasiDataSet.PAROLEDataTable
        Dim d As New frasiDataSet
        Call New frasiDataSetTableAdapters.sinonimiTableAdapter().Fill(d.sinonimi)
        Call New frasiDataSetTableAdapters.contrariTableAdapter().Fill(d.contrari)
        Call New frasiDataSetTableAdapters.PAROLETableAdapter().Fill(d.PAROLE)
        Return d.PAROLE
    End Function

    ''' <summary>Types the word in the search box and confirms with Enter.</summary>
    Private Shared Sub Cerca(ByVal casella As ToolStripTextBox, ByVal parola As String)
        casella.Text = parola
        Alza(casella, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Raises a control's event as the user's action does (a key, a click).</summary>
    Private Shared Sub Alza(ByVal controllo As Object, ByVal metodo As String, ByVal e As EventArgs)
        Dim t As Type = controllo.GetType()
        Do Until t.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly) IsNot Nothing
            t = t.BaseType
        Loop
        t.GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).Invoke(controllo, {e})
    End Sub

    ''' <summary>The values of a grid's first column.</summary>
    Private Shared Function Colonna(ByVal griglia As DataGridView) As String()
        Return griglia.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Waits for the message box (or dialog) with this title, does what comes before, clicks its
    ''' OK or the button named, and returns its text.
    ''' </summary>
    Private Shared Function Messaggio(ByVal titolo As String, Optional ByVal bottone As String = Nothing, Optional ByVal prima As Action = Nothing) As String
        Dim m As Form = Nothing
        Try
            Gui.Wait(Function()
                         m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = titolo AndAlso x.Visible)
                         Return m IsNot Nothing
                     End Function)
        Catch e As Exception
            Throw New Exception("no " & titolo & "; shown: " & Gui.Run(Function() String.Join(" | ", Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).Select(Function(x) x.Text))), e)
        End Try
        Return Gui.Run(Function()
                           If prima IsNot Nothing Then prima()
                           Dim campo As FieldInfo = m.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                           Dim testo As String = If(campo Is Nothing, m.Text, CStr(campo.GetValue(m)))
                           CType(If(bottone Is Nothing, m.AcceptButton, m.Controls.OfType(Of Button).First(Function(b) b.Text = bottone)), Button).PerformClick()
                           Return testo
                       End Function)
    End Function

    ''' <summary>Opens a form from the launcher with its button, as the user does.</summary>
    Private Shared Sub DaAvvio(ByVal f As Form, ByVal bottone As Button)
        Gui.Run(Sub() Forms.avvio.Show())
        Apri(f, AddressOf bottone.PerformClick)
    End Sub

    ''' <summary>
    ''' Opens a form with the click that opens it (once its last showing has ended) and waits until
    ''' its Activated has run or it has the focus (Mono's Form.ActiveForm stays Nothing, and Activated may not come, for a dialog shown again).
    ''' </summary>
    Private Shared Sub Apri(ByVal f As Form, ByVal apri As Action)
        Dim attiva As Boolean = False, caricata As Boolean = False
        Dim h As EventHandler = Sub(s, e) attiva = True
        Dim l As EventHandler = Sub(s, e) caricata = True ' this showing's Load has run
        Gui.Wait(Function() Not f.Modal)
        Gui.Run(Sub()
                    AddHandler f.Activated, h
                    AddHandler f.Load, l
                End Sub)
        Gui.Post(Sub() apri())
        Gui.Wait(Function() caricata AndAlso f.Visible AndAlso (attiva OrElse f.ContainsFocus))
        Gui.Run(Sub()
                    Application.DoEvents()
                    RemoveHandler f.Activated, h
                    RemoveHandler f.Load, l
                End Sub)
    End Sub

End Class
