' Implements a dictionary lookup form that fills the word, synonym and contrary tables once, then
' lets the user type a word, finds candidate rows by matching roughly the first half of it, and
' highlights the exact match in the word grid. Tab captions and grid visibility follow the counts
' of the synonym and contrary binding sources, and the header changes look when the current word's
' grammar label reads VERBO. Clicking a related word or the header opens the database directly to
' show the word's details and, for verbs, a conjugation summary. The search text is kept in
' ricerca, which the word grid's click handler later reuses to highlight related rows, and okvia
' records that the first load has already been done.
Imports System.Data.OleDb
''' <summary>
''' Form for searching a word and browsing its synonyms, contraries and verb forms; its data comes
''' from the typed dataset filled in the Activated handler.
''' </summary>
Public Class voca
    ''' <summary>
    ''' Conjugation text built by the last verb lookup; each of the three lookup handlers resets it
    ''' to empty before filling it again.
    ''' </summary>
    Public verbi As String

    Private Sub voca_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The block runs only while okvia is 0, so the table fills and the header setup happen on
        ' the first activation only, while the steps after End If run on every activation.
        If okvia = 0 Then

            '
            'These lines load the form for the first time
            '

            Me.Cursor = Cursors.AppStarting
            Me.KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
            ' The synonym and contrary tables are filled before the word table, so the related
            ' tables are already loaded when the word table's rows are added.
            Me.SinonimiTableAdapter.Fill(Me.FrasiDataSet.sinonimi)
            Me.ContrariTableAdapter.Fill(Me.FrasiDataSet.contrari)
            Me.PAROLETableAdapter.Fill(Me.FrasiDataSet.PAROLE)
            Me.GRALabel1.Refresh()
            KryptonHeader1.Values.Heading = "ABACO"
            KryptonHeader1.Values.Description = "NOME"
            Me.cmdSta.ToolTipText = "Stampa la scheda di ABACO"
            '
            '  Visualize significantly similar words
            Dim rsini As Short = SinonimiBindingSource.Count
            '
            '  Visualize significantly distant words
            Dim rcontr As Short = ContrariBindingSource.Count
            '
            ' DataGrids
            If rsini > 0 Then
                Me.SinonimiDataGridView.Visible = True
                Me.TabControl1.Visible = True
            Else
                Me.SinonimiDataGridView.Visible = False
            End If
            '
            If rcontr > 0 Then
                Me.ContrariDataGridView.Visible = True
                Me.TabControl1.Visible = True
            Else
                Me.ContrariDataGridView.Visible = False

            End If
            '
            'Set up Tab Labels texts
            '
            TabControl1.TabPages.Item(0).Text = Format(rsini) & " Significati simili vicini o sinonimi"
            TabControl1.TabPages.Item(1).Text = Format(rcontr) & " Significati lontani o contrari"
            '
            ' Do not show Information pane if no significantly similar words or contrary words
            '
            If rsini = 0 And rcontr = 0 Then
                TabControl1.Visible = False
            End If
            crnRisu.Visible = True
        End If
        ' The cursor reset also undoes the AppStarting cursor that cmdPiu_Click sets before
        ' opening its dialog.
        Me.Cursor = Cursors.Default
        ' After this line okvia is 1, so later activations, including the explicit calls made
        ' after the dialogs close, skip the loading block and only restore cursor, focus and
        ' caret.
        okvia = 1
        txtPa.Focus()
        ' SendKeys goes to the control with focus, which is txtPa after the Focus call above, so
        ' the END key leaves the caret after any text already in the box.
        SendKeys.Send("{PGUP}")
        SendKeys.Send("{END}")
    End Sub

    ''' <summary>
    ''' Does nothing; all loading happens in voca_Activated under the okvia check.
    ''' </summary>
    Private Sub voca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    
    End Sub

    ''' <summary>
    ''' A click empties the box and hides cmdPiu, which appears again only after a non-blank search
    ''' has been run.
    ''' </summary>
    Private Sub txtPa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPa.Click
        '
        ' Clear the search text
        txtPa.Text = ""
        cmdPiu.Visible = False
    End Sub


    ''' <summary>
    ''' Uppercases typed characters and, on Enter, runs the search; every other key passes through
    ''' unchanged apart from the case conversion.
    ''' </summary>
    Private Sub txtPa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPa.KeyPress
        Dim rcontr As Short = ContrariBindingSource.Count
        Dim rsini As Short = SinonimiBindingSource.Count
        ' Codes above 90 are past "Z", so lowercase letters 97 to 122 become uppercase, while
        ' digits, uppercase letters and control keys stay as they are.
        If Asc(e.KeyChar) > 90 Then
            e.KeyChar = UCase(e.KeyChar)
        End If
        ' Enter is code 13; replacing it with a null char keeps the key from reaching the text box
        ' after the handler has taken over.
        If Asc(e.KeyChar) = 13 Then
            e.KeyChar = vbNullChar
            Me.Cursor = Cursors.AppStarting
            '
            ' Verify if words equal to search text exist
            '
            If Not Trim(txtPa.Text) = "" Then
                ' ricerca holds the text as typed, without trimming, and it is compared exactly
                ' with grid cells here and in the word grid's click handler.
                ricerca = txtPa.Text
                KryptonHeader1.Values.Heading = ricerca
                txtPa.Text = ""
                '
                ' Search for the first part of the word
                Dim risult As Short
                ' Len divided by 2 is a Double that is rounded when passed to Left, with halves
                ' going to the even number: "CASA" gives "%CA%", "GATTO" (2.5) gives "%GA%", and a
                ' seven-letter word (3.5) keeps 4 letters.
                Dim stParam As String = "%" & Strings.Left(UCase(ricerca), (Len(ricerca) / 2)) & "%"
                ' A failing query is only reported in a message box; the method goes on with
                ' whatever rows the PAROLE table already holds.
                Try
                    PAROLETableAdapter.Parola(FrasiDataSet.PAROLE, stParam)
                    risult = FrasiDataSet.PAROLE.Count
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
                '
                '  Select the research result
                '
                Dim trovato As Boolean = False
                ' Walks the word grid for a cell exactly equal to the search text; the placeholder
                ' new row is skipped because it holds no data.
                For Each dataRow As DataGridViewRow In PAROLEDataGridView.Rows
                    If dataRow.IsNewRow Then Continue For
                    If dataRow.Cells("DataGridViewTextBoxColumn3").Value = ricerca Then
                        dataRow.DefaultCellStyle.BackColor = Color.Yellow
                        dataRow.DefaultCellStyle.ForeColor = Color.Red
                        ' Makes the matched row current in the binding source, so the controls
                        ' that follow the current record, such as GRALabel1 read below, reflect
                        ' the found word.
                        PAROLEBindingSource.Position = dataRow.Index
                        Me.crnRisu.Visible = True
                        '
                        ' Change column header
                        '
                        Me.DataGridViewTextBoxColumn3.HeaderText = ricerca & " - Risultato della ricerca"
                        trovato = True
                        ' Only the first exact match is highlighted and selected; later duplicates
                        ' keep their normal colours.
                        Exit For
                    End If
                Next
                '
                ' Change Header description
                KryptonHeader1.Values.Description = GRALabel1.Text

                '
                ' Change Krypton Header if searched word is a verb
                '
                If GRALabel1.Text = "VERBO" Then
                    KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
                    KryptonHeader1.Cursor = Cursors.Hand
                    KryptonHeader1.Values.Image = Me.imgVerbiSi.Image
                Else
                    Me.KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
                    KryptonHeader1.Cursor = Cursors.Default
                    KryptonHeader1.Values.Image = Me.imgVerbiNo.Image
                End If
                '
                '  Show a warning if the search is not successful
                '
                If Not trovato Then
                    Me.DataGridViewTextBoxColumn3.HeaderText = ricerca & " - Parola non trovata"
                    MsgBox("Nel dizionario non ho trovato la parola che hai indicato." & vbNewLine & "Fai clic su Approfondisci per eseguire una ricerca più accurata.", MsgBoxStyle.Information, ricerca)
                End If
                '
                ' Visualize significantly similar words
                rsini = SinonimiBindingSource.Count
                '
                ' Visualize significantly distant words
                rcontr = ContrariBindingSource.Count
                '
                ' DataGrids
                If rsini > 0 Then
                    Me.TabControl1.Visible = True
                    Me.SinonimiDataGridView.Visible = True
                Else
                    Me.SinonimiDataGridView.Visible = False
                End If
                '
                If rcontr > 0 Then
                    Me.TabControl1.Visible = True
                    Me.ContrariDataGridView.Visible = True
                Else
                    Me.ContrariDataGridView.Visible = False

                End If
                '
                ' Show cmdpiu button
                cmdPiu.Visible = True
            End If
            Me.Cursor = Cursors.Default
            '
            ' Set Tab Labels texts
            '
            TabControl1.TabPages.Item(0).Text = Format(rsini) & " Significati simili vicini o sinonimi"
            TabControl1.TabPages.Item(1).Text = Format(rcontr) & " Significati lontani o contrari"
            '
            ' Do not show Information pane if no significantly similar words or contrary words
            '
            If rcontr = 0 And rsini = 0 Then
                TabControl1.Visible = False
            End If
        End If
    End Sub


    Private Sub cmdFine_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three tool buttons use the same pattern: hovering shows image and text, and leaving the
    ''' button returns it to image only.
    ''' </summary>
    Private Sub cmdFine_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.MouseEnter
        Me.cmdFine.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
    End Sub

    Private Sub cmdFine_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFine.MouseLeave
        Me.cmdFine.DisplayStyle = ToolStripItemDisplayStyle.Image
    End Sub

    Private Sub cmdPiu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPiu.Click
        ' The AppStarting cursor stays while the modal dialog is open and is put back to Default
        ' by the voca_Activated call that follows.
        Me.Cursor = Cursors.AppStarting
        vocapiù.ShowDialog()
        voca_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdPiu_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPiu.MouseEnter
        Me.cmdPiu.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
    End Sub

    Private Sub cmdPiu_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPiu.MouseLeave
        Me.cmdPiu.DisplayStyle = ToolStripItemDisplayStyle.Image
    End Sub

    ''' <summary>
    ''' Looks up the word shown in SinoLabel1 in the parole table and shows its word, grammar,
    ''' meaning and example, and adds the conjugation when the grammar is VERBO.
    ''' </summary>
    Private Sub SinonimiDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SinonimiDataGridView.CellContentClick

        ' A new connection is opened for each click and closed at the end of the handler; both
        ' readers below share it, and the first one is closed before the second command runs.
        Dim connection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        connection.Open()
        '
        'codice inserito 
        Dim parolaScelta As String = String.Format(Me.SinoLabel1.Text)
        ' OleDb matches the ? placeholder by position, so the parameter name added below is not
        ' used to bind the value.
        Dim selezione As String = "select * from parole where parola = ?"
        Dim command As System.Data.OleDb.OleDbCommand
        command = New System.Data.OleDb.OleDbCommand(selezione, connection)
        command.Parameters.AddWithValue("@parola", parolaScelta)
        Dim reader As System.Data.OleDb.OleDbDataReader
        reader = command.ExecuteReader()
        ' counter records how many parole rows matched; zero selects the "no further information"
        ' message at the end.
        Dim counter As Short
        counter = 0
        Dim informazioni As String = ""
        Dim idParola As Integer
        ' With several matching rows the texts are concatenated, while grammav and idParola keep the
        ' last row's values.
        While reader.Read()
            informazioni = informazioni + reader("parola") + Environment.NewLine + Environment.NewLine
            informazioni = informazioni + "Analisi grammaticale" & Environment.NewLine
            informazioni = informazioni + reader("gra") + Environment.NewLine + Environment.NewLine
            ' grammav is not reset in this handler. With no matching row it keeps its earlier
            ' value, and idParola stays 0.
            grammav = reader("gra")
            idParola = reader("id")
            informazioni = informazioni + "Significato" & Environment.NewLine
            informazioni = informazioni + reader("signi") + Environment.NewLine + Environment.NewLine
            informazioni = informazioni + "Esempio" & Environment.NewLine
            informazioni = informazioni + reader("ese")
            counter += 1
        End While
        reader.Close()
        reader = Nothing
        command = Nothing
        '
        verbi = ""
        ' The verb query runs only when grammav reads VERBO after the loop, and it uses the id of
        ' the last row read.
        If grammav = "VERBO" Then

            ' Str puts a leading space before a positive number, so an id of 12 gives "select *
            ' from verbi where id =  12", which the database reads as an ordinary number.
            Dim selezioneverbo As String = "select * from verbi where id = " & Str(idParola)
            Dim commandverbo As System.Data.OleDb.OleDbCommand
            commandverbo = New System.Data.OleDb.OleDbCommand(selezioneverbo, connection)
            Dim readerverbo As System.Data.OleDb.OleDbDataReader
            readerverbo = commandverbo.ExecuteReader()
            While readerverbo.Read()
                verbi = verbi + "Indicativo presente IO " + readerverbo("ipres") + Environment.NewLine
                verbi = verbi + "Indicativo imperfetto IO " + readerverbo("iimp") + Environment.NewLine
                verbi = verbi + "Indicativo passato remoto IO " + readerverbo("ipasr") + Environment.NewLine
                verbi = verbi + "Indicativo futuro semplice IO " + readerverbo("ifut") + Environment.NewLine
                verbi = verbi + "Congiuntivo presente IO " + readerverbo("cpres") + Environment.NewLine
                verbi = verbi + "Congiuntivo imperfetto IO " + readerverbo("cimp") + Environment.NewLine
                verbi = verbi + "Condizionale presente IO " + readerverbo("copres") + Environment.NewLine
                verbi = verbi + "Participio passato " + readerverbo("partic") + Environment.NewLine + Environment.NewLine
                ' Codes 1 to 4 name the conjugation; any other value adds no conjugation line,
                ' though the blank line after it is still added.
                Select Case readerverbo("coniu")
                    Case 1
                        verbi = verbi & "PRIMA coniugazione" & Environment.NewLine
                    Case 2
                        verbi = verbi & "SECONDA coniugazione" & Environment.NewLine
                    Case 3
                        verbi = verbi & "TERZA coniugazione" & Environment.NewLine
                    Case 4
                        verbi = verbi & "Coniugazione IRREGOLARE" & Environment.NewLine
                End Select
                verbi = verbi & Environment.NewLine
                ' Only codes 1 and 2 add an auxiliary line; other values leave the text as it is.
                Select Case readerverbo("ausili")
                    Case 1
                        verbi = verbi & "Ausiliare AVERE"
                    Case 2
                        verbi = verbi & "Ausiliare ESSERE"
                End Select

            End While
            readerverbo.Close()
            readerverbo = Nothing
            commandverbo = Nothing

        End If
        connection.Close()
        connection = Nothing
        ' The conjugation text goes after three line breaks; for a non-verb verbi is empty, so the
        ' message just ends with those breaks.
        informazioni = informazioni & Environment.NewLine & Environment.NewLine & Environment.NewLine & verbi
        If counter > 0 Then
            MsgBox(informazioni, MsgBoxStyle.Information, "INFORMAZIONI SU " + parolaScelta)
        Else
            MsgBox("Non ci sono altre informazioni.", MsgBoxStyle.Information, "INFORMAZIONI SU " + parolaScelta)
        End If
        ' Focus goes back to the search box so the user can type the next word straight away.
        txtPa.Focus()

    End Sub

    ''' <summary>
    ''' Works like the synonym grid's handler but looks up the word shown in ContraLabel1, with the
    ''' same one-connection, two-reader flow and the same message choice.
    ''' </summary>
    Private Sub ContrariDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ContrariDataGridView.CellContentClick

        Dim connection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        connection.Open()
        '
        'codice inserito 
        Dim parolaScelta As String = String.Format(ContraLabel1.Text)
        Dim selezione As String = "select * from parole where parola = ?"
        Dim command As System.Data.OleDb.OleDbCommand
        command = New System.Data.OleDb.OleDbCommand(selezione, connection)
        command.Parameters.AddWithValue("@parola", parolaScelta)
        Dim reader As System.Data.OleDb.OleDbDataReader
        reader = command.ExecuteReader()
        Dim counter As Short
        counter = 0
        Dim informazioni As String = ""
        Dim idParola As Integer
        While reader.Read()
            informazioni = informazioni + reader("parola") + Environment.NewLine + Environment.NewLine
            informazioni = informazioni + "Analisi grammaticale" & Environment.NewLine
            informazioni = informazioni + reader("gra") + Environment.NewLine + Environment.NewLine
            grammav = reader("gra")
            idParola = reader("id")
            informazioni = informazioni + "Significato" & Environment.NewLine
            informazioni = informazioni + reader("signi") + Environment.NewLine + Environment.NewLine
            informazioni = informazioni + "Esempio" & Environment.NewLine
            informazioni = informazioni + reader("ese")
            counter += 1
        End While
        reader.Close()
        reader = Nothing
        command = Nothing
        '
        verbi = ""
        ' As in the synonym handler, grammav keeps its earlier value when no row matched, so the
        ' verb query depends on the last lookup that found a row.
        If grammav = "VERBO" Then

            Dim selezioneverbo As String = "select * from verbi where id = " & Str(idParola)
            Dim commandverbo As System.Data.OleDb.OleDbCommand
            commandverbo = New System.Data.OleDb.OleDbCommand(selezioneverbo, connection)
            Dim readerverbo As System.Data.OleDb.OleDbDataReader
            readerverbo = commandverbo.ExecuteReader()
            While readerverbo.Read()
                verbi = verbi + "Indicativo presente IO " + readerverbo("ipres") + Environment.NewLine
                verbi = verbi + "Indicativo imperfetto IO " + readerverbo("iimp") + Environment.NewLine
                verbi = verbi + "Indicativo passato remoto IO " + readerverbo("ipasr") + Environment.NewLine
                verbi = verbi + "Indicativo futuro semplice IO " + readerverbo("ifut") + Environment.NewLine
                verbi = verbi + "Congiuntivo presente IO " + readerverbo("cpres") + Environment.NewLine
                verbi = verbi + "Congiuntivo imperfetto IO " + readerverbo("cimp") + Environment.NewLine
                verbi = verbi + "Condizionale presente IO " + readerverbo("copres") + Environment.NewLine
                verbi = verbi + "Participio passato " + readerverbo("partic") + Environment.NewLine + Environment.NewLine
                Select Case readerverbo("coniu")
                    Case 1
                        verbi = verbi & "PRIMA coniugazione" & Environment.NewLine
                    Case 2
                        verbi = verbi & "SECONDA coniugazione" & Environment.NewLine
                    Case 3
                        verbi = verbi & "TERZA coniugazione" & Environment.NewLine
                    Case 4
                        verbi = verbi & "Coniugazione IRREGOLARE" & Environment.NewLine
                End Select
                verbi = verbi & Environment.NewLine
                Select Case readerverbo("ausili")
                    Case 1
                        verbi = verbi & "Ausiliare AVERE"
                    Case 2
                        verbi = verbi & "Ausiliare ESSERE"
                End Select

            End While
            readerverbo.Close()
            readerverbo = Nothing
            commandverbo = Nothing

        End If
        connection.Close()
        connection = Nothing
        informazioni = informazioni & Environment.NewLine & Environment.NewLine & Environment.NewLine & verbi
        If counter > 0 Then
            MsgBox(informazioni, MsgBoxStyle.Information, "INFORMAZIONI SU " + parolaScelta)
        Else
            MsgBox("Non ci sono altre informazioni.", MsgBoxStyle.Information, "INFORMAZIONI SU " + parolaScelta)
        End If
        txtPa.Focus()

    End Sub

    ''' <summary>
    ''' Clicking a word row highlights, in both related grids, the first row equal to the last
    ''' search text, then updates the tab visibility, captions and header for the current word.
    ''' </summary>
    Private Sub PAROLEDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PAROLEDataGridView.CellContentClick
        '
        '  Visualize significantly similar words
        Dim rsini As Short = SinonimiBindingSource.Count
        '
        '  Visualize significantly distant words
        Dim rcontr As Short = ContrariBindingSource.Count
        '
        For Each dataRow As DataGridViewRow In Me.SinonimiDataGridView.Rows
            If dataRow.IsNewRow Then Continue For
            ' The match uses ricerca, the last searched text, and not the clicked word, so rows
            ' are highlighted only when a related word equals the search.
            If dataRow.Cells("DataGridViewTextBoxColumn5").Value = ricerca Then
                dataRow.DefaultCellStyle.BackColor = Color.Yellow
                dataRow.DefaultCellStyle.ForeColor = Color.Red
                ' Moving the synonym binding source changes its current item, which updates
                ' controls that follow it, such as SinoLabel1 used by the synonym grid's click
                ' handler.
                SinonimiBindingSource.Position = dataRow.Index
                Exit For
            End If
        Next
        '
        For Each dataRow As DataGridViewRow In Me.ContrariDataGridView.Rows
            If dataRow.IsNewRow Then Continue For
            If dataRow.Cells("DataGridViewTextBoxColumn2").Value = ricerca Then
                dataRow.DefaultCellStyle.BackColor = Color.Yellow
                dataRow.DefaultCellStyle.ForeColor = Color.Red
                ContrariBindingSource.Position = dataRow.Index
                Exit For
            End If
        Next

        '
        If rsini > 0 Then
            Me.TabControl1.Visible = True
            Me.SinonimiDataGridView.Visible = True
        Else
            Me.SinonimiDataGridView.Visible = False
        End If
        '
        If rcontr > 0 Then
            Me.TabControl1.Visible = True
            Me.ContrariDataGridView.Visible = True
        Else
            Me.ContrariDataGridView.Visible = False

        End If
        '
        ' Do not show Information pane if no significantly similar words or contrary words
        '
        If rsini = 0 And rcontr = 0 Then
            TabControl1.Visible = False
        End If
        '
        ' Change KryptonHeader text
        KryptonHeader1.Values.Heading = PAROLATextBox.Text
        KryptonHeader1.Values.Description = GRALabel1.Text
        Me.cmdSta.ToolTipText = "Stampa la scheda di " & PAROLATextBox.Text
        '
        ' Change Tabs labels
        TabControl1.TabPages.Item(0).Text = Format(rsini) & " Significati simili vicini o sinonimi"
        TabControl1.TabPages.Item(1).Text = Format(rcontr) & " Significati lontani o contrari"
        Me.crnRisu.Visible = True
        txtPa.Focus()

    End Sub

    ''' <summary>
    ''' Runs whenever the word text box's text changes and restyles the header so that a VERBO
    ''' record shows the hand cursor and the verb image, which hint that the header can be clicked.
    ''' </summary>
    Private Sub PAROLATextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PAROLATextBox.TextChanged
        '
        ' Change Krypton Header if searched word is a verb
        '
        If GRALabel1.Text = "VERBO" Then
            KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
            KryptonHeader1.Cursor = Cursors.Hand
            KryptonHeader1.Values.Image = Me.imgVerbiSi.Image
        Else
            KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
            KryptonHeader1.Cursor = Cursors.Default
            KryptonHeader1.Values.Image = Me.imgVerbiNo.Image
        End If
    End Sub

    ''' <summary>
    ''' For VERBO records, loads the conjugation for the id shown in IDLabel1 and shows it; for any
    ''' other grammar the click does nothing.
    ''' </summary>
    Private Sub KryptonHeader1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonHeader1.Click
        verbi = ""
        If GRALabel1.Text = "VERBO" Then


            Dim connection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            connection.Open()
            '
            'codice inserito 
            Dim idParola As Integer
            ' The label text is converted implicitly to Integer, so a label that is empty or not
            ' numeric makes this assignment throw an InvalidCastException.
            idParola = IDLabel1.Text
            ' Str adds a leading space for positive ids, as in the grid handlers, and the database
            ' accepts the extra space.
            Dim selezione As String = "select * from verbi where id = " & Str(idParola)
            Dim command As System.Data.OleDb.OleDbCommand
            command = New System.Data.OleDb.OleDbCommand(selezione, connection)
            Dim reader As System.Data.OleDb.OleDbDataReader
            reader = command.ExecuteReader()
            ' The verbi table is read with its own connection, so the header works without an
            ' earlier grid click; each matching row adds one full block of forms.
            While reader.Read()
                verbi = verbi + "Indicativo presente IO " + reader("ipres") + Environment.NewLine
                verbi = verbi + "Indicativo imperfetto IO " + reader("iimp") + Environment.NewLine
                verbi = verbi + "Indicativo passato remoto IO " + reader("ipasr") + Environment.NewLine
                verbi = verbi + "Indicativo futuro semplice IO " + reader("ifut") + Environment.NewLine
                verbi = verbi + "Congiuntivo presente IO " + reader("cpres") + Environment.NewLine
                verbi = verbi + "Congiuntivo imperfetto IO " + reader("cimp") + Environment.NewLine
                verbi = verbi + "Condizionale presente IO " + reader("copres") + Environment.NewLine
                verbi = verbi + "Participio passato " + reader("partic") + Environment.NewLine + Environment.NewLine
                Select Case reader("coniu")
                    Case 1
                        verbi = verbi & "PRIMA coniugazione" & Environment.NewLine
                    Case 2
                        verbi = verbi & "SECONDA coniugazione" & Environment.NewLine
                    Case 3
                        verbi = verbi & "TERZA coniugazione" & Environment.NewLine
                    Case 4
                        verbi = verbi & "Coniugazione IRREGOLARE" & Environment.NewLine
                End Select
                verbi = verbi & Environment.NewLine
                Select Case reader("ausili")
                    Case 1
                        verbi = verbi & "Ausiliare AVERE"
                    Case 2
                        verbi = verbi & "Ausiliare ESSERE"
                End Select

            End While
            reader.Close()
            reader = Nothing
            command = Nothing
            connection.Close()
            connection = Nothing
            ' txtPa is cleared after every search. In practice the conjugation shows whenever
            ' verbi is non-empty and the box has not been typed into since.
            If Not verbi = "" And (PAROLATextBox.Text = ricerca Or txtPa.Text = "") Then
                MsgBox(verbi, MsgBoxStyle.Information, PAROLATextBox.Text)
            Else
                ' This message also appears when the verbi table has no row for the id, because
                ' verbi is then still empty.
                MsgBox("Non ci sono altre informazioni sulla coniugazione del verbo.", MsgBoxStyle.Information, PAROLATextBox.Text)
            End If
            txtPa.Focus()
        End If

    End Sub

    Private Sub PAROLEBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAROLEBindingNavigator.RefreshItems

    End Sub

    ''' <summary>
    ''' Opens the print dialog for the current record; the tooltip text set elsewhere names the word
    ''' it will print.
    ''' </summary>
    Private Sub cmdSta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSta.Click

        ' On return, voca_Activated runs again and puts the caret back in txtPa.
        Stampavoca.ShowDialog()
        voca_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdSta_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSta.MouseEnter
        Me.cmdSta.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
    End Sub

    Private Sub cmdSta_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSta.MouseLeave
        Me.cmdSta.DisplayStyle = ToolStripItemDisplayStyle.Image
    End Sub

    ''' <summary>
    ''' Moving the mouse over the search box gives it focus, so the user can type without clicking,
    ''' which would clear the box through txtPa_Click.
    ''' </summary>
    Private Sub txtPa_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPa.MouseMove
        txtPa.Focus()
    End Sub


End Class
