Public Class liposce

    ''' <summary>
    ''' The letter clicked becomes the forbidden one: testo refuses it in txtText_KeyPress and shows
    ''' it in etiProi, where a click cancels it.
    ''' </summary>
    Private Sub lstLettere_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstLettere.Click
        If lstLettere.SelectedIndex < 0 Then Exit Sub
        lettera = lstLettere.Text
        testo.etiProi.Text = lettera & LCase(lettera)
        testo.etiProi.Visible = True
        testo.cmdProi.Visible = False
        Me.Close()
    End Sub
End Class
