' Shows the synonyms and opposites of the word held in etiParo, read from the frasi.mdb Jet
' database. On load, the form fills its dataset tables. It then turns ids from the sinonimi and
' contrari tables into words from parole and lists them in rplSino and rplContra. Picking an entry
' in either list reloads PAROLE through the Parola query, highlights the grid row matching the
' searched word, and updates the tab captions and the header. Clicking a grid cell opens a message
' box describing the labelled word, with verb forms when its grammar is VERBO. The field titorice
' carries the chosen word between these handlers.
Imports System.Data.OleDb
Public Class vocapiù
    ''' <summary>
    ''' Word most recently picked in rplSino or rplContra; Load and every selection handler write
    ''' it, and it becomes the header heading.
    ''' </summary>
    Dim titorice As String
    ''' <summary>
    ''' Verb-form text built by the cell-click handlers; each click resets it to empty first, so it
    ''' only ever holds the forms of the last word looked up.
    ''' </summary>
    Public verbi As String

    ''' <summary>
    ''' Restores the normal cursor, which Load switches to AppStarting while it runs its queries.
    ''' </summary>
    Private Sub vocapiù_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub vocapiù_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.AppStarting
        ' The searched word comes from lingua_ita.ricerca; every lookup and highlight in this form
        ' compares against this label's text.
        etiParo.Text = lingua_ita.ricerca

        ' Loads the three dataset tables that the grids and binding sources read, before any list
        ' selection triggers the Parola refreshes below.
        Me.SinonimiTableAdapter.Fill(Me.FrasiDataSet.sinonimi)
        Me.ContrariTableAdapter.Fill(Me.FrasiDataSet.contrari)
        Me.PAROLETableAdapter.Fill(Me.FrasiDataSet.PAROLE)

        ' The lists are emptied before being rebuilt; rplId is only a scratch list of ids and is
        ' reused later for the contrari pass.
        rplId.Items.Clear()
        rplSino.Items.Clear()
        rplContra.Items.Clear()
        Dim vconn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        vconn.Open()
        ' First pass: the parameterised query collects the id of every sinonimi row whose sino
        ' equals the searched word.
        Dim obdc As OleDbCommand = New OleDbCommand("select * from sinonimi where sino = ?", vconn)
        obdc.Parameters.AddWithValue("sino", etiParo.Text)
        Dim odataread As OleDbDataReader = obdc.ExecuteReader
        Do While odataread.Read = True
            rplId.Items.Add(odataread!id)
        Loop
        ' Each id is read back by selecting it in rplId and taking SelectedItem, then resolved to
        ' its parole word; Contains keeps duplicates out, so if ids 3 and 7 both give the same
        ' parola it appears in rplSino once.
        For cz = 0 To rplId.Items.Count - 1
            rplId.SelectedIndex = cz
            Dim vl As Integer = rplId.SelectedItem
            ' Str puts a leading space before a positive number, so id 12 yields the text 'where
            ' id =  12', which the query still accepts.
            Dim obdc1 As OleDbCommand = New OleDbCommand("select * from parole where id = " & Str(vl), vconn)
            Dim odataread1 As OleDbDataReader = obdc1.ExecuteReader
            Do While odataread1.Read = True
                If Not rplSino.Items.Contains(odataread1!parola) Then
                    rplSino.Items.Add(odataread1!parola)
                End If
            Loop
            odataread1.Close()
            odataread1 = Nothing
            obdc1 = Nothing
        Next
        ' The outer reader is closed only after all inner parole queries have run on the same
        ' connection.
        odataread.Close()
        odataread = Nothing
        obdc = Nothing
        ' rplId is reused for the contrari ids.
        rplId.Items.Clear()
        ' Second pass, same steps as the first: contrari ids whose contra equals the searched word
        ' are resolved through parole into rplContra.
        Dim obdc0 As OleDbCommand = New OleDbCommand("select * from contrari where contra = ?", vconn)
        obdc0.Parameters.AddWithValue("contra", etiParo.Text)
        Dim obdrd0 As OleDbDataReader = obdc0.ExecuteReader
        Do While obdrd0.Read = True
            rplId.Items.Add(obdrd0!id)
        Loop
        For cz = 0 To rplId.Items.Count - 1
            rplId.SelectedIndex = cz
            Dim vl0 As Integer = rplId.SelectedItem
            Dim obdc2 As OleDbCommand = New OleDbCommand("select * from parole where id = " & Str(vl0), vconn)
            Dim odatareader2 As OleDbDataReader = obdc2.ExecuteReader
            Do While odatareader2.Read = True
                If Not rplContra.Items.Contains(odatareader2!parola) Then
                    rplContra.Items.Add(odatareader2!parola)
                End If
            Loop
            odatareader2.Close()
            odatareader2 = Nothing
            obdc2 = Nothing
        Next
        obdrd0.Close()
        obdrd0 = Nothing
        obdc0 = Nothing
        vconn.Close()
        vconn = Nothing
        ' Setting SelectedIndex raises rplContra_SelectedIndexChanged, which sets titorice and
        ' refreshes the grids. Because rplSino is selected afterwards, the heading ends on the
        ' first synonym when both lists have entries, and on the first opposite when only
        ' opposites exist.
        If rplContra.Items.Count > 0 Then
            rplContra.SelectedIndex = 0
            rplContra.Visible = True
            Label3.Visible = True
            TabControl1.Visible = False
        Else
            rplContra.Visible = False
            Label3.Visible = False
        End If
        If rplSino.Items.Count > 0 Then
            TabControl1.Visible = True
            rplSino.Visible = True
            Label2.Visible = True
            rplSino.SelectedIndex = 0
            titorice = rplSino.SelectedItem

        Else
            rplSino.Visible = False
            Label2.Visible = False
        End If
        If rplSino.Items.Count = 0 And rplContra.Items.Count = 0 Then
            TabControl1.Visible = False
        End If

        ' GRATextBox is read here, after the selection handlers have run their Parola refresh.
        KryptonHeader1.Values.Heading = titorice
        KryptonHeader1.Values.Description = GRATextBox.Text

        TableLayoutPanel1.Visible = True
        TabControl1.Visible = True
        Me.Cursor = Cursors.Default
        '
        'se rplid conta 0 allora non far vedere nulla
        '
        Dim intsi As Int16 = rplSino.Items.Count + rplContra.Items.Count
        If intsi < 1 Then
            crnVedi.Visible = False
            SinonimiDataGridView.Visible = False
            ContrariDataGridView.Visible = False
            Label3.Visible = False
            Label2.Visible = False
            SinoLabel1.Visible = False
            ContraLabel1.Visible = False
            rplSino.Visible = False
            rplContra.Visible = False

            ' Closing from Load means the form is never shown for a word no headword lists.
            MsgBox("Non ho trovato altre informazioni nel dizionario.", MsgBoxStyle.Information, etiParo.Text)
            Me.DialogResult = DialogResult.Cancel ' Mono ignores Close here while voca, also modal, is still its active form
        End If

    End Sub

    ''' <summary>
    ''' The toolbar button shows its caption only while the pointer is over it; MouseLeave puts it
    ''' back to image only.
    ''' </summary>
    Private Sub cmdFinebis_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFinebis.MouseEnter
        cmdFinebis.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
    End Sub

    Private Sub cmdFinebis_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFinebis.MouseLeave
        cmdFinebis.DisplayStyle = ToolStripItemDisplayStyle.Image
    End Sub


    ''' <summary>
    ''' Describes the word shown in ContraLabel1, not the clicked cell's own value. It opens a fresh
    ''' connection, which is closed before any message box appears.
    ''' </summary>
    Private Sub ContrariDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ContrariDataGridView.CellContentClick
        'mostra parola
        Dim vconn1 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        vconn1.Open()
        Dim vparola As String = String.Format(ContraLabel1.Text)

        ' Parameterised match on the exact word text in parole.
        Dim cmdc As OleDbCommand = New OleDbCommand("select * from parole where parola = ?", vconn1)
        cmdc.Parameters.AddWithValue("parola", vparola)
        Dim odatar As OleDbDataReader = cmdc.ExecuteReader
        Dim contare As Int16 = 0 : Dim testos As String = ""
        Dim idp As Int32
        ' Each matching parole row appends its word, grammar, meaning and example. With two rows
        ' the texts run on one after the other, and grammav and idp keep the values of the last
        ' row read.
        Do While odatar.Read = True
            testos = testos + odatar("parola") + Environment.NewLine + Environment.NewLine
            testos = testos + "Analisi grammaticale" + Environment.NewLine
            testos = testos + odatar("gra") + Environment.NewLine + Environment.NewLine
            grammav = odatar("gra")
            idp = odatar("id")
            testos = testos + "Significato" + Environment.NewLine
            testos = testos + odatar("signi") + Environment.NewLine + Environment.NewLine
            testos = testos + "Esempio" + Environment.NewLine

            testos = testos + odatar("ese")
            contare += 1
        Loop
        odatar.Close()
        odatar = Nothing
        cmdc = Nothing

        verbi = ""
        ' Verb forms are fetched only when the grammar text is exactly VERBO; the verbi row is
        ' looked up by the same id as the parole row.
        If grammav = "VERBO" Then
            Dim cmdv As OleDbCommand = New OleDbCommand("select * from verbi where id = " & Str(idp), vconn1)
            Dim odatarv As OleDbDataReader = cmdv.ExecuteReader
            Do While odatarv.Read = True
                verbi = verbi + "Indicativo presente IO " + odatarv("ipres") + Environment.NewLine
                verbi = verbi + "Indicativo imperfetto IO " + odatarv("iimp") + Environment.NewLine
                verbi = verbi + "Indicativo passato remoto IO " + odatarv("ipasr") + Environment.NewLine
                verbi = verbi + "Indicativo futuro semplice IO " + odatarv("ifut") + Environment.NewLine
                verbi = verbi + "Congiuntivo presente IO " + odatarv("cpres") + Environment.NewLine
                verbi = verbi + "Congiuntivo imperfetto IO " + odatarv("cimp") + Environment.NewLine
                verbi = verbi + "Condizionale presente IO " + odatarv("copres") + Environment.NewLine
                verbi = verbi + "Participio passato " + odatarv("partic") + Environment.NewLine + Environment.NewLine
                ' coniu values 1 to 4 add a conjugation label and any other value adds nothing;
                ' ausili below likewise adds a line only for 1 or 2.
                Select Case odatarv("coniu") 'coniugazione
                    Case 1
                        verbi = verbi + "PRIMA coniugazione" + Environment.NewLine
                    Case 2
                        verbi = verbi + "SECONDA coniugazione" + Environment.NewLine
                    Case 3
                        verbi = verbi + "TERZA coniugazione" + Environment.NewLine
                    Case 4
                        verbi = verbi + "Coniugazione IRREGOLARE" + Environment.NewLine
                End Select
                verbi = verbi + Environment.NewLine
                Select Case odatarv("ausili") 'ausiliare
                    Case 1
                        verbi = verbi + "Ausiliare AVERE"
                    Case 2
                        verbi = verbi + "Ausiliare ESSERE"
                End Select
            Loop
            odatarv.Close()
            odatarv = Nothing
            cmdv = Nothing
        End If

        vconn1.Close()
        vconn1 = Nothing
        ' verbi is appended even when empty, which leaves only trailing blank lines after the
        ' example.
        testos = testos + Environment.NewLine + Environment.NewLine + Environment.NewLine + verbi
        ' contare counts the parole rows read; zero means the word is not in parole, and a short
        ' notice is shown instead of the empty summary.
        If contare > 0 Then
            MsgBox(testos, MsgBoxStyle.Information, "INFORMAZIONI SU " + vparola)
        Else
            MsgBox("Non ci sono altre informazioni.", MsgBoxStyle.Information, "INFORMAZIONI SU " + vparola)
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the view for the chosen synonym. Parola reloads PAROLE for titorice, and if it
    ''' throws, the error text is shown while the remaining steps still run.
    ''' </summary>
    Private Sub rplSino_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplSino.SelectedIndexChanged
        titorice = rplSino.SelectedItem
        Try
            'trovare titol
            Me.PAROLETableAdapter.Parola(Me.FrasiDataSet.PAROLE, titorice)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Only the first row whose DataGridViewTextBoxColumn5 cell equals the searched word is
        ' coloured, and the binding position moves to it. Colours set on earlier matches are never
        ' cleared here.
        For Each row As DataGridViewRow In Me.SinonimiDataGridView.Rows
            'no ultima
            If row.IsNewRow Then Continue For
            'colora se corrisponde
            If row.Cells("DataGridViewTextBoxColumn5").Value = etiParo.Text Then
                row.DefaultCellStyle.BackColor = Color.Yellow
                row.DefaultCellStyle.ForeColor = Color.Red
                Me.SinonimiBindingSource.Position = row.Index
                Exit For
            End If
        Next
        ' Counts come from the binding sources, and a grid with no rows is hidden. For example nSi
        ' = 3 gives the first tab the caption '3 Significati simili o sinonimi'.
        Dim nSi As Int16 = Me.SinonimiBindingSource.Count
        Dim nCo As Int16 = Me.ContrariBindingSource.Count
        If nSi > 0 Then SinonimiDataGridView.Visible = True Else SinonimiDataGridView.Visible = False
        If nCo > 0 Then ContrariDataGridView.Visible = True Else ContrariDataGridView.Visible = False
        TabControl1.TabPages.Item(0).Text = Format(nSi, "") + " Significati simili o sinonimi"
        TabControl1.TabPages.Item(1).Text = Format(nCo, "") + " Significati lontani o contrari"
        KryptonHeader1.Values.Heading = titorice
        KryptonHeader1.Values.Description = GRATextBox.Text
        crnVedi.Visible = True
    End Sub

    ''' <summary>
    ''' Same refresh as the synonym handler, but for the chosen opposite, matching the searched word
    ''' against the DataGridViewTextBoxColumn2 cell of ContrariDataGridView.
    ''' </summary>
    Private Sub rplContra_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplContra.SelectedIndexChanged
        titorice = rplContra.SelectedItem
        Try
            'trovare titol
            Me.PAROLETableAdapter.Parola(Me.FrasiDataSet.PAROLE, titorice)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        crnVedi.Visible = True
        For Each row As DataGridViewRow In Me.ContrariDataGridView.Rows
            'no ultima
            If row.IsNewRow Then Continue For
            'colora se corrisponde
            If row.Cells("DataGridViewTextBoxColumn2").Value = etiParo.Text Then
                row.DefaultCellStyle.BackColor = Color.Yellow
                row.DefaultCellStyle.ForeColor = Color.Red
                Me.ContrariBindingSource.Position = row.Index
                Exit For
            End If
        Next
        Dim nSi As Int16 = Me.SinonimiBindingSource.Count
        Dim nCo As Int16 = Me.ContrariBindingSource.Count
        If nSi > 0 Then SinonimiDataGridView.Visible = True Else SinonimiDataGridView.Visible = False
        If nCo > 0 Then
            ContrariDataGridView.Visible = True
        Else
            ContrariDataGridView.Visible = False
        End If
        KryptonHeader1.Values.Heading = titorice
        KryptonHeader1.Values.Description = GRATextBox.Text
        TabControl1.TabPages.Item(0).Text = Format(nSi, "") + " Significati simili o sinonimi"
        TabControl1.TabPages.Item(1).Text = Format(nCo, "") + " Significati lontani o contrari"
        crnVedi.Visible = True
    End Sub

    ''' <summary>
    ''' Same steps as the opposites cell handler above, but the word comes from SinoLabel1, so the
    ''' summary describes the synonym currently labelled.
    ''' </summary>
    Private Sub SinonimiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SinonimiDataGridView.CellContentClick
        'mostra parola
        Dim vconn1 As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        vconn1.Open()
        Dim vparola As String = String.Format(SinoLabel1.Text)

        Dim cmdc As OleDbCommand = New OleDbCommand("select * from parole where parola = ?", vconn1)
        cmdc.Parameters.AddWithValue("parola", vparola)
        Dim odatar As OleDbDataReader = cmdc.ExecuteReader
        Dim contare As Int16 = 0 : Dim testos As String = ""
        Dim idp As Int32
        Do While odatar.Read = True
            testos = testos + odatar("parola") + Environment.NewLine + Environment.NewLine
            testos = testos + "Analisi grammaticale" + Environment.NewLine
            testos = testos + odatar("gra") + Environment.NewLine + Environment.NewLine
            grammav = odatar("gra")
            idp = odatar("id")
            testos = testos + "Significato" + Environment.NewLine
            testos = testos + odatar("signi") + Environment.NewLine + Environment.NewLine
            testos = testos + "Esempio" + Environment.NewLine

            testos = testos + odatar("ese")
            contare += 1
        Loop
        odatar.Close()
        odatar = Nothing
        cmdc = Nothing

        ' Cleared here so verb forms from an earlier click never carry over to a word that is not
        ' a verb.
        verbi = ""
        If grammav = "VERBO" Then
            Dim cmdv As OleDbCommand = New OleDbCommand("select * from verbi where id = " & Str(idp), vconn1)
            Dim odatarv As OleDbDataReader = cmdv.ExecuteReader
            Do While odatarv.Read = True
                verbi = verbi + "Indicativo presente IO " + odatarv("ipres") + Environment.NewLine
                verbi = verbi + "Indicativo imperfetto IO " + odatarv("iimp") + Environment.NewLine
                verbi = verbi + "Indicativo passato remoto IO " + odatarv("ipasr") + Environment.NewLine
                verbi = verbi + "Indicativo futuro semplice IO " + odatarv("ifut") + Environment.NewLine
                verbi = verbi + "Congiuntivo presente IO " + odatarv("cpres") + Environment.NewLine
                verbi = verbi + "Congiuntivo imperfetto IO " + odatarv("cimp") + Environment.NewLine
                verbi = verbi + "Condizionale presente IO " + odatarv("copres") + Environment.NewLine
                verbi = verbi + "Participio passato " + odatarv("partic") + Environment.NewLine + Environment.NewLine
                Select Case odatarv("coniu") 'coniugazione
                    Case 1
                        verbi = verbi + "PRIMA coniugazione" + Environment.NewLine
                    Case 2
                        verbi = verbi + "SECONDA coniugazione" + Environment.NewLine
                    Case 3
                        verbi = verbi + "TERZA coniugazione" + Environment.NewLine
                    Case 4
                        verbi = verbi + "Coniugazione IRREGOLARE" + Environment.NewLine
                End Select
                verbi = verbi + Environment.NewLine
                Select Case odatarv("ausili") 'ausiliare
                    Case 1
                        verbi = verbi + "Ausiliare AVERE"
                    Case 2
                        verbi = verbi + "Ausiliare ESSERE"
                End Select
            Loop
            odatarv.Close()
            odatarv = Nothing
            cmdv = Nothing
        End If

        vconn1.Close()
        vconn1 = Nothing
        testos = testos + Environment.NewLine + Environment.NewLine + Environment.NewLine + verbi
        If contare > 0 Then
            MsgBox(testos, MsgBoxStyle.Information, "INFORMAZIONI SU " + vparola)
        Else
            MsgBox("Non ci sono altre informazioni.", MsgBoxStyle.Information, "INFORMAZIONI SU " + vparola)
        End If
    End Sub

    ''' <summary>
    ''' Closing is left to the form; no data is written back from here.
    ''' </summary>
    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Acts only when rplContra holds at most one entry and exits otherwise, leaving the refresh to
    ''' SelectedIndexChanged. Past that check, its steps match rplContra_SelectedIndexChanged.
    ''' </summary>
    Private Sub rplContra_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rplContra.SelectedValueChanged
        If rplContra.Items.Count > 1 Then Exit Sub
        titorice = rplContra.SelectedItem
        Try
            'trovare titol
            Me.PAROLETableAdapter.Parola(Me.FrasiDataSet.PAROLE, titorice)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        crnVedi.Visible = True
        For Each row As DataGridViewRow In Me.ContrariDataGridView.Rows
            'no ultima
            If row.IsNewRow Then Continue For
            'colora se corrisponde
            If row.Cells("DataGridViewTextBoxColumn2").Value = etiParo.Text Then
                row.DefaultCellStyle.BackColor = Color.Yellow
                row.DefaultCellStyle.ForeColor = Color.Red
                Me.ContrariBindingSource.Position = row.Index
                Exit For
            End If
        Next
        Dim nSi As Int16 = Me.SinonimiBindingSource.Count
        Dim nCo As Int16 = Me.ContrariBindingSource.Count
        If nSi > 0 Then SinonimiDataGridView.Visible = True Else SinonimiDataGridView.Visible = False
        If nCo > 0 Then
            ContrariDataGridView.Visible = True
        Else
            ContrariDataGridView.Visible = False
        End If
        KryptonHeader1.Values.Heading = titorice
        KryptonHeader1.Values.Description = GRATextBox.Text
        TabControl1.TabPages.Item(0).Text = Format(nSi, "") + " Significati simili o sinonimi"
        TabControl1.TabPages.Item(1).Text = Format(nCo, "") + " Significati lontani o contrari"
        crnVedi.Visible = True
    End Sub

    ''' <summary>
    ''' Acts only when rplSino holds at most one entry and exits otherwise. Past that check, it
    ''' repeats the refresh done by rplSino_SelectedIndexChanged for the single synonym.
    ''' </summary>
    Private Sub rplSino_SelectedValueChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles rplSino.SelectedValueChanged
        If rplSino.Items.Count > 1 Then Exit Sub
        titorice = rplSino.SelectedItem
        Try
            'trovare titol
            Me.PAROLETableAdapter.Parola(Me.FrasiDataSet.PAROLE, titorice)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        For Each row As DataGridViewRow In Me.SinonimiDataGridView.Rows
            'no ultima
            If row.IsNewRow Then Continue For
            'colora se corrisponde
            If row.Cells("DataGridViewTextBoxColumn5").Value = etiParo.Text Then
                row.DefaultCellStyle.BackColor = Color.Yellow
                row.DefaultCellStyle.ForeColor = Color.Red
                Me.SinonimiBindingSource.Position = row.Index
                Exit For
            End If
        Next
        Dim nSi As Int16 = Me.SinonimiBindingSource.Count
        Dim nCo As Int16 = Me.ContrariBindingSource.Count
        If nSi > 0 Then SinonimiDataGridView.Visible = True Else SinonimiDataGridView.Visible = False
        If nCo > 0 Then ContrariDataGridView.Visible = True Else ContrariDataGridView.Visible = False

        TabControl1.TabPages.Item(0).Text = Format(nSi, "") + " Significati simili o sinonimi"
        TabControl1.TabPages.Item(1).Text = Format(nCo, "") + " Significati lontani o contrari"
        KryptonHeader1.Values.Heading = titorice
        KryptonHeader1.Values.Description = GRATextBox.Text
        crnVedi.Visible = True
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
