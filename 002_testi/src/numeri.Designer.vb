<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class numeri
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(numeri))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdFine = New System.Windows.Forms.Button
        Me.cmdSta = New System.Windows.Forms.Button
        Me.cmdGrafo = New System.Windows.Forms.Button
        Me.etiNome = New System.Windows.Forms.Label
        Me.txtNume = New System.Windows.Forms.RichTextBox
        Me.rplFrasi = New System.Windows.Forms.ComboBox
        Me.rplParole = New System.Windows.Forms.ComboBox
        Me.rplLettere = New System.Windows.Forms.ComboBox
        Me.rplPunteg = New System.Windows.Forms.ComboBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Red
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "I numeri del testo"
        '
        'cmdFine
        '
        Me.cmdFine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFine.Image = CType(resources.GetObject("cmdFine.Image"), System.Drawing.Image)
        Me.cmdFine.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFine.Location = New System.Drawing.Point(718, 530)
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.Size = New System.Drawing.Size(70, 42)
        Me.cmdFine.TabIndex = 14
        Me.cmdFine.Text = "Fine"
        Me.cmdFine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Basta contare")
        Me.cmdFine.UseVisualStyleBackColor = True
        '
        'cmdSta
        '
        Me.cmdSta.AutoSize = True
        Me.cmdSta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSta.Image = CType(resources.GetObject("cmdSta.Image"), System.Drawing.Image)
        Me.cmdSta.Location = New System.Drawing.Point(670, 530)
        Me.cmdSta.Name = "cmdSta"
        Me.cmdSta.Size = New System.Drawing.Size(42, 42)
        Me.cmdSta.TabIndex = 24
        Me.cmdSta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdSta, "Stampi il risultato del conteggio")
        Me.cmdSta.UseVisualStyleBackColor = True
        Me.cmdSta.Visible = False
        '
        'cmdGrafo
        '
        Me.cmdGrafo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdGrafo.Image = CType(resources.GetObject("cmdGrafo.Image"), System.Drawing.Image)
        Me.cmdGrafo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdGrafo.Location = New System.Drawing.Point(670, 458)
        Me.cmdGrafo.Name = "cmdGrafo"
        Me.cmdGrafo.Size = New System.Drawing.Size(118, 30)
        Me.cmdGrafo.TabIndex = 33
        Me.cmdGrafo.Text = "I grafici"
        Me.cmdGrafo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.cmdGrafo, "Vedi / stampa i grafici dei caratteri usati")
        Me.cmdGrafo.UseVisualStyleBackColor = True
        '
        'etiNome
        '
        Me.etiNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.etiNome.Location = New System.Drawing.Point(9, 2)
        Me.etiNome.Name = "etiNome"
        Me.etiNome.Size = New System.Drawing.Size(95, 25)
        Me.etiNome.TabIndex = 25
        Me.etiNome.Text = "Label2"
        Me.etiNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.etiNome.Visible = False
        '
        'txtNume
        '
        Me.txtNume.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNume.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNume.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNume.Location = New System.Drawing.Point(12, 8)
        Me.txtNume.Name = "txtNume"
        Me.txtNume.ReadOnly = True
        Me.txtNume.Size = New System.Drawing.Size(652, 554)
        Me.txtNume.TabIndex = 26
        Me.txtNume.Text = ""
        '
        'rplFrasi
        '
        Me.rplFrasi.FormattingEnabled = True
        Me.rplFrasi.Location = New System.Drawing.Point(692, 32)
        Me.rplFrasi.Name = "rplFrasi"
        Me.rplFrasi.Size = New System.Drawing.Size(96, 21)
        Me.rplFrasi.TabIndex = 28
        Me.rplFrasi.Visible = False
        '
        'rplParole
        '
        Me.rplParole.FormattingEnabled = True
        Me.rplParole.Location = New System.Drawing.Point(521, 8)
        Me.rplParole.Name = "rplParole"
        Me.rplParole.Size = New System.Drawing.Size(127, 21)
        Me.rplParole.TabIndex = 29
        Me.rplParole.Visible = False
        '
        'rplLettere
        '
        Me.rplLettere.FormattingEnabled = True
        Me.rplLettere.Location = New System.Drawing.Point(542, 32)
        Me.rplLettere.Name = "rplLettere"
        Me.rplLettere.Size = New System.Drawing.Size(134, 21)
        Me.rplLettere.TabIndex = 30
        Me.rplLettere.Visible = False
        '
        'rplPunteg
        '
        Me.rplPunteg.FormattingEnabled = True
        Me.rplPunteg.Location = New System.Drawing.Point(654, 5)
        Me.rplPunteg.Name = "rplPunteg"
        Me.rplPunteg.Size = New System.Drawing.Size(134, 21)
        Me.rplPunteg.TabIndex = 31
        Me.rplPunteg.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(743, 505)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "F1 Guida"
        '
        'numeri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdGrafo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rplPunteg)
        Me.Controls.Add(Me.rplLettere)
        Me.Controls.Add(Me.rplParole)
        Me.Controls.Add(Me.rplFrasi)
        Me.Controls.Add(Me.txtNume)
        Me.Controls.Add(Me.etiNome)
        Me.Controls.Add(Me.cmdSta)
        Me.Controls.Add(Me.cmdFine)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "Numeri")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.Name = "numeri"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "I numeri del testo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdFine As System.Windows.Forms.Button
    Friend WithEvents cmdSta As System.Windows.Forms.Button
    Friend WithEvents etiNome As System.Windows.Forms.Label
    Friend WithEvents txtNume As System.Windows.Forms.RichTextBox
    Friend WithEvents rplFrasi As System.Windows.Forms.ComboBox
    Friend WithEvents rplParole As System.Windows.Forms.ComboBox
    Friend WithEvents rplLettere As System.Windows.Forms.ComboBox
    Friend WithEvents rplPunteg As System.Windows.Forms.ComboBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdGrafo As System.Windows.Forms.Button
End Class
