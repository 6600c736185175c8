''' <summary>
''' Start menu for the text tools. Each button opens one form modally through its default instance,
''' so this menu waits until that form closes. A later click shows the same instance again unless it
''' has been disposed. Nothing is handed between forms here: testo, voca and the others read and
''' write their shared values through their own default instances and modules, so the order of
''' clicks matters only as far as they do.
''' </summary>
Public Class avvio

    Private Sub cmdTesto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTesto.Click
        testo.ShowDialog()
    End Sub

    Private Sub cmdSor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSor.Click
        testo_sor.ShowDialog()
    End Sub

    Private Sub cmdAcro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcro.Click
        testo_acro.ShowDialog()
    End Sub

    Private Sub cmdComponi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComponi.Click
        testo_componi.ShowDialog()
    End Sub

    Private Sub cmdGioca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGioca.Click
        gioca.ShowDialog()
    End Sub

    Private Sub cmdAcrosta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcrosta.Click
        acrosta.ShowDialog()
    End Sub

    Private Sub cmdTitoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTitoli.Click
        schema_titoli.ShowDialog()
    End Sub

    Private Sub cmdGrafo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrafo.Click
        grafo_esplora.ShowDialog()
    End Sub

    Private Sub cmdVoca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVoca.Click
        voca.ShowDialog()
    End Sub
End Class
