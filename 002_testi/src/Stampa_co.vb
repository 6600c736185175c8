''' <summary>
''' Stamparepo with the text that testo, testo_sor, testo_acro or numeri have just written to the
''' file "Stampa" in the current directory.
''' </summary>
Public Class Stampa_co
    Inherits Stamparepo

    Private Sub Stampa_co_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RichTextBoxPrintCtrl1.LoadFile("Stampa", RichTextBoxStreamType.RichText)
    End Sub
End Class
