<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modifiche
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
        Me.txtModi = New System.Windows.Forms.RichTextBox()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtModi
        '
        Me.txtModi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtModi.Name = "txtModi"
        Me.txtModi.TabIndex = 0
        '
        'cmdOk
        '
        Me.cmdOk.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(794, 40)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "OK"
        '
        'modifiche
        '
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.Controls.Add(Me.txtModi)
        Me.Controls.Add(Me.cmdOk)
        Me.Name = "modifiche"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modifica il testo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtModi As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
End Class
