Imports calendario
Imports calendario.My

Public Class ProveCalendario
    ''' <summary>The default instances of the forms' thread (My.Forms is one per thread): those the program's code opens.</summary>
    Private Shared ReadOnly Forms As MyProject.MyForms = Gui.Run(Function() MyProject.Forms)

    ''' <summary>
    ''' Each test starts with new forms, as the program at their first use (Mono raises no
    ''' Activated when a closed dialog is shown again without a user's click).
    ''' </summary>
    Public Sub New()
        Gui.Wait(Function()
                     Dim aperte As Form() = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal And x.Visible).ToArray()
                     Array.ForEach(aperte, Sub(x) x.Close())
                     Return aperte.Length = 0
                 End Function)
        Gui.Run(Sub()
                    Dim tutte As Func(Of Form()) = Function() {Forms.leggi, Forms.orologio_aggiorna, Forms.orologio_aggioqua, Forms.confronti, Forms.Stamparepo, Forms.stampa_leggi, Forms.stampa_aggio, Forms.stampa_modello}
                    Array.ForEach(tutte(), Sub(f) f.Dispose())
                    tutte() ' made anew here: a form made on another thread would tie its timers to it
                End Sub)
    End Sub

    ''' <summary>
    ''' The start command opens avvio; its clock goes on after an exercise opened with a click
    ''' (stampa_modello) is closed with its Fine; a click on Fine ends the program.
    ''' </summary>
    <Fact> Public Sub Avvio_si_apre_e_Fine_chiude_il_programma()
        Programma("", Sub(finestra)
                          Xdotool("mousemove --window " & finestra & " 678 407 click 1")
                          Threading.Thread.Sleep(2000)
                          Xdotool("mousemove --window " & finestra & " 704 585 click 1")
                          Dim orologio As String = "search --onlyvisible --name ""^[0-9]+:[0-9]+:[0-9]+  "" getwindowname"
                          Dim ora As String = Xdotool(orologio)
                          Threading.Thread.Sleep(2000)
                          Assert.NotEqual(ora, Xdotool(orologio))
                      End Sub)
    End Sub

    ''' <summary>The clock ticks and shows the time and the long date.</summary>
    <Fact> Public Sub Avvio_il_clock_segue_l_ora()
        Gui.Run(Sub() Forms.avvio.Dispose()) ' a new one, as at the program's start
        Dim a As Global.calendario.avvio = Avvio()
        Dim primo As String = Gui.Run(Function() a.etiLink.Values.Text)
        Gui.Wait(Function() a.etiLink.Values.Text <> primo)
        Gui.Run(Sub()
                    Assert.Equal(Format(Now, "long date"), a.etiLink.Values.ExtraText)
                    Assert.Contains(a.etiLink.Values.Text, {Format(Now, "long time"), Format(Now.AddSeconds(-1), "long time")})
                    Assert.Equal(Now.Minute, myMin)
                    Assert.Equal(Now.Hour, myHour)
                End Sub)
    End Sub

    ''' <summary>
    ''' At 13:00 the chime strikes once (the hour folds to 1), with don.wav. A tick may skip
    ''' second 0 (the timer drifts): then the program is started again.
    ''' </summary>
    <Fact> Public Sub Avvio_alle_13_suona_un_rintocco()
        Const alle13 As String = "FAKETIME_DONT_FAKE_MONOTONIC=1 MONO_ENV_OPTIONS=--trace=M:Microsoft.VisualBasic.Devices.Audio:Play faketime '2026-12-15 12:59:57' "
        Dim rintocchi As Integer = 0
        For tentativo As Integer = 1 To 3
            Dim traccia As String = IO.Path.GetTempFileName()
            Programma(alle13, Sub(finestra)
                                  Threading.Thread.Sleep(8000)
                                  rintocchi = Split(IO.File.ReadAllText(traccia), ":don.wav]").Length - 1
                              End Sub, " >" & traccia & " 2>&1")
            If rintocchi > 0 Then Exit For
        Next
        Assert.Equal(1, rintocchi)
    End Sub

    ''' <summary>
    ''' leggi: the answer typed (hours 13-24 fold to 1-12) shows in etiOra, readable, and is
    ''' checked; the counts follow; the history keeps the drawn times and redraws them; Stampa
    ''' opens stampa_leggi on that time.
    ''' </summary>
    <Fact> Public Sub Leggi_controlla_la_lettura_e_tiene_i_conti()
        Dim f As leggi = Forms.leggi
        Apri(f, AddressOf Avvio().cmdLeggi.PerformClick)
        Gui.Wait(Function() Math.Abs(Lancetta(myMin) - myxMinLength) < 0.000001)
        Gui.Run(Sub()
                    myHour = 3 : myMin = 20 : mySec = 7
                    f.ore.Value = 15 : f.minu.Value = 20 : f.seco.Value = 7
                    Assert.Equal("03.20.07", f.etiOra.Text)
                    Assert.True(f.etiOra.Font.Height <= f.etiOra.ClientSize.Height, "etiOra cuts its text")
                    f.cmdOk.PerformClick()
                    Assert.Equal(Color.Green, f.etiOra.ForeColor)
                    Assert.Equal("Hai letto bene!", f.etiAvvi.Values.Heading)
                    f.cmdLeggi.PerformClick()
                    f.ore.Value = myHour + 1
                    f.cmdOk.PerformClick()
                    Assert.Equal(Color.Red, f.etiOra.ForeColor)
                    Assert.Equal("Letture: 2  Errori: 1 (50,00%)", f.etiInfo.Text & "  " & f.etiInfo.Values.Description)
                    f.cmdLeggi.PerformClick()
                    myHour = 0 : myMin = 5 : mySec = 9 ' twelve o'clock, read as 12
                    f.ore.Value = 12 : f.minu.Value = 5 : f.seco.Value = 9
                    f.cmdOk.PerformClick()
                    Assert.Equal("Letture: 3  Errori: 1 (33,33%)", f.etiInfo.Text & "  " & f.etiInfo.Values.Description)
                    f.rplRisu.SelectedIndex = 0
                    Assert.Equal("03.20.07", f.etiOra.Text)
                    Assert.Equal(Lancetta(20), myxMinLength, 6)
                End Sub)
        Apri(Forms.stampa_leggi, AddressOf f.cmdSta.PerformClick)
        Assert.Equal({3, 20, 7}, Gui.Run(Function() {myHour, myMin, mySec}))
        Chiudi(Forms.stampa_leggi)
        Chiudi(f)
    End Sub

    ''' <summary>
    ''' orologio_aggiorna: the buttons move the hands; a wrong answer puts the hands on the
    ''' target and goes in the history; Stampa shows the target in stampa_aggio; hands set right
    ''' are accepted and the counts follow.
    ''' </summary>
    <Fact> Public Sub Aggiorna_le_lancette_si_spostano_e_si_controllano()
        Dim f As orologio_aggiorna = Forms.orologio_aggiorna
        Apri(f, AddressOf Avvio().cmdRego.PerformClick)
        Dim bersaglio As String = Gui.Run(Function()
                                              f.cmdOmeno.PerformClick()
                                              f.cmdMinupiu.PerformClick()
                                              Assert.Equal({9, 11, 30}, {myHour, myMin, mySec})
                                              Assert.Equal(Lancetta(11), myxMinLength, 6)
                                              f.cmdOk.PerformClick()
                                              Assert.Equal("NON hai aggiornato bene!", f.etiAvvi.Values.Heading)
                                              Assert.Equal(f.etiOra.Text, f.rplRisu.Items(0))
                                              Assert.Equal(Lancetta(CInt(Mid(f.etiOra.Text, 4, 2))), myxMinLength, 6)
                                              Return f.etiOra.Text
                                          End Function)
        Apri(Forms.stampa_aggio, AddressOf f.cmdSta.PerformClick)
        Assert.Equal(bersaglio, Gui.Run(Function() Forms.stampa_aggio.etiTempo.Text))
        Chiudi(Forms.stampa_aggio)
        Gui.Run(Sub()
                    f.cmdLeggi.PerformClick()
                    Dim t As String() = Split(f.etiOra.Text, ".")
                    For i As Integer = 1 To (CInt(t(0)) + 2) Mod 12 : f.cmdOrapiu.PerformClick() : Next
                    For i As Integer = 1 To (CInt(t(1)) + 50) Mod 60 : f.cmdMinupiu.PerformClick() : Next
                    For i As Integer = 1 To (CInt(t(2)) + 30) Mod 60 : f.cmdSpiu.PerformClick() : Next
                    f.cmdOk.PerformClick()
                    Assert.Equal("Hai aggiornato bene!", f.etiAvvi.Values.Heading)
                    Assert.Equal("Errori: 1 (50,00%)", f.etiInfo.Values.Description)
                End Sub)
        Chiudi(f)
    End Sub

    ''' <summary>
    ''' orologio_aggioqua: "X e ..." expects hour X, "X meno ..." hour X - 1 (the history keeps
    ''' the expected time beside each phrase); after OK the hands show it; Stampa shows the
    ''' phrase in stampa_aggio.
    ''' </summary>
    <Fact> Public Sub Aggioqua_le_frasi_con_meno_chiedono_l_ora_prima()
        Dim ore As String() = {"mezzogiorno", "una", "due", "tre", "quattro", "cinque", "sei", "sette", "otto", "nove", "dieci", "undici"}
        Dim f As orologio_aggioqua = Forms.orologio_aggioqua
        Apri(f, AddressOf Avvio().cmdAggqua.PerformClick)
        Dim meno As Integer = Gui.Run(Function()
                                          Dim n As Integer = 0
                                          For i As Integer = 0 To 29
                                              If i > 0 Then f.cmdLeggi.PerformClick()
                                              f.cmdOrapiu.PerformClick()
                                              f.cmdOk.PerformClick()
                                              Dim frase As String() = Split(f.etiOra.Text, " ")
                                              Dim m As Integer = If(frase(1) = "meno", 1, 0)
                                              Assert.Equal(Array.IndexOf(ore, frase(0)) - m, CInt(Left(f.rplRisuNum.Items(i), 2)))
                                              Assert.Equal(Lancetta(CInt(Mid(f.rplRisuNum.Items(i), 4, 2))), myxMinLength, 6)
                                              n += m
                                          Next
                                          Return n
                                      End Function)
        Assert.True(meno > 0)
        Apri(Forms.stampa_aggio, AddressOf f.cmdSta.PerformClick)
        Assert.Equal(Gui.Run(Function() f.etiOra.Text), Gui.Run(Function() Forms.stampa_aggio.etiTempo.Text))
        Chiudi(Forms.stampa_aggio)
        Chiudi(f)
    End Sub

    ''' <summary>confronti: two dates give interval, leap years and totals; Stampa puts them in Stamparepo.</summary>
    <Fact> Public Sub Confronti_misura_l_intervallo_e_lo_manda_in_stampa()
        Dim f As confronti = Confronti()
        Gui.Run(Sub()
                    f.dtpDa.Value = #2/28/2000#
                    f.dtpFine.Value = #4/8/2000#
                    f.cmdOk.PerformClick()
                    Assert.Equal("anni: 0|mesi: 2|settimane: 5|giorni: 40|ore: 960|minuti: 57.600|secondi: 3.456.000", Righe(f.etiMisura.Text))
                End Sub)
        Apri(Forms.Stamparepo, AddressOf f.btnPrint.PerformClick)
        Gui.Run(Sub()
                    Dim r As String = Righe(Forms.Stamparepo.RichTextBoxPrintCtrl1.Text)
                    Assert.Equal("Intervallo di tempo:|Da lunedì 28 febbraio 2000 a sabato 8 aprile 2000|L'anno 2000 era bisestile.|L'anno 2000 era bisestile.|Durata del periodo di tempo:|giorni: 9|mesi: 1|Tempo misurato in:|" & Righe(f.etiMisura.Text) & "|" & Righe(f.etiTempo.Text), r)
                End Sub)
        Chiudi(Forms.Stamparepo)
        Chiudi(f)
    End Sub

    ''' <summary>confronti refuses a start after the end, with its message, and resets the dates.</summary>
    <Fact> Public Sub Confronti_rifiuta_l_inizio_dopo_la_fine()
        Dim f As confronti = Confronti()
        Gui.Run(Sub()
                    f.dtpDa.Value = #3/1/2000#
                    f.dtpFine.Value = #2/28/2000#
                End Sub)
        Gui.Post(AddressOf f.cmdOk.PerformClick)
        Dim msg As Form = Dialogo("DATE NON CORRETTE")
        Assert.StartsWith("ATTENZIONE: la prima data deve indicare l'inizio", Gui.Run(Function() CStr(msg.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(msg))))
        Chiudi(msg, AddressOf msg.Close)
        Gui.Wait(Function() f.dtpDa.Value.Date = Today And Not f.cmdOk.Visible)
        Chiudi(f)
    End Sub

    ''' <summary>One case for each way of splitting the interval, with leap and common years past and future.</summary>
    <Theory>
    <InlineData("2000-02-28", "2000-02-29", "giorni: 1", "L'anno 2000 era bisestile.|L'anno 2000 era bisestile.")>
    <InlineData("1900-02-20", "1900-03-02", "giorni: 10", "L'anno 1900 NON era bisestile.|L'anno 1900 NON era bisestile.")>
    <InlineData("2100-01-01", "2100-02-10", "mesi: 1|giorni: 9", "L'anno 2100 NON sarà bisestile.|L'anno 2100 NON sarà bisestile.")>
    <InlineData("2023-06-01", "2024-07-05", "anni: 1|mesi: 1|giorni: 4", "L'anno 2023 NON era bisestile.|L'anno 2024 era bisestile.")>
    <InlineData("2021-01-01", "2022-01-15", "anni: 1|mesi: 0|giorni: 14", "L'anno 2021 NON era bisestile.|L'anno 2022 NON era bisestile.")>
    Public Sub Confronti_intervalli_e_anni_bisestili(ByVal da As String, ByVal a As String, ByVal durata As String, ByVal bisestili As String)
        Dim f As confronti = Confronti()
        Gui.Run(Sub()
                    f.dtpDa.Value = Date.Parse(da)
                    f.dtpFine.Value = Date.Parse(a)
                    f.cmdOk.PerformClick()
                    Assert.Equal(durata, Righe(f.etiDura.Text))
                    Assert.Equal(bisestili, Righe(f.etiBise.Text))
                End Sub)
        Chiudi(f)
    End Sub

    ''' <summary>Stamparepo: a long report shows in the preview and prints page by page.</summary>
    <Fact> Public Sub Stamparepo_anteprima_e_stampa_pagina_per_pagina()
        Dim f As Stamparepo = Forms.Stamparepo
        Dim fatte As Integer = 0
        Gui.Run(Sub()
                    f.RichTextBoxPrintCtrl1.Text = String.Join(Environment.NewLine, Enumerable.Range(1, 150).Select(Function(i) "riga " & i))
                    AddHandler f.PrintDocument1.PrintPage, Sub(s, e) fatte += 1
                End Sub)
        Apri(f, AddressOf f.ShowDialog)
        Apri(f.PrintPreviewDialog1, AddressOf f.btnPrintPreview.PerformClick)
        Gui.Wait(Function() fatte > 1)
        Dim anteprima As Integer = Gui.Run(Function() fatte)
        Chiudi(f.PrintPreviewDialog1, AddressOf f.PrintPreviewDialog1.Close)
        Dim pdf As String = Stampa(Sub()
                                       Gui.Post(AddressOf f.btnPrint.PerformClick)
                                       Dim d As Form = Dialogo("Print")
                                       Chiudi(d, AddressOf CType(d.AcceptButton, Button).PerformClick)
                                   End Sub)
        Assert.Equal(fatte - anteprima, Pagine(pdf))
        Chiudi(f)
    End Sub

    ''' <summary>The worksheets print their picture; the buttons come back; Fine closes them.</summary>
    <Theory>
    <InlineData("stampa_modello")>
    <InlineData("stampa_leggi")>
    <InlineData("stampa_aggio")>
    Public Sub Le_schede_si_stampano(ByVal nome As String)
        Dim f As Form = CallByName(Forms, nome, CallType.Get)
        Dim sta As Button = f.Controls.Find("cmdSta", True)(0), fine As Button = f.Controls.Find("cmdFine", True)(0)
        Apri(f, AddressOf f.ShowDialog)
        Assert.Equal(1, Pagine(Stampa(Sub() Gui.Post(AddressOf sta.PerformClick))))
        Assert.True(Gui.Run(Function() sta.Visible And fine.Visible))
        Chiudi(f)
    End Sub

    ''' <summary>The x length of the minute hand that the dials draw for minute m.</summary>
    Private Shared Function Lancetta(ByVal m As Integer) As Double
        Return Math.Cos((90 - 6 * m) * Math.PI / 180) * 140
    End Function

    ''' <summary>The non-empty lines of a text, joined by "|".</summary>
    Private Shared Function Righe(ByVal testo As String) As String
        Return String.Join("|", testo.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    ''' <summary>
    ''' avvio shown and activated, as the user finds it: its Activated restarts its clock, which
    ''' would move the hands of an exercise opened before it comes.
    ''' </summary>
    Private Shared Function Avvio() As Global.calendario.avvio
        Dim a As Global.calendario.avvio = Gui.Run(Function() Forms.avvio)
        Dim attivo As Boolean = Gui.Run(Function() a.Visible)
        If Not attivo Then Gui.Run(Sub()
                                       AddHandler a.Activated, Sub() attivo = True
                                       a.Show()
                                   End Sub)
        Gui.Wait(Function() attivo)
        Return a
    End Function

    ''' <summary>Opens confronti from avvio and waits for its Activated (it hides cmdOk and starts its clock).</summary>
    Private Shared Function Confronti() As confronti
        Dim f As confronti = Forms.confronti
        Apri(f, AddressOf Avvio().cmdDate.PerformClick)
        Gui.Wait(Function() f.Timer1.Enabled)
        Return f
    End Function

    ''' <summary>Opens a form with the click (or call) that opens it and waits until it shows.</summary>
    Private Shared Sub Apri(ByVal f As Form, ByVal apri As Action)
        Gui.Post(Sub() apri())
        Gui.WaitShown(f)
    End Sub

    ''' <summary>The dialog with that title, once it shows.</summary>
    Private Shared Function Dialogo(ByVal titolo As String) As Form
        Dim d As Form = Nothing
        Gui.Wait(Function()
                     d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = titolo And x.Visible)
                     Return d IsNot Nothing
                 End Function)
        Return d
    End Function

    ''' <summary>
    ''' Closes a dialog with its Fine button (or the action given) and waits until it is gone:
    ''' under Mono a close that comes as the dialog's loop starts goes by, so it is repeated.
    ''' </summary>
    Friend Shared Sub Chiudi(ByVal f As Form, Optional ByVal chiudi As Action = Nothing)
        If chiudi Is Nothing Then chiudi = AddressOf CType(f.Controls.Find("cmdFine", True)(0), Button).PerformClick
        Gui.Wait(Function()
                     If f.Visible Then chiudi()
                     Return Not f.Visible
                 End Function)
    End Sub

    ''' <summary>Runs what prints and returns the new PDF that the printer writes in /tmp/stampe.</summary>
    Private Shared Function Stampa(ByVal azione As Action) As String
        Gui.CodaVuota()
        Dim prima As String() = IO.Directory.GetFiles("/tmp/stampe")
        azione()
        For i As Integer = 1 To 120
            Dim pdf As String = IO.Directory.GetFiles("/tmp/stampe").Except(prima).FirstOrDefault()
            If pdf IsNot Nothing AndAlso Pagine(pdf) > 0 Then Return pdf
            Threading.Thread.Sleep(500)
        Next
        Throw New TimeoutException("no PDF in /tmp/stampe")
    End Function

    ''' <summary>The pages of a PDF (pdfinfo); 0 while the file still grows or does not parse.</summary>
    Private Shared Function Pagine(ByVal pdf As String) As Integer
        Dim lunghezza As Long = New IO.FileInfo(pdf).Length
        Threading.Thread.Sleep(1000)
        If New IO.FileInfo(pdf).Length <> lunghezza Then Return 0
        Dim p As Process = Process.Start(New ProcessStartInfo("pdfinfo", """" & pdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim m = Text.RegularExpressions.Regex.Match(p.StandardOutput.ReadToEnd(), "Pages:\s+(\d+)")
        p.WaitForExit()
        Return If(m.Success, CInt(m.Groups(1).Value), 0)
    End Function

    ''' <summary>
    ''' Starts the program with the start command (after a prefix, with a redirection), runs the
    ''' checks on its avvio window (the tests' own avvio, of the same title, closed first), clicks
    ''' its Fine and waits for its end; a program left running is ended with its process group.
    ''' </summary>
    Private Shared Sub Programma(ByVal prima As String, ByVal prova As Action(Of String), Optional ByVal dopo As String = " >/dev/null 2>&1")
        Gui.Run(Sub() Forms.avvio.Dispose())
        Dim p As Process = Process.Start("setsid", "sh -c """ & prima & "sh " & Radice() & "avvia.sh calendario" & dopo & """")
        Try
            Dim finestra As String = Xdotool("search --sync --onlyvisible --name ""Le misure del tempo""")
            prova(finestra)
            Xdotool("mousemove --window " & finestra & " 680 489 click 1")
            Assert.True(p.WaitForExit(10000))
        Finally
            If Not p.HasExited Then Process.Start("kill", "-- -" & p.Id).WaitForExit()
        End Try
    End Sub

    Friend Shared Function Radice() As String
        Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../"))
    End Function

    Friend Shared Function Xdotool(ByVal argomenti As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo("timeout", "20 xdotool " & argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim uscita As String = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Return uscita.Split(CChar(vbLf))(0)
    End Function
End Class
