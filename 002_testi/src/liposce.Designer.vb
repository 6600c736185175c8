<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class liposce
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
        Me.lstLettere = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lstLettere
        '
        Me.lstLettere.ColumnWidth = 48
        Me.lstLettere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lstLettere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstLettere.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLettere.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.lstLettere.MultiColumn = True
        Me.lstLettere.Name = "lstLettere"
        Me.lstLettere.TabIndex = 0
        '
        'liposce
        '
        Me.ClientSize = New System.Drawing.Size(320, 200)
        Me.Controls.Add(Me.lstLettere)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "liposce"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scegli la lettera proibita"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstLettere As System.Windows.Forms.ListBox
End Class
