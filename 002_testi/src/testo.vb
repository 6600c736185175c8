''' <summary>
''' A rich-text editing form: the user writes in txtText, formats it, saves and loads .rtf or .txt
''' files, and opens other forms through buttons. The salva flag records whether the on-screen text
''' has changed since it was loaded, saved or cleared. TextChanged sets salva and shows or hides
''' buttons according to the text length; opening a file, saving and starting anew each reset salva
''' and redo that layout. Closing, starting anew and opening all offer to save first when salva is
''' True. The shared variables lettera, miotesto, nfile and quale_testo are set here just before the
''' matching form is shown with ShowDialog.
''' </summary>
Public Class testo
    Dim stringToPrint As String
    ''' <summary>
    ''' True once the text holds something not yet saved; False after Load, after a save, after
    ''' opening a file, after starting anew, or when the text becomes empty.
    ''' </summary>
    Public salva As Boolean
    ''' <summary>
    ''' Bare file name with no folder, taken from the last file opened or saved; an empty value
    ''' makes the save dialogs suggest "Nuovo testo".
    ''' </summary>
    Public nome As String
    ''' <summary>
    ''' This runs every time the form regains focus, including after each ShowDialog started from a
    ''' handler below returns. That is why the AppStarting cursor those handlers set is reset here.
    ''' mypath is re-read from the program folder each time, so the help file path stays there.
    ''' </summary>
    Private Sub testo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Cursor = Cursors.Default
        proibita = True
        mypath = Application.StartupPath
        HelpProvider1.HelpNamespace = mypath + "\i_testi.chm"
        txtText.Focus()
    End Sub

    Private Sub testo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        salva = False
        Me.Cursor = Cursors.AppStarting
        cmdColo.Visible = True
        cmdCara.Visible = True
        ' cmdModi and cmdConta start hidden; TextChanged and KeyPress show them once there is
        ' text, or a sentence-ending mark.
        cmdModi.Visible = False
        cmdConta.Visible = False
        cmdVoca.Visible = True
        nome = ""
        ' With lettera empty, KeyPress blocks no letter until it is set again.
        lettera = ""
        txtText.SelectionAlignment = HorizontalAlignment.Left
        etiNome.Text = nome
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A Cancel answer, or a save dialog cancelled after Yes, keeps the form open and the text
    ''' untouched. Any other answer ends in Me.Close().
    ''' </summary>
    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        If salva = True Then
            Dim msg As Integer
            msg = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di chiudere il programma?", (MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore), "SALVA")
            If msg = vbCancel Then
                txtText.Focus()
                Exit Sub
            ElseIf msg = vbYes Then
                Dim SaveFileDialog1 As New SaveFileDialog
                SaveFileDialog1.Filter = "Testi |*.rtf"
                SaveFileDialog1.Title = "Salva il testo"
                SaveFileDialog1.InitialDirectory = mypath
                If nome = "" Then
                    SaveFileDialog1.FileName = "Nuovo testo"
                Else
                    SaveFileDialog1.FileName = nome
                End If
                If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName <> "" Then
                    ' The one-argument SaveFile overload writes Rich Text Format, the same as
                    ' cmdSalva's explicit RichText.
                    txtText.SaveFile(SaveFileDialog1.FileName)
                Else
                    Exit Sub
                End If
                SaveFileDialog1 = Nothing
            End If
        End If
        Me.Close()
    End Sub


    Private Sub cmdVoca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoca.Click
        Me.Cursor = Cursors.AppStarting
        voca.ShowDialog()
    End Sub

    Private Sub txtText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtText.KeyPress
        If lettera <> "" Then
            ' The comparison covers the stored letter and its lowercase form, so a stored "A"
            ' blocks both "A" and "a".
            If e.KeyChar = lettera Or e.KeyChar = LCase(lettera) Then
                MsgBox("ATTENZIONE: non puoi usare la lettera " & e.KeyChar, (MsgBoxStyle.Critical), "LETTERA PROIBITA")
                e.KeyChar = ""
            End If
        End If
        ' Typing a sentence end shows cmdConta at once, while TextChanged only checks for these
        ' marks on its first pass.
        If e.KeyChar = "." Or e.KeyChar = "!" Or e.KeyChar = "?" Then
            cmdConta.Visible = True
        End If
    End Sub


    Private Sub txtText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
        If txtText.TextLength > 1 Then
            ' After the first change that sets salva, later keystrokes return here, so the layout
            ' below runs only once per unsaved session. Typing "Ciao": "C" takes the length-1
            ' branch and sets salva, then "i", "a" and "o" exit here.
            If salva = True Then
                Exit Sub
            End If
            cmdApri.Visible = True
            cmdTito.Visible = False
            cmdSalva.Visible = True
            cmdNuo.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            cmdProi.Visible = False
            salva = True
        ElseIf txtText.TextLength = 1 Then
            cmdApri.Visible = True
            cmdTito.Visible = False
            cmdSalva.Visible = True
            cmdNuo.Visible = True
            cmdSta.Visible = True
            cmdModi.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            cmdProi.Visible = False
            salva = True
        ElseIf txtText.TextLength = 0 Then
            cmdApri.Visible = True
            cmdSalva.Visible = False
            cmdTito.Visible = True
            cmdNuo.Visible = True
            cmdSta.Visible = False
            cmdModi.Visible = False
            cmdConta.Visible = False
            cmdProi.Visible = True
            salva = False
        End If
    End Sub
    Private Sub cmdNuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuo.Click
        If salva = True Then
            Dim msg As Integer
            msg = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di iniziare a comporne uno nuovo?", (MsgBoxStyle.Question + MsgBoxStyle.YesNo), "SALVA")
            If msg = vbYes Then
                Dim SaveFileDialog1 As New SaveFileDialog
                SaveFileDialog1.Filter = "Testi |*.rtf"
                SaveFileDialog1.Title = "Salva il testo"
                SaveFileDialog1.InitialDirectory = mypath
                If nome = "" Then
                    SaveFileDialog1.FileName = "Nuovo testo"
                Else
                    SaveFileDialog1.FileName = nome
                End If
                If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName <> "" Then
                    ' RichNoOleObjs writes RTF with spaces in place of any OLE objects, unlike the
                    ' plain SaveFile calls in cmdFine and cmdApri.
                    txtText.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichNoOleObjs)
                Else
                    ' Cancelling the save dialog abandons the new text entirely, and the current
                    ' text stays on screen.
                    Exit Sub
                End If
                SaveFileDialog1 = Nothing
            End If
        End If
        cmdApri.Visible = True
        cmdTito.Visible = True
        cmdSalva.Visible = False
        cmdSta.Visible = False
        cmdConta.Visible = False
        cmdModi.Visible = False
        etiProi.Visible = False
        cmdProi.Visible = True
        ' Clear fires TextChanged with length 0, which already hides most buttons and sets salva
        ' False; the lines around it repeat that state explicitly.
        txtText.Clear()
        txtText.SelectionAlignment = HorizontalAlignment.Left
        ' The new text starts with the font and colour last chosen in FontDialog1 through cmdCara.
        txtText.SelectionFont = FontDialog1.Font
        txtText.SelectionColor = FontDialog1.Color
        salva = False
        nome = ""
        lettera = ""
        etiNome.Text = nome
        txtText.Focus()
    End Sub

    Private Sub cmdApri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApri.Click

        If salva = True Then
            Dim msg As Integer
            msg = MsgBox("Vuoi salvare il testo che hai sullo schermo prima di caricarne uno già salvato?", (MsgBoxStyle.Question + MsgBoxStyle.YesNo), "SALVA")
            If msg = vbYes Then
                Dim SaveFileDialog1 As New SaveFileDialog
                SaveFileDialog1.Filter = "Testi |*.rtf"
                SaveFileDialog1.Title = "Salva il testo"
                SaveFileDialog1.InitialDirectory = mypath
                If nome = "" Then
                    SaveFileDialog1.FileName = "Nuovo testo"
                Else
                    SaveFileDialog1.FileName = nome
                End If
                If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName <> "" Then
                    txtText.SaveFile(SaveFileDialog1.FileName)
                Else
                    Exit Sub
                End If
                SaveFileDialog1 = Nothing
            End If
        End If
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Filter = "Testi |*.rtf|Testi (txt)|*.txt"
        OpenFileDialog1.Title = "Scegli un testo"
        OpenFileDialog1.InitialDirectory = mypath
        ' Cancelling the open dialog leaves the current text untouched, even after it was saved
        ' just above.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtText.Clear()
            etiNome.Text = ""
            Dim estensione As String
            Dim Slash As String
            Dim LenFn As Short
            Dim Ntxt As Integer
            Dim LenNm As Short
            ' The stream type depends only on the last three characters. Anything not ending in
            ' "rtf", ".txt" included, loads as plain text.
            estensione = Strings.Right(OpenFileDialog1.FileName, 3)
            Select Case estensione
                Case "rtf"
                    txtText.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
                Case Else
                    txtText.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
            End Select
            LenNm = Len(OpenFileDialog1.FileName)
            LenFn = 0
            ' This scans back from the end for the last path separator. cz ends on its position, or 0
            ' if there is none, and LenFn is the length of the part after it. Example:
            ' "C:\a\b.rtf" has length 10 and its last "\" at 5, so LenFn = 5 and nome = "b.rtf".
            Slash = IO.Path.DirectorySeparatorChar
            cz = LenNm
            Do While cz >= 1
                If Mid(OpenFileDialog1.FileName, cz, 1) = Slash Then
                    Exit Do
                End If
                cz = cz - 1
            Loop
            LenFn = LenNm - cz
            nome = Strings.Right(OpenFileDialog1.FileName, LenFn)
            ' A name such as "nota.txt" becomes "nota.rtf", so a later save suggests an RTF name.
            ' "txtfile.rtf" contains "txt" but no ".txt", so Replace leaves it unchanged.
            Ntxt = InStr(nome, "txt")
            If Ntxt > 0 Then
                nome = Replace(nome, ".txt", ".rtf")
            End If
            etiNome.Text = nome
            ' This must come after LoadFile. Clear and LoadFile each fire TextChanged, and loading
            ' any text longer than one character sets salva True there.
            salva = False
            cmdApri.Visible = True
            cmdNuo.Visible = True
            cmdSalva.Visible = True
            cmdSta.Visible = True
            If InStr(txtText.Text, ".") > 0 Or InStr(txtText.Text, "!") > 0 Or InStr(txtText.Text, "?") > 0 Then
                cmdConta.Visible = True
            End If
            cmdModi.Visible = True
            etiProi.Visible = False
            cmdProi.Visible = False
            cmdTito.Visible = False
            txtText.Focus()
        End If
        OpenFileDialog1 = Nothing
        txtText.Focus()
    End Sub
    Private Sub cmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalva.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Testi |*.rtf"
        SaveFileDialog1.Title = "Salva il testo"
        SaveFileDialog1.InitialDirectory = mypath
        If nome = "" Then
            SaveFileDialog1.FileName = "Nuovo testo"
        Else
            SaveFileDialog1.FileName = nome
        End If
        If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName <> "" Then
            txtText.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
            Dim LenNm As Short
            Dim Slash As String
            Dim LenFn As Short
            LenNm = Len(SaveFileDialog1.FileName)
            LenFn = 0
            Slash = IO.Path.DirectorySeparatorChar
            ' This is the same backward scan for the last separator as in cmdApri. Saving
            ' "C:\t\x.rtf" leaves nome = "x.rtf".
            cz = LenNm
            Do While cz >= 1
                If Mid(SaveFileDialog1.FileName, cz, 1) = Slash Then
                    Exit Do
                End If
                cz = cz - 1
            Loop
            LenFn = LenNm - cz
            nome = Strings.Right(SaveFileDialog1.FileName, LenFn)
            ' Clearing salva is what lets cmdModi open modifiche, and it makes the next keystroke
            ' run TextChanged's full layout again.
            salva = False
            cmdConta.Visible = True
            cmdModi.Visible = True
        End If
        SaveFileDialog1 = Nothing
        ' This also runs after a cancelled dialog, where it simply shows the unchanged nome again.
        etiNome.Text = nome
        txtText.Focus()
    End Sub
 

    Public Sub New()
        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
    End Sub
    Private Sub cmdCara_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCara.Click
        ' The dialog opens with the current selection's font and colour, so confirming without
        ' changes keeps them.
        FontDialog1.Font = txtText.SelectionFont
        FontDialog1.Color = txtText.SelectionColor
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            txtText.SelectionFont = FontDialog1.Font
            txtText.SelectionColor = FontDialog1.Color
        End If
        txtText.Focus()
    End Sub

    Private Sub cmdColo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColo.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            ' The colour applies to the selected text, or to text typed next at the caret when
            ' nothing is selected.
            txtText.SelectionColor = ColorDialog1.Color
        End If
        txtText.Focus()
    End Sub


    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        Dim tempfile As String
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.InitialDirectory = mypath
        ' The dialog is never shown. It only supplies the name "Stampa", so tempfile is a bare
        ' relative name and SaveFile resolves it against the process's current directory.
        ' InitialDirectory plays no part here.
        SaveFileDialog1.CheckFileExists = False
        SaveFileDialog1.FileName = "Stampa"
        tempfile = SaveFileDialog1.FileName
        txtText.SaveFile(tempfile, RichTextBoxStreamType.RichNoOleObjs)
        SaveFileDialog1 = Nothing
    
        ' The file has been written before Stampa_co is shown.
        Stampa_co.ShowDialog()
    End Sub

    Private Sub cmdProi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProi.Click
        Me.Cursor = Cursors.AppStarting
        ' proibita is set and lettera cleared before liposce opens, so no earlier letter stays
        ' blocked.
        proibita = True
        lettera = ""
        liposce.ShowDialog()
    End Sub


    Private Sub etiProi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etiProi.Click
        Dim msg As Integer
        ' The title shows the letter followed by its lowercase form, for example "LETTERA PROIBITA
        ' Aa".
        msg = MsgBox("Desideri veramente continuare la composizione del testo senza tener conto della lettera proibita?", (MsgBoxStyle.Question + MsgBoxStyle.YesNo), "LETTERA PROIBITA " & lettera & LCase(lettera))
        If msg = vbYes Then
            lettera = ""
            etiProi.Visible = False
            ' This mirrors TextChanged, which shows cmdProi only while the text is empty.
            If txtText.Text = "" Then
                cmdProi.Visible = True
            Else
                cmdProi.Visible = False
            End If
        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Alignment applies to every paragraph touched by the selection, or to the caret's
        ' paragraph. Button2 and Button3 do the same for centre and right.
        txtText.SelectionAlignment = HorizontalAlignment.Left
        txtText.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtText.SelectionAlignment = HorizontalAlignment.Center
        txtText.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        txtText.SelectionAlignment = HorizontalAlignment.Right
        txtText.Focus()
    End Sub

    Private Sub cmdModi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdModi.Click
        ' Only saved or freshly loaded text, where salva is False, may be passed on to modifiche.
        If salva = True Then
            MsgBox("Occorre salvare il testo prima di modificarlo.", (MsgBoxStyle.Information), "SALVA IL TESTO")
            txtText.Focus()
        Else
            Me.Cursor = Cursors.AppStarting
            modifiche.ShowDialog()
        End If
    End Sub

    Private Sub cmdConta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConta.Click
        Me.Cursor = Cursors.AppStarting
        ' The current text and the shown file name are copied into shared variables before numeri
        ' opens, so they match the screen at this moment.
        miotesto = txtText.Text
        nfile = etiNome.Text
        numeri.ShowDialog()
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub cmdTito_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTito.Click
        Me.Cursor = Cursors.AppStarting
        ' quale_testo is set to 1 just before titoli is shown.
        quale_testo = 1
        titoli.ShowDialog()
    End Sub
End Class
