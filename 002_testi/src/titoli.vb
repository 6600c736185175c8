''' <summary>
''' A form for looking up words in the PAROLE table and collecting chosen ones as titles for a text.
''' On load the adapter fills FrasiDataSet.PAROLE, and later searches refill the same table. A
''' search runs either from text typed in txtCerca when Enter is pressed, or from a random starting
''' letter. Clicking a grid cell adds the text of etiEse to the rplTitoli list, and clicking a list
''' entry offers to remove it. cmdFine appends the collected titles to testo or testo_sor, depending
''' on quale_testo, and closes the form.
''' </summary>
Public Class titoli

  Private Sub titoli_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    ' The help file path is set again on every activation, built from mypath plus the file name.
    HelpProvider1.HelpNamespace = mypath & "\i_testi.chm"
    Me.Cursor = Cursors.Default
    txtCerca.Focus()
  End Sub

    Private Sub titoli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '================================================================================================================================================
    ' Carica il database delle parole
    '================================================================================================================================================
    Me.Cursor = Cursors.AppStarting
    ' This loads the whole PAROLE table once, before any filtered search replaces its contents.
    Me.PAROLETableAdapter.Fill(Me.FrasiDataSet.PAROLE)
    txtCerca.Text = ""
    rplTitoli.Items.Clear()
  End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
    '================================================================================================================================================
    ' Copia i titoli in fondo al testo, poi chiude la finestra dei titoli e va in quella del testo
    '================================================================================================================================================
    For cz = 0 To rplTitoli.Items.Count - 1
      ' A quale_testo of 1 writes into testo, and any other value writes into testo_sor.
      If quale_testo = 1 Then
        testo.txtText.Text = testo.txtText.Text + rplTitoli.Items.Item(cz) + vbCrLf + vbCrLf
      Else
        testo_sor.txtText.Text = testo_sor.txtText.Text + rplTitoli.Items.Item(cz) + vbCrLf + vbCrLf
      End If
    Next
    Me.Close()
  End Sub

  Private Sub cmdFine_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.MouseEnter
    cmdFine.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
  End Sub

  Private Sub cmdFine_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.MouseLeave
    cmdFine.DisplayStyle = ToolStripItemDisplayStyle.Image
  End Sub
  Private Sub txtCerca_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCerca.KeyPress
    '================================================================================================================================================
    ' Si devono mettere tutte le lettere maiuscole
    '================================================================================================================================================
    If Asc(e.KeyChar) > 90 Then e.KeyChar = UCase(e.KeyChar)
    '================================================================================================================================================
    ' Si cerca la parola digitata appena si preme <Invio>
    '================================================================================================================================================
    If Asc(e.KeyChar) = 13 Then     ' Invio
      ' The Enter is replaced by a null character so the box does not act on it.
      e.KeyChar = Chr(0)
      Me.Cursor = Cursors.AppStarting
      ' A blank or all-space entry skips the lookup, but the cursor and height are still reset
      ' below.
      If Trim(txtCerca.Text) <> "" Then
        ' The text is uppercased and wrapped in % on both sides, so typing casa sends %CASA%.
        Dim filtro_ese As String = "%" & UCase(txtCerca.Text) & "%"
        Try
          PAROLETableAdapter.ese(FrasiDataSet.PAROLE, filtro_ese)
        Catch ex As Exception
          MessageBox.Show(ex.Message)
        End Try
      End If
      Me.Cursor = Cursors.Default
      Me.Height = 600
    End If
    '================================================================================================================================================
  End Sub
  ''' <summary>
  ''' Every click empties the search box, not only the first one.
  ''' </summary>
  Private Sub txtCerca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCerca.Click
    '================================================================================================================================================
    ' Scatta per la prima volta che si fa clic in questa area
    '================================================================================================================================================
    txtCerca.Text = ""
  End Sub

    Private Sub cmdAcaso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcaso.Click
    '================================================================================================================================================
    ' Mostra la tabella delle PAROLE e la cerca a caso
    '================================================================================================================================================
    Dim lettera As String
    '================================================================================================================================================
    ' Scelta casuale di una lettera
    '================================================================================================================================================
    Randomize()                         ' inizzializza il generatore di numeri casuali
    Dim myRnd As New System.Random()    ' di nuovo va usato per dichiarare che lo uso col punto
    Dim alfabeto As String = "ABCDEFGILMNOPRSTUVZ"
    ' Next excludes its upper bound, so Pos runs from 1 to 19, the length of alfabeto, which
    ' matches the 1-based Mid, for example Pos 1 gives A and Pos 19 gives Z.
    Dim Pos As Integer = myRnd.Next(1, alfabeto.Length + 1)
    lettera = Mid(alfabeto, Pos, 1)
    myRnd = Nothing
    '================================================================================================================================================
    ' Adesso leggo tutte le parole che cominciano con quella lettera
    '================================================================================================================================================
    Dim filtro_parola As String = lettera & "%"
    Try
      PAROLETableAdapter.Parola(FrasiDataSet.PAROLE, filtro_parola)
    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
    ' As after a typed search, the form height is set to 600 and the search box is emptied.
    Me.Height = 600
    txtCerca.Text = ""
    txtCerca.Focus()
  End Sub

    Private Sub PAROLEDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PAROLEDataGridView.CellContentClick
    '================================================================================================================================================
    ' Metto la parola appena scelta nell'etitchetta grande
    '================================================================================================================================================
    If Not etiEse.Visible Then etiEse.Visible = True
    '
    ' Nell'elenco delle parole scelte
    '
    If Not rplTitoli.Items.Contains(etiEse.Text) Then rplTitoli.Items.Add(etiEse.Text)
    '
    If Not rplTitoli.Visible Then rplTitoli.Visible = True
    '
    txtCerca.Focus()
  End Sub

    Private Sub rplTitoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplTitoli.Click
    '================================================================================================================================================
    ' Mostra il titolo che è nella posizione selezionata e lo cancella (se si vuole)
    '================================================================================================================================================
    Dim posiz As Integer = rplTitoli.SelectedIndex
    If posiz >= 0 Then
      ' The selected title is used as the caption of the confirmation box.
      Dim risp As Integer = MsgBox("Vuoi veramente cancellare il titolo dall'elenco?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, rplTitoli.SelectedItem)
      If risp = vbYes Then
        rplTitoli.Items.RemoveAt(posiz)
        rplTitoli.Refresh()
        ' The list is hidden once its last title is removed and is shown again by the next pick
        ' from the grid.
        If rplTitoli.Items.Count > 0 Then
          rplTitoli.Visible = True
        Else
          rplTitoli.Visible = False
        End If
      End If
      txtCerca.Focus()
    End If
  End Sub

  ''' <summary>
  ''' Like cmdFine, this button shows its text only while the mouse is over it and goes back to the
  ''' image alone when it leaves.
  ''' </summary>
  Private Sub cmdAcaso_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAcaso.MouseEnter
    cmdAcaso.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
  End Sub
  Private Sub cmdAcaso_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAcaso.MouseLeave
    cmdAcaso.DisplayStyle = ToolStripItemDisplayStyle.Image
  End Sub

End Class
