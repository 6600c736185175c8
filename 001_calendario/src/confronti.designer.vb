<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class confronti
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
    'Può essere modificata nella Finestra di progettazione.  
    'Non modificarla nella finestra dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(confronti))
        Me.crnScegli = New System.Windows.Forms.GroupBox
        Me.cmdOk = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpFine = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpDa = New System.Windows.Forms.DateTimePicker
        Me.crnInter = New System.Windows.Forms.GroupBox
        Me.etiBise = New System.Windows.Forms.Label
        Me.etiDaA = New System.Windows.Forms.Label
        Me.crnDura = New System.Windows.Forms.GroupBox
        Me.etiDura = New System.Windows.Forms.Label
        Me.crnMisura = New System.Windows.Forms.GroupBox
        Me.etiMisura = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.etiTempo = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdFine = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnPrint = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.cmdNuo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.crnScegli.SuspendLayout()
        Me.crnInter.SuspendLayout()
        Me.crnDura.SuspendLayout()
        Me.crnMisura.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'crnScegli
        '
        Me.crnScegli.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.crnScegli.Controls.Add(Me.cmdOk)
        Me.crnScegli.Controls.Add(Me.Label4)
        Me.crnScegli.Controls.Add(Me.Label3)
        Me.crnScegli.Controls.Add(Me.dtpFine)
        Me.crnScegli.Controls.Add(Me.Label2)
        Me.crnScegli.Controls.Add(Me.dtpDa)
        Me.crnScegli.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crnScegli.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.crnScegli.Location = New System.Drawing.Point(572, 241)
        Me.crnScegli.Name = "crnScegli"
        Me.crnScegli.Size = New System.Drawing.Size(216, 267)
        Me.crnScegli.TabIndex = 8
        Me.crnScegli.TabStop = False
        Me.crnScegli.Text = "Scegli le date"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.ButtonStyle = CType(8, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOk.Location = New System.Drawing.Point(63, 224)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.cmdOk.Size = New System.Drawing.Size(104, 31)
        Me.cmdOk.TabIndex = 30
        Me.cmdOk.Text = "Ok"
        Me.ToolTip1.SetToolTip(Me.cmdOk, "Calcola l'intervallo di tempo")
        Me.cmdOk.Values.ExtraText = "calcola"
        Me.cmdOk.Values.Image = CType(resources.GetObject("cmdOk.Values.Image"), System.Drawing.Image)
        Me.cmdOk.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.cmdOk.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.cmdOk.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.cmdOk.Values.Text = "Ok"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 56)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "ATTENZIONE: la prima data deve indicare l'inizio del periodo di tempo che si desi" & _
            "dera misurare"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "... e quella finale"
        '
        'dtpFine
        '
        Me.dtpFine.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFine.Location = New System.Drawing.Point(6, 120)
        Me.dtpFine.Name = "dtpFine"
        Me.dtpFine.Size = New System.Drawing.Size(202, 26)
        Me.dtpFine.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Indica la data di inizio del periodo ..."
        '
        'dtpDa
        '
        Me.dtpDa.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDa.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDa.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDa.Location = New System.Drawing.Point(6, 53)
        Me.dtpDa.Name = "dtpDa"
        Me.dtpDa.Size = New System.Drawing.Size(202, 26)
        Me.dtpDa.TabIndex = 0
        '
        'crnInter
        '
        Me.crnInter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.crnInter.Controls.Add(Me.etiBise)
        Me.crnInter.Controls.Add(Me.etiDaA)
        Me.crnInter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crnInter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.crnInter.Location = New System.Drawing.Point(13, 77)
        Me.crnInter.Name = "crnInter"
        Me.crnInter.Size = New System.Drawing.Size(775, 158)
        Me.crnInter.TabIndex = 10
        Me.crnInter.TabStop = False
        Me.crnInter.Text = "Intervallo di tempo"
        Me.crnInter.Visible = False
        '
        'etiBise
        '
        Me.etiBise.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiBise.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiBise.ForeColor = System.Drawing.Color.White
        Me.etiBise.Location = New System.Drawing.Point(6, 89)
        Me.etiBise.Name = "etiBise"
        Me.etiBise.Size = New System.Drawing.Size(763, 56)
        Me.etiBise.TabIndex = 1
        Me.etiBise.Text = "Label4"
        Me.etiBise.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'etiDaA
        '
        Me.etiDaA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiDaA.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiDaA.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.etiDaA.Location = New System.Drawing.Point(6, 33)
        Me.etiDaA.Name = "etiDaA"
        Me.etiDaA.Size = New System.Drawing.Size(763, 56)
        Me.etiDaA.TabIndex = 0
        Me.etiDaA.Text = "Label4"
        Me.etiDaA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'crnDura
        '
        Me.crnDura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.crnDura.Controls.Add(Me.etiDura)
        Me.crnDura.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crnDura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.crnDura.Location = New System.Drawing.Point(13, 241)
        Me.crnDura.Name = "crnDura"
        Me.crnDura.Size = New System.Drawing.Size(184, 255)
        Me.crnDura.TabIndex = 11
        Me.crnDura.TabStop = False
        Me.crnDura.Text = "Durata intervallo"
        Me.crnDura.Visible = False
        '
        'etiDura
        '
        Me.etiDura.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiDura.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiDura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.etiDura.Location = New System.Drawing.Point(9, 41)
        Me.etiDura.Name = "etiDura"
        Me.etiDura.Size = New System.Drawing.Size(167, 202)
        Me.etiDura.TabIndex = 0
        Me.etiDura.Text = "Label4"
        Me.etiDura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'crnMisura
        '
        Me.crnMisura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.crnMisura.Controls.Add(Me.etiMisura)
        Me.crnMisura.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crnMisura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.crnMisura.Location = New System.Drawing.Point(203, 241)
        Me.crnMisura.Name = "crnMisura"
        Me.crnMisura.Size = New System.Drawing.Size(347, 341)
        Me.crnMisura.TabIndex = 12
        Me.crnMisura.TabStop = False
        Me.crnMisura.Text = "Tempo misurato in"
        Me.crnMisura.Visible = False
        '
        'etiMisura
        '
        Me.etiMisura.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiMisura.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiMisura.ForeColor = System.Drawing.Color.Lime
        Me.etiMisura.Location = New System.Drawing.Point(9, 41)
        Me.etiMisura.Name = "etiMisura"
        Me.etiMisura.Size = New System.Drawing.Size(330, 285)
        Me.etiMisura.TabIndex = 0
        Me.etiMisura.Text = "Label4"
        Me.etiMisura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        '
        'etiTempo
        '
        Me.etiTempo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.etiTempo.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiTempo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.etiTempo.Location = New System.Drawing.Point(13, 510)
        Me.etiTempo.Name = "etiTempo"
        Me.etiTempo.Size = New System.Drawing.Size(184, 72)
        Me.etiTempo.TabIndex = 13
        Me.etiTempo.Text = "Label4"
        Me.etiTempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Intervalli di tempo"
        '
        'cmdFine
        '
        Me.cmdFine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFine.ButtonStyle = CType(8, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.cmdFine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFine.Location = New System.Drawing.Point(684, 557)
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.cmdFine.Size = New System.Drawing.Size(104, 31)
        Me.cmdFine.TabIndex = 27
        Me.cmdFine.Text = "Fine"
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Basta misurare intervalli di tempo tempo")
        Me.cmdFine.Values.ExtraText = ""
        Me.cmdFine.Values.Image = CType(resources.GetObject("cmdFine.Values.Image"), System.Drawing.Image)
        Me.cmdFine.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.cmdFine.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.cmdFine.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.cmdFine.Values.Text = "Fine"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ButtonStyle = CType(8, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Location = New System.Drawing.Point(572, 557)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.btnPrint.Size = New System.Drawing.Size(104, 31)
        Me.btnPrint.TabIndex = 28
        Me.btnPrint.Text = "Stampa"
        Me.ToolTip1.SetToolTip(Me.btnPrint, "Stampa le informazioni relative all'intervallo di tempo")
        Me.btnPrint.Values.ExtraText = ""
        Me.btnPrint.Values.Image = CType(resources.GetObject("btnPrint.Values.Image"), System.Drawing.Image)
        Me.btnPrint.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnPrint.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnPrint.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnPrint.Values.Text = "Stampa"
        '
        'cmdNuo
        '
        Me.cmdNuo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNuo.ButtonStyle = CType(8, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.cmdNuo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNuo.Location = New System.Drawing.Point(572, 514)
        Me.cmdNuo.Name = "cmdNuo"
        Me.cmdNuo.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.cmdNuo.Size = New System.Drawing.Size(216, 31)
        Me.cmdNuo.TabIndex = 29
        Me.cmdNuo.Text = "Nuovo"
        Me.ToolTip1.SetToolTip(Me.cmdNuo, "Analizza un altro periodo di tempo")
        Me.cmdNuo.Values.ExtraText = "calcolo"
        Me.cmdNuo.Values.Image = CType(resources.GetObject("cmdNuo.Values.Image"), System.Drawing.Image)
        Me.cmdNuo.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.cmdNuo.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.cmdNuo.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.cmdNuo.Values.Text = "Nuovo"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(397, 56)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'confronti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdNuo)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.cmdFine)
        Me.Controls.Add(Me.etiTempo)
        Me.Controls.Add(Me.crnMisura)
        Me.Controls.Add(Me.crnDura)
        Me.Controls.Add(Me.crnInter)
        Me.Controls.Add(Me.crnScegli)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "confronti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.crnScegli.ResumeLayout(False)
        Me.crnScegli.PerformLayout()
        Me.crnInter.ResumeLayout(False)
        Me.crnDura.ResumeLayout(False)
        Me.crnMisura.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents crnScegli As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDa As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpFine As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents crnInter As System.Windows.Forms.GroupBox
    Friend WithEvents etiDaA As System.Windows.Forms.Label
    Friend WithEvents etiBise As System.Windows.Forms.Label
    Friend WithEvents crnDura As System.Windows.Forms.GroupBox
    Friend WithEvents etiDura As System.Windows.Forms.Label
    Friend WithEvents crnMisura As System.Windows.Forms.GroupBox
    Friend WithEvents etiMisura As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents etiTempo As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdFine As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnPrint As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmdNuo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmdOk As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
