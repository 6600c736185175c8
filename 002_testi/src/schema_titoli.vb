''' <summary>
''' Lets the user search a word table, collect chosen titles in a list and print them as a writing
''' worksheet. Load fills the PAROLE table into the grid. Pressing Enter in txtCerca reloads it with
''' words containing the typed text, and cmdAcaso reloads it with words starting with a random
''' letter. Clicking a grid cell adds the text shown by etiEse to rplTitoli, and clicking a list
''' item removes it after confirmation. The list's item count decides whether the list and the print
''' button are visible, and the print button copies the list into Stamparepo's text before showing
''' it.
''' </summary>
Public Class schema_titoli
    Dim mypath As String

    ''' <summary>
    ''' Runs each time the form comes to the front, resetting the busy cursor set during Load and
    ''' returning the user to the search box.
    ''' </summary>
    Private Sub schema_titoli_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Cursor = Cursors.Default
        txtCerca.Focus()
    End Sub

    Private Sub schema_titoli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.AppStarting
        ' The whole table is loaded first, so the grid shows every row until a search or random
        ' pick narrows it.
        Me.PAROLETableAdapter.Fill(Me.FrasiDataSet.PAROLE)

        txtCerca.Text = ""
        rplTitoli.Items.Clear()

    End Sub

    Private Sub cmdFine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Dim m As Integer

        For cz = 0 To rplTitoli.Items.Count - 1

        Next cz

        Me.Close()
    End Sub

    Private Sub cmdFine_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.MouseEnter
        'uscita dalla maschera
        cmdFine.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
    End Sub

    Private Sub cmdFine_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.MouseLeave
        'uscita dalla maschera
        cmdFine.DisplayStyle = ToolStripItemDisplayStyle.Image
    End Sub

    Private Sub txtCerca_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCerca.KeyPress

        ' Only characters with a code above 90, such as lowercase letters, go through UCase, so
        ' "a" becomes "A"; uppercase letters, digits and Enter pass unchanged.
        If Asc(e.KeyChar) > 90 Then 'converte in maiuscolo
            e.KeyChar = UCase(e.KeyChar)
        End If

        ' Enter runs the search, and the keystroke is replaced so it is not typed into the box.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = ""
            Me.Cursor = Cursors.AppStarting
            ' Blank or whitespace-only text skips the query and leaves the grid as it was, but the
            ' height below is still set.
            If Trim(txtCerca.Text) <> "" Then
                Dim str1 As String
                ' Wrapping in % matches the text anywhere in the word, e.g. "mare" becomes
                ' "%MARE%".
                str1 = "%" & UCase(txtCerca.Text) & "%"
                'caricamento delle parole che contengono str1
                Try
                    Me.PAROLETableAdapter.ese(Me.FrasiDataSet.PAROLE, str1)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try


            End If
            Me.Cursor = Cursors.Default
            ' The form is set to 600 high after every Enter, as after a random pick.
            Me.Height = 600
        End If
    End Sub

    Private Sub txtCerca_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCerca.Click
        txtCerca.Text = ""
    End Sub

    Private Sub cmdAcaso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcaso.Click
        Randomize()
        Dim RandomClass As New Random
        Dim Pos As Integer
        Dim alfabeto As String
        Dim lettera As String
        Dim str1 As String

        ' Next(1, Length + 1) returns 1 to 19, matching Mid's 1-based position: Pos 1 gives "A"
        ' and Pos 19 gives "Z".
        alfabeto = "ABCDEFGILMNOPRSTUVZ"
        'scelta del titolo
        Pos = RandomClass.Next(1, alfabeto.Length + 1)
        lettera = Mid(alfabeto, Pos, 1)
        RandomClass = Nothing

        'si costruisce l'argomento per il riempimento della matrice
        str1 = lettera & "%"

        'caricamento delle parole che iniziano con la lettera estratta
        Try
            ' With "M%" only words beginning with M are loaded into the grid.
            Me.PAROLETableAdapter.Parola(Me.FrasiDataSet.PAROLE, str1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Me.Height = 600
        txtCerca.Text = ""
        txtCerca.Focus()

    End Sub

    Private Sub PAROLEDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PAROLEDataGridView.CellContentClick
        If Not etiEse.Visible Then etiEse.Visible = True

        'se la parola non è elencata
        If Not rplTitoli.Items.Contains(etiEse.Text) Then
            rplTitoli.Items.Add(etiEse.Text)
        End If

        ' The list and the print button are shown together on the first pick; rplTitoli_Click
        ' hides both when the list becomes empty.
        If Not rplTitoli.Visible Then
            rplTitoli.Visible = True
            StampaToolStripButton.Visible = True
        End If

        txtCerca.Focus()
    End Sub

    Private Sub rplTitoli_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rplTitoli.Click
        'cliccando su un titolo lo si può cancellare dalla liste di quelli
        'scelti dallo studente
        Dim n As Integer
        Dim rta As Integer

        n = rplTitoli.SelectedIndex
        'CONTROLLI CHE NON SIA IN UNA POSIZIONE SENZA VALORI
        If n < 0 Then Exit Sub

        ' The selected title is used as the message box caption.
        rta = MsgBox("Vuoi veramente cancellare il titolo dall'elenco?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, rplTitoli.SelectedItem)

        If rta = MsgBoxResult.Yes Then
            rplTitoli.Items.RemoveAt(n)
            rplTitoli.Refresh()

            If rplTitoli.Items.Count > 0 Then
                rplTitoli.Visible = True
                StampaToolStripButton.Visible = True
            Else
                rplTitoli.Visible = False
                StampaToolStripButton.Visible = False
            End If

        End If
        txtCerca.Focus()
    End Sub


    Private Sub cmdAcaso_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAcaso.MouseEnter
        cmdAcaso.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
    End Sub

    Private Sub cmdAcaso_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAcaso.MouseLeave
        cmdAcaso.DisplayStyle = ToolStripItemDisplayStyle.Image
    End Sub

    Private Sub StampaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.Click
        'stampa i titoli scelti
        Dim xx As Integer

        ' The text is rebuilt on each click from a name line and an instruction line, so repeated
        ' prints do not pile up earlier output.
        Stamparepo.RichTextBoxPrintCtrl1.Text = "Cognome e nome: _______________________________________" & Environment.NewLine & Environment.NewLine
        Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text & "Scrivi un testo osservando lo schema seguente:" & Environment.NewLine & Environment.NewLine
        For xx = 0 To rplTitoli.Items.Count - 1
            ' One line per chosen title follows, in list order.
            Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + rplTitoli.Items(xx) + Environment.NewLine

        Next xx

        ' ShowDialog keeps this form waiting until the print form is closed.
        Stamparepo.ShowDialog()
    End Sub

    Private Sub StampaToolStripButton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.MouseEnter
        StampaToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText

    End Sub

    Private Sub StampaToolStripButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampaToolStripButton.MouseLeave
        StampaToolStripButton.DisplayStyle = ToolStripItemDisplayStyle.Image

    End Sub

    Private Sub PAROLEBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAROLEBindingNavigator.RefreshItems

    End Sub
End Class
