' Counts the words in the parole table of frasi.mdb by grammatical category and by first letter,
' then shows the two tallies as bar charts. The counts go into gram (four categories) and car (26
' letters), which are reset at each load and filled in one pass over the reader. The two charts
' are then built from them, each with custom X labels and its tallest bar tinted. The word total
' comes from summing car. Clicking a chart prints it.
Imports System.Data.OleDb
Public Class grafo_esplora

    Private Sub grafo_esplora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim colonne As Integer
        Dim comando As OleDbCommand
        Dim db As OleDbConnection
        Dim tabella As OleDbDataReader

        Dim f As Single
        Dim f1 As Single
        Dim tipo As String
        Dim inizio As String

        ' The order must match gram: categorie(cz) labels the bar of gram(cz).
        Dim categorie(3) As String
        Dim pt As Dundas.Charting.WinControl.DataPoint

        categorie(0) = "AGGETTIVO"
        categorie(1) = "AVVERBIO"
        categorie(2) = "NOME"
        categorie(3) = "VERBO"

        ' f1 and f are the offsets of each custom label's span: label cz runs from cz+0.5 to
        ' cz+1.5, so it is centred on cz+1, where the cz-th AddY point sits. For example, with
        ' cz=2 the label "C" spans 2.5 to 3.5.
        f = 1.5
        f1 = 0.5
        colonne = 0
        Dim totaleParole As Integer


        Cursor = Cursors.AppStarting

        ' The counters are cleared before counting, so each load starts from zero.
        For cz = 0 To 3 'svuota il magazzino
            gram(cz) = 0
        Next
        For cz = 0 To 25 'svuota il magazzino
            car(cz) = 0
        Next

        db = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\frasi.mdb;Jet OLEDB:Database Password=<password>") 'imposto connessione al DB
        db.Open() ' apro 
        comando = New OleDbCommand("select * from parole", db)

        tabella = comando.ExecuteReader 'costruisco insieme di record
        Do While tabella.Read
            'carico array lettere iniziali
            tipo = CStr(tabella.Item("gra"))
            ' Any category not among the four is left out of gram, but its word is still counted
            ' in car below.
            Select Case tipo
                Case "AGGETTIVO" : gram(0) = gram(0) + 1
                Case "AVVERBIO" : gram(1) = gram(1) + 1
                Case "NOME" : gram(2) = gram(2) + 1
                Case "VERBO" : gram(3) = gram(3) + 1
            End Select
            inizio = Strings.Left(CStr(tabella.Item("parola")), 1)
            ' The index assumes the word starts with an uppercase A–Z letter: "C" gives 67-65=2.
            car(Asc(inizio) - 65) = car(Asc(inizio) - 65) + 1
        Loop

        tabella.Close()
        tabella = Nothing
        comando = Nothing

        'ora faccio i grafici
        Chart1.Titles.Item(0).Text = "LETTERE INIZIALI"
        Chart2.Titles.Item(0).Text = "ANALISI GRAMMATICALE"
        'abbellimenti
        Chart1.Titles.Item(0).Font = New Font("Arial", 14, FontStyle.Bold)
        Chart2.Titles.Item(0).Font = New Font("Arial", 14, FontStyle.Bold)
        Chart1.Titles.Item(0).Color = Color.Blue
        Chart2.Titles.Item(0).Color = Color.ForestGreen

        '1° chart
        Chart1.Series("Series1").Points.Clear() 'punti
        'serie label (lettere iniziali)
        For cz = 0 To 25
            ' Add returns the index of the new label, which the next line uses to set that label's
            ' grid tick.
            colonne = Chart1.ChartAreas("Default").AxisX.CustomLabels.Add(f1 + cz, f + cz, Chr(cz + 65))
            Chart1.ChartAreas("Default").AxisX.CustomLabels(colonne).GridTick = Dundas.Charting.WinControl.GridTick.All
        Next
        'array lettere iniziali
        For cz = 0 To 25
            Chart1.Series("Series1").Points.AddY(car(cz))
        Next
        'con sfumatura
        pt = Chart1.Series("Series1").Points.FindMaxValue
        pt.Color = Color.FromArgb(255, 128, 128)

        '2° chart
        Chart2.Series("Series1").Points.Clear() 'punti

        'aggiunge label (analisi grammaticale)
        For cz = 0 To 3
            colonne = Chart2.ChartAreas("Default").AxisX.CustomLabels.Add(f1 + cz, f + cz, categorie(cz))
            Chart2.ChartAreas("Default").AxisX.CustomLabels(colonne).GridTick = Dundas.Charting.WinControl.GridTick.All
        Next

        'array grammaticale
        For cz = 0 To 3
            Chart2.Series("Series1").Points.AddY(gram(cz))
        Next
        'con sfumatura
        pt = Chart2.Series("Series1").Points.FindMaxValue
        pt.Color = Color.FromArgb(255, 128, 128)

        'chiudo connessione db
        db.Close()
        db = Nothing

        'inserisce il numero parole 
        totaleParole = 0
        ' The total is summed from the letter counts, not from gram, so words of any category are
        ' included.
        For cz = 0 To 25
            totaleParole = totaleParole + car(cz)
        Next
        ' The "##,###" format adds a thousands separator, so 1234 is shown as "1,234".
        etiNuparo.Values.ExtraText = Format$(totaleParole, "##,###")


        Cursor = Cursors.Default
    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()


    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Chart1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.Click
        ' False prints the chart directly, without showing a print dialog first.
        Chart1.Printing.Print(False)

    End Sub

    Private Sub Chart2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart2.Click
        Chart2.Printing.Print(False)
    End Sub

    Private Sub cmdFine_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Close()
    End Sub
End Class
