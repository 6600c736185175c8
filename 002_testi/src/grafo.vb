Public Class grafo

    ''' <summary>
    ''' Charts what numeri or numeri_componi have just counted: the letters in car(0..25) and the
    ''' punctuation counters. Nothing is reset here and the database is not read.
    ''' </summary>
    Private Sub grafo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim segni() As String = {",", ";", ":", ".", "?", "!", "'", "altro"}
        Dim conta() As Short = {virgola, puntovirgola, duepunti, punto, domanda, esclama, apo, altro}
        Chart1.Series("Series1").Points.Clear()
        Chart2.Series("Series1").Points.Clear()
        For cz = 0 To 25
            Chart1.Series("Series1").Points.AddXY(Chr(cz + 65), car(cz))
        Next
        For cz = 0 To 7
            Chart2.Series("Series1").Points.AddXY(segni(cz), conta(cz))
        Next
    End Sub

    Private Sub Chart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chart1.Click, Chart2.Click
        ' False prints at once, with no print dialog.
        sender.Printing.Print(False)
    End Sub
End Class
