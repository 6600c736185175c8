Public Class modifiche

    Private Sub modifiche_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtModi.Rtf = testo.txtText.Rtf
    End Sub

    ''' <summary>
    ''' The edited text goes back to testo, whose TextChanged then counts it as not saved (Mono raises
    ''' it for SelectedRtf, not for Rtf).
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        testo.txtText.SelectAll()
        testo.txtText.SelectedRtf = txtModi.Rtf
        Me.Close()
    End Sub
End Class
