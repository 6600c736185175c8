Imports testi
Imports testi.My

Public Class ProveTesti
    Implements IDisposable

    ''' <summary>The default instances of the forms' thread, those the program's code opens: read them only on that thread.</summary>
    Private Shared ReadOnly Forms As MyProject.MyForms = Gui.Run(Function() MyProject.Forms)

    ''' <summary>Each test starts, and ends, with no form open but avvio.</summary>
    Public Sub New()
        Chiudi()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi()
    End Sub

    ''' <summary>
    ''' testo: font, colour and alignment go on the selection; Salva writes the .rtf and shows its
    ''' name; Nuovo empties; Apri reads the .rtf back as it was and a .txt as plain text, to be saved as .rtf.
    ''' </summary>
    <Fact> Public Sub Testo_salva_e_riapre_rtf_e_txt()
        Dim f As testo = Editore("testo", "cmdTesto")
        Dim rtf As String = Nuovo("prova.rtf"), txt As String = Nuovo("vecchio.txt")
        IO.File.WriteAllText(txt, "Testo semplice.")
        Gui.Run(Sub()
                    f.txtText.Text = "Il gatto dorme."
                    f.txtText.SelectAll()
                    f.Button2.PerformClick()
                    f.ColorDialog1.Color = Color.Red ' the colour picked in the dialog
                End Sub)
        Dialogo(AddressOf f.cmdCara.PerformClick, "Font", Sub(d)
                                                             Dim l As ListBox = d.Controls.OfType(Of ListBox).First()
                                                             l.SelectedIndex = l.FindStringExact("20")
                                                         End Sub)
        Dialogo(AddressOf f.cmdColo.PerformClick, "Color", bottone:="OK")
        Dim formato As Func(Of String) = Function() f.txtText.SelectionFont.Size & " " & Hex(f.txtText.SelectionColor.ToArgb())
        Assert.Equal("20 FFFF0000 Center", Gui.Run(Function() formato() & " " & f.txtText.SelectionAlignment.ToString()))
        Dialogo(AddressOf f.cmdSalva.PerformClick, "Salva il testo", Sub(d) NomeFile(d, rtf))
        Gui.Run(Sub()
                    Assert.Equal("prova.rtf", f.etiNome.Text)
                    f.cmdNuo.PerformClick()
                    Assert.Equal("", f.txtText.Text & f.etiNome.Text)
                End Sub)
        Dialogo(AddressOf f.cmdApri.PerformClick, "Scegli un testo", Sub(d) NomeFile(d, rtf))
        Gui.Run(Sub()
                    f.txtText.SelectAll()
                    Assert.Equal({"Il gatto dorme.", "prova.rtf", "20 FFFF0000"}, {f.txtText.Text.TrimEnd(), f.etiNome.Text, formato()})
                    Assert.False(f.salva)
                End Sub)
        Dialogo(AddressOf f.cmdApri.PerformClick, "Scegli un testo", Sub(d) NomeFile(d, txt))
        Gui.Run(Sub()
                    Assert.Equal({"Testo semplice.", "vecchio.rtf"}, {f.txtText.Text.TrimEnd(), f.etiNome.Text})
                    f.cmdFine.PerformClick()
                End Sub)
    End Sub

    ''' <summary>testo: Stampa writes the text to the file Stampa, which Stampa_co shows, previews and prints.</summary>
    <Fact> Public Sub Testo_stampa_con_Stampa_co()
        Dim f As testo = Editore("testo", "cmdTesto")
        Gui.Run(Sub() f.txtText.Text = "Il gatto dorme.")
        Dim s As Stampa_co = Apri(Function() Forms.Stampa_co, AddressOf f.cmdSta.PerformClick)
        Gui.Run(Sub()
                    Assert.Contains("Il gatto dorme.", IO.File.ReadAllText("Stampa"))
                    Assert.Equal("Il gatto dorme.", s.RichTextBoxPrintCtrl1.Text.TrimEnd())
                End Sub)
        Apri(Function() s.PrintPreviewDialog1, AddressOf s.btnPrintPreview.PerformClick)
        Gui.Run(AddressOf s.PrintPreviewDialog1.Close)
        Gui.Wait(Function() Not s.PrintPreviewDialog1.Visible)
        Assert.Equal(1, Pagine(Stampa(Sub() Dialogo(AddressOf s.btnPrint.PerformClick, "Print"))))
        Gui.Run(AddressOf s.cmdFine.PerformClick)
        Dialogo(AddressOf f.cmdFine.PerformClick, "SALVA", bottone:="No")
        Gui.Wait(Function() Not f.Visible)
    End Sub

    ''' <summary>testo: the titles picked in titoli (opened by Titoli on an empty text) come back as the text.</summary>
    <Fact> Public Sub Testo_titoli_scelti_tornano_nel_testo()
        Dim f As testo = Editore("testo", "cmdTesto")
        Dim titolo As String = ScegliTitolo(AddressOf f.cmdTito.PerformClick)
        Assert.Equal(titolo & vbLf & vbLf, Gui.Run(Function() f.txtText.Text.Replace(vbCr, "")))
    End Sub

    ''' <summary>
    ''' testo: Proibita opens liposce; the letter picked there is refused while typing, in both cases,
    ''' with a message, until a click on etiProi (answered Yes) lifts it.
    ''' </summary>
    <Fact> Public Sub Testo_lettera_proibita_rifiutata_fino_a_etiProi()
        Dim f As testo = Editore("testo", "cmdTesto")
        Dim l As liposce = Apri(Function() Forms.liposce, AddressOf f.cmdProi.PerformClick)
        Clic(l.lstLettere, Gui.Run(Function() l.lstLettere.GetItemRectangle(0).Location + New Size(5, 5)))
        Gui.Wait(Function() Not l.Visible AndAlso f.ContainsFocus)
        Gui.Run(Sub()
                    Assert.Equal({"A", "Aa", "True", "False"}, {lettera, f.etiProi.Text, f.etiProi.Visible.ToString(), f.cmdProi.Visible.ToString()})
                    Assert.True(f.etiProi.Font.Height <= f.etiProi.ClientSize.Height, "etiProi cuts its text")
                End Sub)
        Digita("b")
        Gui.Wait(Function() f.txtText.Text = "b")
        Dialogo(Sub() Digita("a"), "LETTERA PROIBITA")
        Dialogo(Sub() Digita("A"), "LETTERA PROIBITA")
        Dialogo(Sub() Clic(f.etiProi, New Point(3, 3)), "LETTERA PROIBITA Aa", bottone:="Yes")
        Digita("a")
        Gui.Wait(Function() f.txtText.Text = "ba")
        Gui.Run(Sub() Assert.False(f.etiProi.Visible))
    End Sub

    ''' <summary>testo: Modifica asks to save an unsaved text; on a saved one it opens modifiche, whose OK puts the edit back.</summary>
    <Fact> Public Sub Testo_modifica_un_testo_salvato()
        Dim f As testo = Editore("testo", "cmdTesto")
        Digita("""Il gatto dorme.""")
        Dialogo(AddressOf f.cmdModi.PerformClick, "SALVA IL TESTO")
        Dialogo(AddressOf f.cmdSalva.PerformClick, "Salva il testo", Sub(d) NomeFile(d, Nuovo("modi.rtf")))
        Dim m As modifiche = Apri(Function() Forms.modifiche, AddressOf f.cmdModi.PerformClick)
        Gui.Run(Sub()
                    Assert.Equal("Il gatto dorme.", m.txtModi.Text.TrimEnd())
                    m.txtModi.Text = "Il cane abbaia."
                    m.cmdOk.PerformClick()
                    Assert.Equal("Il cane abbaia.", f.txtText.Text.TrimEnd())
                    Assert.True(f.salva)
                End Sub)
    End Sub

    ''' <summary>
    ''' numeri (Conta in testo): the report of the text; Stampa prints it through Stampa_co; Grafo charts
    ''' the letters and the marks; activated again after either, numeri shows the report as it was.
    ''' </summary>
    <Fact> Public Sub Numeri_resoconto_stampa_e_grafo()
        Dim f As testo = Editore("testo", "cmdTesto")
        Gui.Run(Sub() f.txtText.Text = "Il gatto dorme, il cane no. Piove!")
        Dim n As numeri = Apri(Function() Forms.numeri, AddressOf f.cmdConta.PerformClick)
        Dim resoconto As Func(Of String) = Function() Righe(n.txtNume.Text.Remove(n.txtNume.Text.LastIndexOf(vbLf)))
        Gui.Wait(Function() n.txtNume.Text <> "")
        Dim prima As String = Gui.Run(resoconto)
        Assert.StartsWith("N. frasi: 2|N. parole: 7|Lunghezza media di ciascuna frase: 3,50 parole e 12,50 lettere|N. lettere usate: 25|", prima)
        Dim s As Stampa_co = Apri(Function() Forms.Stampa_co, AddressOf n.cmdSta.PerformClick)
        Assert.Equal(prima, Gui.Run(Function() Righe(s.RichTextBoxPrintCtrl1.Text.Remove(s.RichTextBoxPrintCtrl1.Text.TrimEnd().LastIndexOf(vbLf)))))
        Assert.Equal(1, Pagine(Stampa(Sub() Dialogo(AddressOf s.btnPrint.PerformClick, "Print"))))
        Gui.Run(AddressOf s.cmdFine.PerformClick)
        Riattiva(n)
        Assert.Equal(prima, Gui.Run(resoconto))
        Dim g As grafo = Apri(Function() Forms.grafo, AddressOf n.cmdGrafo.PerformClick)
        Gui.Run(Sub()
                    Assert.Equal("A2 C1 D1 E3 G1 I3 L2 M1 N2 O4 P1 R1 T2 V1", String.Join(" ", g.Chart1.Series("Series1").Points.Where(Function(p) p.YValues(0) > 0).Select(Function(p) p.AxisLabel & p.YValues(0))))
                    Assert.Equal({1, 0, 0, 1, 0, 1, 0, 0}, g.Chart2.Series("Series1").Points.Select(Function(p) CInt(p.YValues(0))))
                    g.Close()
                End Sub)
        Riattiva(n)
        Assert.Equal(prima, Gui.Run(resoconto))
    End Sub

    ''' <summary>
    ''' numeri's counts, and numeri_componi's: a sentence ends at ".", "!" or "?" (a doubled mark once),
    ''' or with the text; a word at a space, a mark or an apostrophe, and never empty; accented vowels,
    ''' capitals too, count as their letter; "-" is a space, brackets "altro".
    ''' </summary>
    <Theory>
    <InlineData("testo", "Il perché è qui. Ciao, l'amico! Va bene?", 3, 9, "A3 B1 C3 E5 H1 I4 L2 M1 N1 O2 P1 Q1 R1 U1 V1", "1 0 0 1 1 1 1 0")>
    <InlineData("testo", "Città: più; però (sì) - no!? Ok.", 2, 6, "A1 C1 E1 I3 K1 N1 O3 P2 R1 S1 T2 U1", "0 1 1 1 0 1 0 2")>
    <InlineData("testo", "È l'anno 2020. Ciao ! Che bello", 3, 6, "A2 B1 C2 E3 H1 I1 L3 N2 O3", "0 0 0 1 0 1 1 0")>
    <InlineData("testo_componi", "È l'anno 2020. Ciao !", 2, 4, "A2 C1 E1 I1 L1 N2 O2", "0 0 0 1 0 1 1 0")>
    Public Sub Numeri_conta_frasi_parole_lettere_e_segni(ByVal forma As String, ByVal scritto As String, ByVal frasi As Integer, ByVal parole As Integer, ByVal lettere As String, ByVal segni As String)
        Dim f As Form = Editore(forma, If(forma = "testo", "cmdTesto", "cmdComponi"))
        Dim c As Func(Of Form, String, Object) = Function(x, nome) x.Controls.Find(nome, True)(0)
        Gui.Run(Sub() c(f, "txtText").Text = scritto)
        Dim n As Form = Apri(Function() CType(CallByName(Forms, Replace(forma, "testo", "numeri"), CallType.Get), Form), Sub() c(f, "cmdConta").PerformClick())
        Gui.Wait(Function() c(n, "txtNume").Text <> "")
        Gui.Run(Sub()
                    Assert.Equal({frasi, parole}, {CInt(c(n, "rplFrasi").Items.Count), CInt(c(n, "rplParole").Items.Count)})
                    Assert.Equal(lettere, String.Join(" ", Enumerable.Range(0, 26).Where(Function(i) car(i) > 0).Select(Function(i) Chr(65 + i) & car(i))))
                    Assert.Equal(segni, String.Join(" ", New Short() {virgola, puntovirgola, duepunti, punto, domanda, esclama, apo, altro}))
                End Sub)
    End Sub

    ''' <summary>
    ''' testo_sor: nothing typed at the start; the titles picked in titoli come back here; Salva writes
    ''' the .sor and the .pre with the characters drawn; Nuovo empties both; Apri reads both back;
    ''' Stampa and Conta hand the text to Stampa_co and numeri.
    ''' </summary>
    <Fact> Public Sub Sor_salva_e_riapre_testo_e_personaggi()
        Dim f As testo_sor = Editore("testo_sor", "cmdSor")
        Dim sor As String = Nuovo("storia.sor", "storia.pre")
        Gui.Run(Sub()
                    Assert.Equal("", f.txtText.Text)
                    quale_testo = 1 ' as testo's Titoli leaves it
                End Sub)
        Dim titolo As String = ScegliTitolo(AddressOf f.cmdTito.PerformClick)
        Dim personaggi As String = Gui.Run(Function()
                                               f.cmdPerso.PerformClick()
                                               Return f.etiPerso.Text
                                           End Function)
        Dialogo(AddressOf f.cmdSalva.PerformClick, "Salva il testo", Sub(d) NomeFile(d, sor))
        Gui.Run(Sub()
                    Assert.Equal("storia.sor", f.etiNome.Text)
                    Assert.Equal(personaggi, String.Join("", IO.File.ReadAllLines("storia.pre").Where(Function(x) x <> "").Select(Function(x, i) i + 1 & ". " & x & Environment.NewLine)))
                    f.cmdNuo.PerformClick()
                    Assert.Equal("", f.txtText.Text & f.etiPerso.Text & f.etiNome.Text)
                End Sub)
        Dialogo(AddressOf f.cmdApri.PerformClick, "Scegli un testo", Sub(d) NomeFile(d, sor))
        Gui.Run(Sub() Assert.Equal({titolo, personaggi, "storia.sor"}, {f.txtText.Text.Trim(), f.etiPerso.Text, f.etiNome.Text}))
        Gui.Run(Sub() f.salva = True) ' as after an edit
        Dialogo(AddressOf f.cmdFine.PerformClick, "SALVA IL TUO TESTO", bottone:="Yes")
        Dialogo(AddressOf Windows.Forms.Application.DoEvents, "Salva il tuo testo", bottone:="Cancel")
        Gui.Run(Sub() Assert.True(f.Visible AndAlso f.salva, "the save was cancelled, yet the form closed"))
        Dim s As Stampa_co = Apri(Function() Forms.Stampa_co, AddressOf f.cmdSta.PerformClick)
        Assert.Equal(titolo, Gui.Run(Function() s.RichTextBoxPrintCtrl1.Text.Trim()))
        Gui.Run(AddressOf s.Close)
        Apri(Function() Forms.numeri, AddressOf f.cmdConta.PerformClick)
        Gui.Run(Sub() Assert.Equal(titolo, miotesto.Trim()))
    End Sub

    ''' <summary>
    ''' testo_acro: each box starts with its letter of the word, nothing more; the parts make the text;
    ''' OK ends the composition; Salva writes the .acr and the .cro with the word; Apri reads the text
    ''' back and, from the .cro, the word's panel; Stampa and Conta hand the text on (Conta with a final stop).
    ''' </summary>
    <Fact> Public Sub Acro_salva_e_riapre_testo_e_parola()
        Dim f As testo_acro = Editore("testo_acro", "cmdAcro")
        Dim acr As String = Nuovo("poesia.acr", "poesia.cro")
        Dim parola As String = Gui.Run(Function()
                                           Dim caselle As TextBox() = {f.TextBox1, f.TextBox2, f.TextBox3, f.TextBox4, f.TextBox5, f.TextBox6}
                                           Dim w As String = f.KryptonHeader1.Text
                                           For i As Integer = 0 To w.Length - 1
                                               Assert.Equal(w(i).ToString(), caselle(i).Text)
                                               caselle(i).Text = w(i) & "iao"
                                           Next
                                           f.cmdOk.PerformClick()
                                           Return w
                                       End Function)
        Dim testo As String = Gui.Run(Function() f.txtText.Text)
        Assert.StartsWith(parola(0) & "iao" & vbLf & vbLf & parola(1) & "iao", testo.Replace(vbCr, ""))
        Dialogo(AddressOf f.cmdSalva.PerformClick, "Salva il tuo testo", Sub(d) NomeFile(d, acr))
        Assert.Equal(parola, IO.File.ReadAllText("poesia.cro").Trim())
        Gui.Run(Sub()
                    f.cmdNuo.PerformClick()
                    f.cmdOk.PerformClick()
                    f.KryptonHeader1.Text = ""
                End Sub)
        Dialogo(AddressOf f.cmdApri.PerformClick, "Scegli un testo", Sub(d) NomeFile(d, acr))
        Gui.Run(Sub() Assert.Equal({testo.Trim(), parola, "poesia.acr"}, {f.txtText.Text.Trim(), f.KryptonHeader1.Text, f.etiNome.Text}))
        Dim s As Stampa_co = Apri(Function() Forms.Stampa_co, AddressOf f.cmdSta.PerformClick)
        Assert.Equal(testo.Trim(), Gui.Run(Function() s.RichTextBoxPrintCtrl1.Text.Trim()))
        Gui.Run(AddressOf s.Close)
        Apri(Function() Forms.numeri, AddressOf f.cmdConta.PerformClick)
        Gui.Run(Sub() Assert.Equal(f.txtText.Text & ".", miotesto))
    End Sub

    ''' <summary>
    ''' testo_componi: a click on a word moves it into the text; Salva writes the .cpn and the two .cpo
    ''' lists; Nuovo draws new words; Apri brings back text, lists and share (0% with no lists); Conta opens
    ''' numeri_componi: the report, with the share of the words used, goes to Stampa_compo and stays
    ''' as it was after the print and the chart.
    ''' </summary>
    <Fact> Public Sub Componi_salva_e_riapre_testo_e_parole()
        Dim f As testo_componi = Editore("testo_componi", "cmdComponi")
        Dim cpn As String = Nuovo("storia.cpn", "storia.cpo", "storia1.cpo")
        Dim parole As String() = Gui.Run(Function()
                                             f.rplPerso.SelectedIndex = 2
                                             f.rplPerso.SelectedIndex = 0
                                             Return f.rplPerso.Items.Cast(Of String).ToArray()
                                         End Function)
        Dim prima As String() = Gui.Run(Function() {f.txtText.Text, f.etiPerce.Text, String.Join("|", f.rplTesto.Items.Cast(Of String))})
        Dialogo(AddressOf f.cmdSalva.PerformClick, "Salva il testo", Sub(d) NomeFile(d, cpn))
        Gui.Run(Sub()
                    Assert.Equal("storia.cpn", f.etiNome.Text)
                    Assert.Equal(parole, IO.File.ReadAllLines("storia.cpo"))
                    f.cmdNuo.PerformClick()
                    Assert.Equal("", f.txtText.Text & f.etiNome.Text)
                End Sub)
        Dialogo(AddressOf f.cmdApri.PerformClick, "Scegli un testo", Sub(d) NomeFile(d, cpn))
        Gui.Run(Sub()
                    Assert.Equal(prima, {f.txtText.Text.TrimEnd() & " ", f.etiPerce.Text, String.Join("|", f.rplTesto.Items.Cast(Of String))})
                    Assert.Equal(parole, f.rplPerso.Items.Cast(Of String))
                End Sub)
        Dim n As numeri_componi = Apri(Function() Forms.numeri_componi, AddressOf f.cmdConta.PerformClick)
        Gui.Wait(Function() n.txtNume.Text <> "")
        Dim resoconto As Func(Of String) = Function() Righe(n.txtNume.Text.Remove(n.txtNume.Text.LastIndexOf(vbLf)))
        Dim conti As String = Gui.Run(resoconto)
        Assert.StartsWith("storia.cpn|N. parole usate: 2 su " & parole.Length + 2 & " (" & Mid(prima(1), 14) & ")|N. frasi: 1|", conti)
        Dim s As Stampa_compo = Apri(Function() Forms.Stampa_compo, AddressOf n.cmdSta.PerformClick)
        Assert.StartsWith(conti, Gui.Run(Function() Righe(s.RichTextBoxPrintCtrl1.Text)))
        Gui.Run(AddressOf s.Close)
        Dim g As grafo = Apri(Function() Forms.grafo, AddressOf n.Button1.PerformClick)
        Gui.Run(Sub()
                    Assert.Equal(1.0, g.Chart2.Series("Series1").Points(3).YValues(0)) ' the stop that numeri_componi adds
                    g.Close()
                End Sub)
        Riattiva(n)
        Assert.Equal(conti, Gui.Run(resoconto))
        Gui.Run(AddressOf n.Close)
        Nuovo("storia.cpo", "storia1.cpo")
        Dialogo(AddressOf f.cmdApri.PerformClick, "Scegli un testo", Sub(d) NomeFile(d, cpn))
        Assert.Equal("parole usate 0,00% 0", Gui.Run(Function() f.etiPerce.Text & " " & f.proPerce.Value)) ' no lists beside the text
    End Sub

    ''' <summary>
    ''' Stampa_compo (Stampa in testo_componi): the text, then the words not used, the share used and the
    ''' date; a long text goes page by page, the same pages in the print, in the preview (which prints
    ''' nothing) and in a print after it.
    ''' </summary>
    <Fact> Public Sub Stampa_compo_parole_non_usate_e_stampa_a_pagine()
        Dim f As testo_componi = Editore("testo_componi", "cmdComponi")
        Dim fine As String = Gui.Run(Function()
                                         f.rplPerso.SelectedIndex = 0
                                         f.txtText.Text = String.Join(vbLf, Enumerable.Repeat(f.txtText.Text, 200))
                                         Return "|Elenco delle parole non usate:|" & String.Join("   ", f.rplPerso.Items.Cast(Of String)) & "   |" & f.etiPerce.Text & "|" & Format(Now, "long date")
                                     End Function)
        Dim s As Stampa_compo = Apri(Function() Forms.Stampa_compo, AddressOf f.cmdSta.PerformClick)
        Dim fatte As Integer = 0
        Gui.Run(Sub()
                    Assert.EndsWith(fine, Righe(s.RichTextBoxPrintCtrl1.Text))
                    AddHandler s.PrintDocument1.PrintPage, Sub() fatte += 1
                End Sub)
        Dim fogli As Integer = Pagine(Stampa(Sub() Dialogo(AddressOf s.btnPrint.PerformClick, "Print")))
        Assert.Equal({fogli, fogli > 1}, {Gui.Run(Function() fatte), True})
        Gui.CodaVuota()
        Dim prima As String() = IO.Directory.GetFiles("/tmp/stampe")
        Apri(Function() s.PrintPreviewDialog1, AddressOf s.btnPrintPreview.PerformClick)
        Gui.Wait(Function() fatte = 2 * fogli)
        Gui.Run(AddressOf s.PrintPreviewDialog1.Close)
        Gui.Wait(Function() Not s.PrintPreviewDialog1.Visible)
        Gui.CodaVuota()
        Assert.DoesNotContain(fogli, IO.Directory.GetFiles("/tmp/stampe").Except(prima).Select(AddressOf Pagine))
        Assert.Equal(fogli, Pagine(Stampa(Sub() Dialogo(AddressOf s.btnPrint.PerformClick, "Print"))))
    End Sub

    ''' <summary>Opens from avvio, with its button, a fresh default instance of the form named so.</summary>
    Private Shared Function Editore(ByVal nome As String, ByVal bottone As String) As Object
        Dim b As Button = Gui.Run(Function()
                                      CallByName(Forms, nome, CallType.Set, New Object() {Nothing})
                                      Forms.avvio.Show()
                                      Return Forms.avvio.Controls(bottone)
                                  End Function)
        Return Apri(Function() CType(CallByName(Forms, nome, CallType.Get), Form), AddressOf b.PerformClick)
    End Function

    ''' <summary>Closes the forms left open but avvio, last opened first, and drops the program's ones: they load afresh.</summary>
    Private Shared Sub Chiudi()
        Dim aperte As Form() = Gui.Run(Function() Windows.Forms.Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso x IsNot Forms.avvio).Reverse().ToArray())
        For Each a As Form In aperte
            ProveCalendario.Chiudi(a, AddressOf a.Close)
        Next
        Gui.Run(Sub()
                    For Each a As Form In aperte.Where(Function(x) x.GetType().Namespace = "testi")
                        CallByName(Forms, a.GetType().Name, CallType.Set, New Object() {Nothing})
                    Next
                End Sub)
    End Sub

    ''' <summary>Opens a form with the click that opens it and waits until it has the focus (Mono's Form.ActiveForm misses a form shown again) and what its Activated sent is done.</summary>
    Private Shared Function Apri(Of T As Form)(ByVal f As Func(Of T), ByVal clic As Action) As T
        Gui.Post(clic)
        Gui.Wait(Function() f().Visible AndAlso f().ContainsFocus)
        Gui.Run(AddressOf Windows.Forms.Application.DoEvents)
        Return Gui.Run(f)
    End Function

    ''' <summary>Does what opens a dialog (titled so), lets it be filled, then clicks its button (OK by default) and waits until it is gone.</summary>
    Private Shared Sub Dialogo(ByVal clic As Action, ByVal titolo As String, Optional ByVal riempi As Action(Of Form) = Nothing, Optional ByVal bottone As String = Nothing)
        Gui.Post(clic)
        Dim d As Form = Nothing
        Gui.Wait(Function()
                     d = Windows.Forms.Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = titolo AndAlso x.Visible)
                     Return d IsNot Nothing
                 End Function)
        Gui.Run(Sub()
                    If riempi IsNot Nothing Then riempi(d)
                    Dim b As Button = If(bottone Is Nothing, d.AcceptButton, d.Controls.OfType(Of Button).First(Function(x) x.Text = bottone))
                    b.PerformClick()
                End Sub)
        Gui.Wait(Function() Not d.Visible)
    End Sub

    ''' <summary>Picks in titoli, opened by the click, the title of the second row and brings it back to the caller.</summary>
    Private Shared Function ScegliTitolo(ByVal clicTito As Action) As String
        Dim t As titoli = Apri(Function() Forms.titoli, clicTito)
        Dim g As DataGridView = t.PAROLEDataGridView
        Dim scelto As String = Gui.Run(Function() g.Rows(1).Cells(0).Value)
        Clic(g, Gui.Run(Function() g.GetCellDisplayRectangle(0, 1, False).Location + New Size(5, 5)))
        Gui.Wait(Function() t.rplTitoli.Items.Count = 1)
        Gui.Run(AddressOf t.cmdFine.PerformClick)
        Return scelto
    End Function

    ''' <summary>Deletes the files of a text and its companions in the current directory, where the editors keep the companions; returns the text's path.</summary>
    Private Shared Function Nuovo(ByVal ParamArray nomi As String()) As String
        For Each n As String In nomi
            IO.File.Delete(n)
        Next
        Return IO.Path.GetFullPath(nomi(0))
    End Function

    ''' <summary>Activates the form again, as Windows does when the form's own dialog closes (Mono does not).</summary>
    Private Shared Sub Riattiva(ByVal f As Form)
        Gui.Run(Sub() GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty}))
    End Sub

    ''' <summary>The non-empty lines of a text, joined by "|".</summary>
    Private Shared Function Righe(ByVal testo As String) As String
        Return String.Join("|", testo.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    ''' <summary>Writes the file's path in the file name box of Mono's file dialog.</summary>
    Private Shared Sub NomeFile(ByVal d As Form, ByVal file As String)
        d.Controls.OfType(Of ComboBox).Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = file
    End Sub

    ''' <summary>Types on the keyboard, as the user does, into testo once it is the active window.</summary>
    Private Shared Sub Digita(ByVal tasti As String)
        ProveCalendario.Xdotool("search --sync --onlyvisible --name ^testo$ windowactivate --sync type " & tasti)
    End Sub

    ''' <summary>Clicks with the mouse at a point of a control, as the user does.</summary>
    Friend Shared Sub Clic(ByVal c As Control, ByVal p As Point)
        Dim s As Point = Gui.Run(Function() c.PointToScreen(p))
        ProveCalendario.Xdotool("mousemove --sync " & s.X & " " & s.Y & " click 1")
    End Sub

    ''' <summary>Runs what prints and returns the new PDF that the printer writes in /tmp/stampe.</summary>
    Friend Shared Function Stampa(ByVal azione As Action) As String
        Gui.CodaVuota()
        Dim prima As String() = IO.Directory.GetFiles("/tmp/stampe")
        azione()
        Dim pdf As String = Nothing
        Gui.Wait(Function()
                     pdf = IO.Directory.GetFiles("/tmp/stampe").Except(prima).FirstOrDefault()
                     Return pdf IsNot Nothing AndAlso Pagine(pdf) > 0
                 End Function, 20)
        Return pdf
    End Function

    ''' <summary>The pages of a PDF (pdfinfo); 0 while it does not parse yet.</summary>
    Private Shared Function Pagine(ByVal pdf As String) As Integer
        Dim p As Process = Process.Start(New ProcessStartInfo("pdfinfo", """" & pdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim m = Text.RegularExpressions.Regex.Match(p.StandardOutput.ReadToEnd(), "Pages:\s+(\d+)")
        p.WaitForExit()
        Return If(m.Success, CInt(m.Groups(1).Value), 0)
    End Function
End Class
