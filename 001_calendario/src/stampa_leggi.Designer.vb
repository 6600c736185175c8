<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stampa_leggi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents plClock As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdFine As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmdSta As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents etiData As System.Windows.Forms.Label
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents etiTempo As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(stampa_leggi))
        Me.plClock = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.etiTempo = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdFine = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cmdSta = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.etiData = New System.Windows.Forms.Label()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.plClock.SuspendLayout()
        Me.SuspendLayout()
        '
        'plClock
        '
        Me.plClock.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.plClock.Controls.Add(Me.Label1)
        Me.plClock.Location = New System.Drawing.Point(9, 59)
        Me.plClock.Name = "plClock"
        Me.plClock.Size = New System.Drawing.Size(416, 416)
        Me.plClock.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 26.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "12"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'etiTempo
        '
        Me.etiTempo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.etiTempo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.etiTempo.Font = New System.Drawing.Font("Arial", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiTempo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.etiTempo.Location = New System.Drawing.Point(9, 499)
        Me.etiTempo.Name = "etiTempo"
        Me.etiTempo.Size = New System.Drawing.Size(416, 90)
        Me.etiTempo.TabIndex = 15
        Me.etiTempo.Text = "____ . ____ . ____"
        Me.etiTempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Stampa l'orologio"
        '
        'cmdFine
        '
        Me.cmdFine.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.cmdFine.ButtonStyle = CType(8, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.cmdFine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFine.Location = New System.Drawing.Point(634, 547)
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.cmdFine.Size = New System.Drawing.Size(152, 41)
        Me.cmdFine.TabIndex = 23
        Me.cmdFine.Text = "Fine"
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Torna alla lettura dell'orologio")
        Me.cmdFine.Values.ExtraText = "stampa"
        Me.cmdFine.Values.Image = CType(resources.GetObject("cmdFine.Values.Image"), System.Drawing.Image)
        Me.cmdFine.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.cmdFine.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.cmdFine.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.cmdFine.Values.Text = "Fine"
        '
        'cmdSta
        '
        Me.cmdSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSta.ButtonStyle = CType(8, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.cmdSta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSta.Location = New System.Drawing.Point(466, 547)
        Me.cmdSta.Name = "cmdSta"
        Me.cmdSta.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.cmdSta.Size = New System.Drawing.Size(152, 39)
        Me.cmdSta.TabIndex = 30
        Me.cmdSta.Text = "Stampa"
        Me.ToolTip1.SetToolTip(Me.cmdSta, "Stampa la lettura dell'orologio")
        Me.cmdSta.Values.ExtraText = "orologio"
        Me.cmdSta.Values.Image = CType(resources.GetObject("cmdSta.Values.Image"), System.Drawing.Image)
        Me.cmdSta.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.cmdSta.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.cmdSta.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.cmdSta.Values.Text = "Stampa"
        '
        'etiData
        '
        Me.etiData.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiData.Location = New System.Drawing.Point(9, 9)
        Me.etiData.Name = "etiData"
        Me.etiData.Size = New System.Drawing.Size(416, 27)
        Me.etiData.TabIndex = 31
        Me.etiData.Text = "Label2"
        Me.etiData.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "Lettura orologio"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'stampa_leggi
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(798, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.etiData)
        Me.Controls.Add(Me.cmdSta)
        Me.Controls.Add(Me.cmdFine)
        Me.Controls.Add(Me.etiTempo)
        Me.Controls.Add(Me.plClock)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "stampa_leggi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.plClock.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
