''' <summary>
''' Stamparepo with the card of the word that voca shows.
''' </summary>
Public Class Stampavoca
    Inherits Stamparepo

    Private Sub Stampavoca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' No current row after a search that found nothing: the card stays empty.
        If voca.PAROLEBindingSource.Current Is Nothing Then Exit Sub
        ' Current is a DataRowView over the typed table, and its Row is cast to PAROLERow to read
        ' the columns by name. Reading PAROLA, GRA, SIGNI or ESE throws StrongTypingException if
        ' that column holds DBNull in this row.
        Dim parola As frasiDataSet.PAROLERow = CType(voca.PAROLEBindingSource.Current, DataRowView).Row
        Dim scheda As String = parola.PAROLA & Environment.NewLine & Environment.NewLine
        scheda = scheda & "Analisi grammaticale" & Environment.NewLine & parola.GRA & Environment.NewLine & Environment.NewLine
        scheda = scheda & "Significato" & Environment.NewLine & parola.SIGNI & Environment.NewLine & Environment.NewLine
        scheda = scheda & "Esempio" & Environment.NewLine & parola.ESE & Environment.NewLine & Environment.NewLine
        scheda = scheda & "Significati simili vicini o sinonimi" & Environment.NewLine
        ' GetsinonimiRows follows the dataset relation to the sinonimi rows already loaded in this
        ' dataset. With none, the heading is printed with nothing under it.
        For Each riga As frasiDataSet.sinonimiRow In parola.GetsinonimiRows()
            scheda = scheda & riga.sino & Environment.NewLine
        Next
        scheda = scheda & Environment.NewLine & "Significati lontani o contrari" & Environment.NewLine
        For Each riga As frasiDataSet.contrariRow In parola.GetcontrariRows()
            scheda = scheda & riga.contra & Environment.NewLine
        Next
        ' Set as plain Text, not Rtf, so no database value is parsed as RTF markup.
        RichTextBoxPrintCtrl1.Text = scheda
    End Sub
End Class
