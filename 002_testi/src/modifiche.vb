Public Class modifiche

    Private Sub modifiche_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtModi.Rtf = testo.txtText.Rtf
    End Sub

    ''' <summary>
    ''' The edited text goes back to testo, whose TextChanged then counts it as not saved.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        testo.txtText.Rtf = txtModi.Rtf
        Me.Close()
    End Sub
End Class
