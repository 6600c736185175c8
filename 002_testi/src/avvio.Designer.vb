<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class avvio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdTesto = New System.Windows.Forms.Button()
        Me.cmdSor = New System.Windows.Forms.Button()
        Me.cmdAcro = New System.Windows.Forms.Button()
        Me.cmdComponi = New System.Windows.Forms.Button()
        Me.cmdGioca = New System.Windows.Forms.Button()
        Me.cmdAcrosta = New System.Windows.Forms.Button()
        Me.cmdTitoli = New System.Windows.Forms.Button()
        Me.cmdGrafo = New System.Windows.Forms.Button()
        Me.cmdVoca = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdTesto
        '
        Me.cmdTesto.Location = New System.Drawing.Point(12, 12)
        Me.cmdTesto.Name = "cmdTesto"
        Me.cmdTesto.Size = New System.Drawing.Size(220, 34)
        Me.cmdTesto.TabIndex = 0
        Me.cmdTesto.Text = "Scrivi un testo"
        '
        'cmdSor
        '
        Me.cmdSor.Location = New System.Drawing.Point(12, 52)
        Me.cmdSor.Name = "cmdSor"
        Me.cmdSor.Size = New System.Drawing.Size(220, 34)
        Me.cmdSor.TabIndex = 1
        Me.cmdSor.Text = "Testo a sorpresa"
        '
        'cmdAcro
        '
        Me.cmdAcro.Location = New System.Drawing.Point(12, 92)
        Me.cmdAcro.Name = "cmdAcro"
        Me.cmdAcro.Size = New System.Drawing.Size(220, 34)
        Me.cmdAcro.TabIndex = 2
        Me.cmdAcro.Text = "Testo acrostico"
        '
        'cmdComponi
        '
        Me.cmdComponi.Location = New System.Drawing.Point(12, 132)
        Me.cmdComponi.Name = "cmdComponi"
        Me.cmdComponi.Size = New System.Drawing.Size(220, 34)
        Me.cmdComponi.TabIndex = 3
        Me.cmdComponi.Text = "Componi un testo"
        '
        'cmdGioca
        '
        Me.cmdGioca.Location = New System.Drawing.Point(12, 172)
        Me.cmdGioca.Name = "cmdGioca"
        Me.cmdGioca.Size = New System.Drawing.Size(220, 34)
        Me.cmdGioca.TabIndex = 4
        Me.cmdGioca.Text = "Gioca con le parole"
        '
        'cmdAcrosta
        '
        Me.cmdAcrosta.Location = New System.Drawing.Point(12, 212)
        Me.cmdAcrosta.Name = "cmdAcrosta"
        Me.cmdAcrosta.Size = New System.Drawing.Size(220, 34)
        Me.cmdAcrosta.TabIndex = 5
        Me.cmdAcrosta.Text = "Schema di acrostico"
        '
        'cmdTitoli
        '
        Me.cmdTitoli.Location = New System.Drawing.Point(12, 252)
        Me.cmdTitoli.Name = "cmdTitoli"
        Me.cmdTitoli.Size = New System.Drawing.Size(220, 34)
        Me.cmdTitoli.TabIndex = 6
        Me.cmdTitoli.Text = "Schema di titoli"
        '
        'cmdGrafo
        '
        Me.cmdGrafo.Location = New System.Drawing.Point(12, 292)
        Me.cmdGrafo.Name = "cmdGrafo"
        Me.cmdGrafo.Size = New System.Drawing.Size(220, 34)
        Me.cmdGrafo.TabIndex = 7
        Me.cmdGrafo.Text = "I numeri del dizionario"
        '
        'cmdVoca
        '
        Me.cmdVoca.Location = New System.Drawing.Point(12, 332)
        Me.cmdVoca.Name = "cmdVoca"
        Me.cmdVoca.Size = New System.Drawing.Size(220, 34)
        Me.cmdVoca.TabIndex = 8
        Me.cmdVoca.Text = "Il dizionario"
        '
        'avvio
        '
        Me.ClientSize = New System.Drawing.Size(244, 372)
        Me.Controls.Add(Me.cmdTesto)
        Me.Controls.Add(Me.cmdSor)
        Me.Controls.Add(Me.cmdAcro)
        Me.Controls.Add(Me.cmdComponi)
        Me.Controls.Add(Me.cmdGioca)
        Me.Controls.Add(Me.cmdAcrosta)
        Me.Controls.Add(Me.cmdTitoli)
        Me.Controls.Add(Me.cmdGrafo)
        Me.Controls.Add(Me.cmdVoca)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "avvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Testi"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdTesto As System.Windows.Forms.Button
    Friend WithEvents cmdSor As System.Windows.Forms.Button
    Friend WithEvents cmdAcro As System.Windows.Forms.Button
    Friend WithEvents cmdComponi As System.Windows.Forms.Button
    Friend WithEvents cmdGioca As System.Windows.Forms.Button
    Friend WithEvents cmdAcrosta As System.Windows.Forms.Button
    Friend WithEvents cmdTitoli As System.Windows.Forms.Button
    Friend WithEvents cmdGrafo As System.Windows.Forms.Button
    Friend WithEvents cmdVoca As System.Windows.Forms.Button
End Class
