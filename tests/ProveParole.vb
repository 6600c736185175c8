Imports System.Reflection
Imports testi
Imports testi.My

Public Class ProveParole
    ''' <summary>The default instances of the forms' thread, those the program's code opens.</summary>
    Private Shared ReadOnly Forms As MyProject.MyForms = Gui.Run(Function() MyProject.Forms)

    ''' <summary>
    ''' voca: a search selects the exact word among those sharing its first half and shows its
    ''' meaning and its synonyms and opposites; a click on a verb's header gives its conjugation;
    ''' Stampa puts the card in Stampavoca.
    ''' </summary>
    <Fact(Skip:="voca does not yet open reliably under Mono in the tests: issue 5 stays open")> Public Sub Voca_cerca_mostra_parola_sinonimi_contrari_e_coniugazione()
        Dim f As voca = Forms.voca
        Gui.Run(Sub() Forms.avvio.Show())
        Apri(f, AddressOf Forms.avvio.cmdVoca.PerformClick)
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
    ''' vocapiù lists the headwords that have the searched word among their synonyms (CASA is
    ''' DIMORA's synonym and nobody's opposite) or opposites; a word that no headword lists gives
    ''' the message and the window closes.
    ''' </summary>
    <Fact(Skip:="vocapiù does not yet pass under Mono in the tests: issue 5 stays open")> Public Sub Vocapiu_trova_chi_ha_la_parola_fra_sinonimi_e_contrari()
        Dim f As voca = Forms.voca
        Gui.Run(Sub() Forms.avvio.Show())
        Apri(f, AddressOf Forms.avvio.cmdVoca.PerformClick)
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

    ''' <summary>Waits for the message box with this title, clicks its OK and returns its text.</summary>
    Private Shared Function Messaggio(ByVal titolo As String) As String
        Dim m As Form = Nothing
        Gui.Wait(Function()
                     m = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Text = titolo AndAlso x.Visible)
                     Return m IsNot Nothing AndAlso Form.ActiveForm Is m
                 End Function)
        Return Gui.Run(Function()
                           Dim testo As String = CStr(m.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(m))
                           CType(m.AcceptButton, Button).PerformClick()
                           Return testo
                       End Function)
    End Function

    ''' <summary>
    ''' Opens a form with the click that opens it (once its last showing has ended) and waits until
    ''' its Activated has run (Mono's Form.ActiveForm stays Nothing for a dialog shown again).
    ''' </summary>
    Private Shared Sub Apri(ByVal f As Form, ByVal apri As Action)
        Dim attiva As Boolean = False
        Dim h As EventHandler = Sub(s, e) attiva = True
        Gui.Wait(Function() Not f.Modal)
        Gui.Run(Sub() AddHandler f.Activated, h)
        Gui.Post(Sub() apri())
        Gui.Wait(Function() attiva AndAlso f.Visible)
        Gui.Run(Sub() RemoveHandler f.Activated, h)
    End Sub

End Class
