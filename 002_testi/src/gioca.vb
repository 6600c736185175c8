' Runs a word-guessing game over words stored in an Access database, read through OleDb. Loading
' the form fills the hidden list rplParo with every word, sets the starting treasure and draws the
' first word through scegli_parola. That routine picks a random remaining word and loads its clues
' and the synonym and antonym lists. It also adds a length bonus to the treasure and starts the
' timer. Letter picks, the first and last letter buttons, help clicks and passing minutes all
' change tesoro. Each letter action runs the same completion check, which stops the round and
' calls riassumi for the summary.
Imports System.Data.OleDb

Public Class gioca
    ''' <summary>
    ''' Id of the current word, read in scegli_parola and used as the key for the sinonimi and
    ''' contrari queries.
    ''' </summary>
    Dim nupa As Integer
    Dim tesoro As Integer   'la tua fortuna
    ''' <summary>
    ''' Treasure just after the length bonus of the current word, so riassumi can report only the
    ''' points won or lost in this round.
    ''' </summary>
    Dim tesoroIniziale As Integer   'la fortuna della partita
    Dim minuti As Integer   'tempo impiegato
    Dim ore As Integer      'tempo impiegato
    Dim secondi As Integer      'tempo impiegato
    Dim tempo As DateTime
    ''' <summary>
    ''' Seconds since tempo; tempo is moved forward at each full minute, so this stays within the
    ''' current minute.
    ''' </summary>
    Dim diftempo As Long
    ''' <summary>
    ''' Set to 1 on load and raised before every draw, so the first word already shows 2 on cmdNuo.
    ''' </summary>
    Dim conta As Int16
    ''' <summary>
    ''' Letter actions in the current round (list picks, first and last letter buttons), reset on
    ''' each draw and shown in the summary.
    ''' </summary>
    Dim contale As Int16
    ''' <summary>
    ''' Help level from 0 to 4; cmdHlp shows 4 minus this as the helps left.
    ''' </summary>
    Dim aiuto As Int16
    Dim parola As String    'parola da scoprire
    ''' <summary>
    ''' Masked word: asterisks cut to the word length, with found letters written over their
    ''' positions.
    ''' </summary>
    Dim modello As String   'modello che costruisci
    Dim gra As String       'etimologia
    Dim signi As String     'significato
    Dim ese As String       'esempio
    Dim sino As String      'sinonimi
    Dim contra As String    'contrari
    Private Sub gioca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'carica tutte le parole
        rplParo.Items.Clear()
        Dim comando As OleDbCommand
        Dim connessione As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
        connessione.Open()
        comando = New OleDbCommand("select * from parole", connessione)
        Dim nova As OleDbDataReader = comando.ExecuteReader
        Do While nova.Read
            rplParo.Items.Add(nova("parola"))
        Loop
        nova.Close() : nova = Nothing : comando = Nothing
        connessione.Close() : connessione = Nothing
        ' The treasure is set only here, so it carries over from one word to the next.
        tesoro = 1000
        conta = 1
        aiuto = 0
        ' Shows how many words are still available to draw.
        Me.TextExtra = Format(rplParo.Items.Count, "") & " parole"
        scegli_parola()
    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    Private Sub cmdNuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuo.Click
        scegli_parola()
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub cmdHlp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHlp.Click
        ' Each click reveals the next clue in a fixed order: etymology, meaning, synonyms,
        ' antonyms; after the fourth the button is hidden.
        Select Case aiuto
            Case 0
                aiuto = 1
                Me.crnParo.ValuesPrimary.Description = gra
                Me.cmdHlp.Values.ExtraText = Format(4 - aiuto, "")
            Case 1
                aiuto = 2
                crnSigni.Visible = True
                Me.cmdHlp.Values.ExtraText = Format(4 - aiuto, "")

            Case 2
                aiuto = 3
                crnSino.Visible = True
                Me.cmdHlp.Values.ExtraText = Format(4 - aiuto, "")

            Case 3
                aiuto = 4
                crnContra.Visible = True
                cmdHlp.Visible = False

        End Select
        ' Every help costs 150 points whatever its level, so all four cost 600.
        tesoro = tesoro - 150
        crnParo.ValuesSecondary.Heading = "Il tuo tesoro vale " & Format(tesoro, "###,###") & " punti"
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        diftempo = DateDiff(DateInterval.Second, tempo, Now())
        ' A full minute costs 100 points and restarts the count from now; minutes roll into hours
        ' at 60.
        If diftempo >= 60 Then
            minuti = minuti + 1
            tesoro = tesoro - 100
            crnParo.ValuesSecondary.Heading = "Il tuo tesoro vale " & Format(tesoro, "###,###") & " punti"
            If minuti >= 60 Then
                ore = ore + 1
                minuti = 0
            End If
            secondi = 0
            tempo = Now()
        Else
            secondi = diftempo
        End If
        ' Shown as hh:mm:ss; riassumi reads this same text as the time taken.
        Me.crnParo.ValuesSecondary.Description = Format(ore, "00") + ":" + Format(minuti, "00") + ":" + Format(secondi, "00")
    End Sub

    Private Sub cmdIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIni.Click
        ' Writes the first letter of the word over position 1 of the mask; this costs no points
        ' but counts as a try.
        Mid(modello, 1, 1) = Strings.Left(parola, 1)
        Me.etiParo.Text = modello
        Me.cmdIni.Visible = False
        contale += 1
        ' Same end-of-round block as the other letter handlers: stop the timer, hide the letter
        ' controls, show all clues and the button for a new word.
        If modello = parola Then
            Me.Timer1.Enabled = False
            Me.rplLette.Visible = False
            Me.cmdIni.Visible = False
            Me.cmdFina.Visible = False
            Me.cmdNuo.Visible = True

            crnSigni.Visible = True
            crnSino.Visible = True
            crnContra.Visible = True
            cmdHlp.Visible = False

            crnParo.ValuesPrimary.Heading = "Parola di " & Format(parola.Length, "") & " lettere trovata!"

            riassumi()

        End If
    End Sub

    Private Sub cmdFina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFina.Click
        ' Len(parola) is the last position because the mask has the same length as the word.
        Mid(modello, Len(parola), 1) = Strings.Right(parola, 1)
        Me.etiParo.Text = modello
        contale += 1

        If modello = parola Then
            Me.Timer1.Enabled = False
            Me.rplLette.Visible = False
            Me.cmdIni.Visible = False
            Me.cmdFina.Visible = False
            Me.cmdNuo.Visible = True

            crnSigni.Visible = True
            crnSino.Visible = True
            crnContra.Visible = True
            cmdHlp.Visible = False

            crnParo.ValuesPrimary.Heading = "Parola di " & Format(parola.Length, "") & " lettere trovata!"

            riassumi()

        End If
        ' Hidden whether or not the word is now complete, so the last letter can be revealed only
        ' once.
        Me.cmdFina.Visible = False
    End Sub

    Private Sub rplLette_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplLette.SelectedIndexChanged
        Dim lettera As String
        Dim bo As Boolean
        Dim i As Int16
        Dim pos As Int32
        pos = Me.rplLette.SelectedIndex
        ' An index of -1 means no item is selected, and the handler does nothing.
        If pos < 0 Then Exit Sub
        lettera = Me.rplLette.Items(pos)
        contale += 1

        bo = False
        ' Every position is checked, so a repeated letter is filled everywhere at once: for "CASA"
        ' the mask "****" becomes "*A*A" after picking A.
        For i = 1 To Len(parola)
            If Mid(parola, i, 1) = lettera Then
                Mid(modello, i, 1) = lettera
                bo = True
            End If
        Next i
        ' A hit gives 100 points however many times the letter occurs, and a miss costs 250.
        If (bo) Then
            tesoro = tesoro + 100
        Else
            tesoro = tesoro - 250
        End If
        ' The letter is removed so it cannot be picked again in this round.
        Me.rplLette.Items.RemoveAt(pos)

        Me.etiParo.Text = modello
        Me.crnParo.ValuesSecondary.Heading = "Il tuo tesoro vale " & Format(tesoro, "###,###") & " punti"

        'controllo la situazione lettere
        If Mid(modello, 1, 1) = Mid(parola, 1, 1) Then
            Me.cmdIni.Visible = False
        End If
        If Mid(modello, Len(parola), 1) = Mid(parola, Len(parola), 1) Then
            Me.cmdFina.Visible = False
        End If

        If modello = parola Then
            Me.Timer1.Enabled = False
            Me.rplLette.Visible = False
            Me.cmdIni.Visible = False
            Me.cmdFina.Visible = False
            Me.cmdNuo.Visible = True

            crnSigni.Visible = True
            crnSino.Visible = True
            crnContra.Visible = True
            cmdHlp.Visible = False

            crnParo.ValuesPrimary.Heading = "Parola di " & Format(parola.Length, "") & " lettere trovata!"

            riassumi()

        End If
    End Sub
    Public Sub scegli_parola()
        ' With no words left nothing is reset and the previous state stays on screen.
        If rplParo.Items.Count = 0 Then Exit Sub
        Me.Cursor = Cursors.AppStarting
        Randomize()
        aiuto = 0
        conta += 1
        cmdNuo.Values.ExtraText = Format(conta, "")
        cmdHlp.Values.ExtraText = Format(4 - aiuto, "")
        contale = 0

        cmdHlp.Visible = True
        crnSigni.Visible = False
        crnSino.Visible = False
        crnContra.Visible = False

        ' Cut to the word length below, once the word is known.
        modello = "*********************"
        parola = ""
        rplLette.Items.Clear()
        Dim comando, comand1, comand2 As OleDbCommand
        Dim posto As Int32

        Dim alfa As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Dim i As Int16
        For i = 1 To alfa.Length
            rplLette.Items.Add(Mid(alfa, i, 1))
        Next

        Randomize()
        Dim rnd As New Random
        ' Next's upper bound is exclusive, so any index of the remaining list can be drawn.
        posto = rnd.Next(0, rplParo.Items.Count)
        parola = rplParo.Items(posto)

        modello = Strings.Left(modello, parola.Length)
        etiParo.Text = modello
        ' Removing the drawn word means each word comes up at most once per session.
        rplParo.Items.RemoveAt(posto)


        Dim connessione As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
        connessione.Open()
        comando = New OleDbCommand("select * from parole where parola = ?", connessione)
        comando.Parameters.AddWithValue("parola", parola)
        Dim nova As OleDbDataReader = comando.ExecuteReader
        ' If several rows match, the values from the last row are kept.
        Do While nova.Read
            nupa = nova("id")
            gra = nova("gra")
            signi = nova("signi")
            ese = nova("ese")
        Loop
        etiSigni.Text = signi
        nova.Close() : nova = Nothing : comando = Nothing


        comand2 = New OleDbCommand("select * from sinonimi where id = ?", connessione)
        comand2.Parameters.AddWithValue("id", nupa)
        Dim nova2 As OleDbDataReader = comand2.ExecuteReader
        sino = ""
        Do While nova2.Read
            ' Each synonym is followed by the separator, the last one included.
            sino = sino + nova2("sino") + " • "
        Loop
        etiSino.Text = sino
        nova2.Close() : nova2 = Nothing : comand2 = Nothing

        comand1 = New OleDbCommand("select * from contrari where id = ?", connessione)
        comand1.Parameters.AddWithValue("id", nupa)
        Dim nova3 As OleDbDataReader = comand1.ExecuteReader
        contra = ""
        Do While nova3.Read
            contra = contra + nova3("contra") + " • "
        Loop
        etiContra.Text = contra
        nova3.Close() : nova3 = Nothing : comand1 = Nothing
        connessione.Close() : connessione = Nothing

        ' Bonus of 500 per letter, e.g. a 5 letter word adds 2,500; tesoroIniziale is taken after
        ' it, so the bonus is not counted in the round's points.
        tesoro = tesoro + (parola.Length * 500)
        tesoroIniziale = tesoro

        Me.TextExtra = Format(rplParo.Items.Count, "") & " parole"
        crnParo.ValuesPrimary.Heading = "Scopri la parola di " & Format(parola.Length, "") & " lettere"
        crnParo.ValuesSecondary.Heading = "Il tuo tesoro vale " & Format(tesoro, "###,###") & " punti"
        crnParo.ValuesPrimary.Description = ""

        ' Start of the round's clock; the timer measures from here.
        tempo = Now()

        diftempo = 0
        minuti = 0
        ore = 0
        secondi = 0

        ' Letter controls come back and the button for a new word stays hidden until the word is
        ' found.
        cmdIni.Visible = True
        rplLette.Visible = True
        cmdFina.Visible = True
        cmdNuo.Visible = False
        Me.Cursor = Cursors.Default
        Timer1.Enabled = True
    End Sub
    Private Sub riassumi()
        Dim messa As String
        messa = ""
        messa = messa + "Frase di esempio:" + Environment.NewLine
        messa = messa + ese + Environment.NewLine + Environment.NewLine
        messa = messa + "Tempo impiegato: " + crnParo.ValuesSecondary.Description + Environment.NewLine + Environment.NewLine
        ' Change in treasure during the round: hits and penalties since the draw, without the
        ' length bonus.
        messa = messa + "Punti: " + Format(tesoro - tesoroIniziale, "###,###,###") + Environment.NewLine + Environment.NewLine
        messa = messa + "Tentativi (lettere selezionate): " + Format(contale, "")
        ' The word and its etymology form the title of the message box.
        MsgBox(messa, MsgBoxStyle.Information, parola + "   " + gra)

    End Sub

End Class
