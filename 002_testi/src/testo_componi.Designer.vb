<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testo_componi
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim AltroLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(testo_componi))
        Me.rplTito = New System.Windows.Forms.ToolStripComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdVoca = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdColo = New System.Windows.Forms.Button
        Me.cmdCara = New System.Windows.Forms.Button
        Me.cmdSalva = New System.Windows.Forms.Button
        Me.cmdApri = New System.Windows.Forms.Button
        Me.cmdNuo = New System.Windows.Forms.Button
        Me.cmdFine = New System.Windows.Forms.Button
        Me.cmdSta = New System.Windows.Forms.Button
        Me.cmdConta = New System.Windows.Forms.Button
        Me.rplTesto = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.cmdRifai = New System.Windows.Forms.Button
        Me.txtText = New System.Windows.Forms.RichTextBox
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.rplEspre = New System.Windows.Forms.ListBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.etiNome = New System.Windows.Forms.Label
        Me.crnPerso = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.rplPerso = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.crnTesto = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.etiPerce = New System.Windows.Forms.Label
        Me.proPerce = New System.Windows.Forms.ProgressBar
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        AltroLabel = New System.Windows.Forms.Label
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.crnPerso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnPerso.SuspendLayout()
        CType(Me.crnTesto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnTesto.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'AltroLabel
        '
        AltroLabel.AutoSize = True
        AltroLabel.Location = New System.Drawing.Point(59, 158)
        AltroLabel.Name = "AltroLabel"
        AltroLabel.Size = New System.Drawing.Size(30, 13)
        AltroLabel.TabIndex = 10
        AltroLabel.Text = "altro:"
        AltroLabel.Visible = False
        '
        'rplTito
        '
        Me.rplTito.Name = "rplTito"
        Me.rplTito.Size = New System.Drawing.Size(121, 23)
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.Yellow
        Me.ToolTip1.ForeColor = System.Drawing.Color.Red
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Componi testi"
        '
        'cmdVoca
        '
        Me.cmdVoca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdVoca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVoca.Image = CType(resources.GetObject("cmdVoca.Image"), System.Drawing.Image)
        Me.cmdVoca.Location = New System.Drawing.Point(3, 3)
        Me.cmdVoca.Name = "cmdVoca"
        Me.cmdVoca.Size = New System.Drawing.Size(43, 42)
        Me.cmdVoca.TabIndex = 27
        Me.cmdVoca.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdVoca, "Fai ricerche nel vocabolario")
        Me.cmdVoca.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(296, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(26, 30)
        Me.Button2.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.Button2, "Allinea il testo al centro")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(328, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 30)
        Me.Button3.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.Button3, "Allinea il testo a destra")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(264, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 30)
        Me.Button1.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.Button1, "Allinea il testo a sinistra")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdColo
        '
        Me.cmdColo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdColo.AutoSize = True
        Me.cmdColo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdColo.Image = CType(resources.GetObject("cmdColo.Image"), System.Drawing.Image)
        Me.cmdColo.Location = New System.Drawing.Point(53, 1)
        Me.cmdColo.Name = "cmdColo"
        Me.cmdColo.Size = New System.Drawing.Size(44, 42)
        Me.cmdColo.TabIndex = 24
        Me.cmdColo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdColo, "Scegli il colore")
        Me.cmdColo.UseVisualStyleBackColor = True
        '
        'cmdCara
        '
        Me.cmdCara.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCara.AutoSize = True
        Me.cmdCara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCara.Image = CType(resources.GetObject("cmdCara.Image"), System.Drawing.Image)
        Me.cmdCara.Location = New System.Drawing.Point(3, 1)
        Me.cmdCara.Name = "cmdCara"
        Me.cmdCara.Size = New System.Drawing.Size(44, 42)
        Me.cmdCara.TabIndex = 23
        Me.cmdCara.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCara, "Scegli il carattere")
        Me.cmdCara.UseVisualStyleBackColor = True
        '
        'cmdSalva
        '
        Me.cmdSalva.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSalva.AutoSize = True
        Me.cmdSalva.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSalva.Image = CType(resources.GetObject("cmdSalva.Image"), System.Drawing.Image)
        Me.cmdSalva.Location = New System.Drawing.Point(314, 3)
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.Size = New System.Drawing.Size(44, 42)
        Me.cmdSalva.TabIndex = 36
        Me.cmdSalva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdSalva, "Salva il testo che hai sullo schermo")
        Me.cmdSalva.UseVisualStyleBackColor = True
        Me.cmdSalva.Visible = False
        '
        'cmdApri
        '
        Me.cmdApri.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdApri.AutoSize = True
        Me.cmdApri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdApri.Image = CType(resources.GetObject("cmdApri.Image"), System.Drawing.Image)
        Me.cmdApri.Location = New System.Drawing.Point(53, 3)
        Me.cmdApri.Name = "cmdApri"
        Me.cmdApri.Size = New System.Drawing.Size(44, 42)
        Me.cmdApri.TabIndex = 35
        Me.cmdApri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdApri, "Apri un testo che hai salvato")
        Me.cmdApri.UseVisualStyleBackColor = True
        '
        'cmdNuo
        '
        Me.cmdNuo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNuo.AutoSize = True
        Me.cmdNuo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdNuo.Image = CType(resources.GetObject("cmdNuo.Image"), System.Drawing.Image)
        Me.cmdNuo.Location = New System.Drawing.Point(3, 3)
        Me.cmdNuo.Name = "cmdNuo"
        Me.cmdNuo.Size = New System.Drawing.Size(44, 42)
        Me.cmdNuo.TabIndex = 37
        Me.cmdNuo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdNuo, "Scrivi un nuovo testo")
        Me.cmdNuo.UseVisualStyleBackColor = True
        '
        'cmdFine
        '
        Me.cmdFine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFine.Image = CType(resources.GetObject("cmdFine.Image"), System.Drawing.Image)
        Me.cmdFine.Location = New System.Drawing.Point(158, 3)
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.Size = New System.Drawing.Size(44, 42)
        Me.cmdFine.TabIndex = 26
        Me.cmdFine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Basta comporre testi")
        Me.cmdFine.UseVisualStyleBackColor = True
        '
        'cmdSta
        '
        Me.cmdSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSta.AutoSize = True
        Me.cmdSta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSta.Image = CType(resources.GetObject("cmdSta.Image"), System.Drawing.Image)
        Me.cmdSta.Location = New System.Drawing.Point(108, 3)
        Me.cmdSta.Name = "cmdSta"
        Me.cmdSta.Size = New System.Drawing.Size(44, 42)
        Me.cmdSta.TabIndex = 27
        Me.cmdSta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdSta, "Stampi il testo che hai sullo schermo")
        Me.cmdSta.UseVisualStyleBackColor = True
        Me.cmdSta.Visible = False
        '
        'cmdConta
        '
        Me.cmdConta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdConta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdConta.Image = CType(resources.GetObject("cmdConta.Image"), System.Drawing.Image)
        Me.cmdConta.Location = New System.Drawing.Point(59, 3)
        Me.cmdConta.Name = "cmdConta"
        Me.cmdConta.Size = New System.Drawing.Size(43, 42)
        Me.cmdConta.TabIndex = 29
        Me.cmdConta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdConta, "Conti lettere, parole e frasi")
        Me.cmdConta.UseVisualStyleBackColor = True
        Me.cmdConta.Visible = False
        '
        'rplTesto
        '
        Me.rplTesto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rplTesto.BackStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.rplTesto.BorderStyle = CType(16, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.rplTesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplTesto.ItemStyle = CType(9, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.rplTesto.Location = New System.Drawing.Point(3, 39)
        Me.rplTesto.Name = "rplTesto"
        Me.rplTesto.PaletteMode = CType(6, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.rplTesto.Size = New System.Drawing.Size(210, 367)
        Me.rplTesto.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.rplTesto, "Fai clic per eliminare una riga")
        Me.rplTesto.Visible = False
        '
        'cmdRifai
        '
        Me.cmdRifai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRifai.AutoSize = True
        Me.cmdRifai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdRifai.Image = CType(resources.GetObject("cmdRifai.Image"), System.Drawing.Image)
        Me.cmdRifai.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRifai.Location = New System.Drawing.Point(34, 412)
        Me.cmdRifai.Name = "cmdRifai"
        Me.cmdRifai.Size = New System.Drawing.Size(142, 38)
        Me.cmdRifai.TabIndex = 25
        Me.cmdRifai.Text = "Ricomincia da capo"
        Me.cmdRifai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdRifai, "Cancella tutto e riscrivi da capo il testo")
        Me.cmdRifai.UseVisualStyleBackColor = True
        Me.cmdRifai.Visible = False
        '
        'txtText
        '
        Me.txtText.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtText, 2)
        Me.txtText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtText.ForeColor = System.Drawing.Color.Black
        Me.txtText.Location = New System.Drawing.Point(3, 38)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(361, 453)
        Me.txtText.TabIndex = 13
        Me.txtText.Text = ""
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.AutoScroll = True
        Me.ContentPanel.Size = New System.Drawing.Size(750, 575)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "rtf"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = " Testi (rtf)|*.rtf"
        Me.OpenFileDialog1.InitialDirectory = "\"
        Me.OpenFileDialog1.Title = "Apri un testo"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckFileExists = False
        Me.SaveFileDialog1.DefaultExt = "rtf"
        Me.SaveFileDialog1.FileName = "Nuovo testo"
        Me.SaveFileDialog1.Filter = "Testo|*rtf"
        Me.SaveFileDialog1.InitialDirectory = "\"
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontDialog1.ShowColor = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(472, 549)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(114, 48)
        Me.Panel5.TabIndex = 38
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "F1 Guida"
        '
        'rplEspre
        '
        Me.rplEspre.FormattingEnabled = True
        Me.rplEspre.Location = New System.Drawing.Point(370, 549)
        Me.rplEspre.Name = "rplEspre"
        Me.rplEspre.Size = New System.Drawing.Size(96, 43)
        Me.rplEspre.TabIndex = 41
        Me.rplEspre.Visible = False
        '
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.cmdNuo)
        Me.Panel2.Controls.Add(Me.cmdApri)
        Me.Panel2.Controls.Add(Me.cmdSalva)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 549)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(361, 48)
        Me.Panel2.TabIndex = 35
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdVoca)
        Me.Panel1.Controls.Add(Me.cmdSta)
        Me.Panel1.Controls.Add(Me.cmdConta)
        Me.Panel1.Controls.Add(Me.cmdFine)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(592, 549)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(205, 48)
        Me.Panel1.TabIndex = 34
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(361, 35)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "I TUOI TESTI BREVI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.58146!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.40852!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78195!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.03759!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.19048!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.rplEspre, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.etiNome, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.crnPerso, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.crnTesto, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtText, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.850085!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 76.51019!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.820022!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.819702!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 600)
        Me.TableLayoutPanel1.TabIndex = 34
        '
        'etiNome
        '
        Me.etiNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiNome.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.etiNome, 3)
        Me.etiNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiNome.Location = New System.Drawing.Point(758, 0)
        Me.etiNome.Name = "etiNome"
        Me.etiNome.Size = New System.Drawing.Size(39, 35)
        Me.etiNome.TabIndex = 40
        Me.etiNome.Text = "Label2"
        Me.etiNome.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'crnPerso
        '
        Me.crnPerso.Controls.Add(Me.rplPerso)
        Me.crnPerso.Controls.Add(Me.KryptonHeader1)
        Me.crnPerso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crnPerso.Location = New System.Drawing.Point(592, 38)
        Me.crnPerso.Name = "crnPerso"
        Me.crnPerso.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.crnPerso.PanelBackStyle = CType(52, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.crnPerso.Size = New System.Drawing.Size(205, 453)
        Me.crnPerso.TabIndex = 42
        '
        'rplPerso
        '
        Me.rplPerso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rplPerso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplPerso.ItemStyle = CType(9, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.rplPerso.Location = New System.Drawing.Point(3, 39)
        Me.rplPerso.Name = "rplPerso"
        Me.rplPerso.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.rplPerso.Size = New System.Drawing.Size(199, 411)
        Me.rplPerso.Sorted = True
        Me.rplPerso.TabIndex = 3
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonHeader1.Size = New System.Drawing.Size(205, 33)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Text = "Le parole"
        Me.KryptonHeader1.Values.Description = "clic scegli"
        Me.KryptonHeader1.Values.Heading = "Le parole"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'crnTesto
        '
        Me.crnTesto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.crnTesto, 2)
        Me.crnTesto.Controls.Add(Me.cmdRifai)
        Me.crnTesto.Controls.Add(Me.rplTesto)
        Me.crnTesto.Controls.Add(Me.KryptonHeader2)
        Me.crnTesto.Location = New System.Drawing.Point(370, 38)
        Me.crnTesto.Name = "crnTesto"
        Me.crnTesto.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.crnTesto.PanelBackStyle = CType(10, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.crnTesto.Size = New System.Drawing.Size(216, 453)
        Me.crnTesto.TabIndex = 43
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonHeader2.Size = New System.Drawing.Size(216, 33)
        Me.KryptonHeader2.TabIndex = 1
        Me.KryptonHeader2.Text = "Il tuo testo"
        Me.KryptonHeader2.Values.Description = "clic cancelli"
        Me.KryptonHeader2.Values.Heading = "Il tuo testo"
        Me.KryptonHeader2.Values.Image = CType(resources.GetObject("KryptonHeader2.Values.Image"), System.Drawing.Image)
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 2)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.cmdColo)
        Me.Panel6.Controls.Add(Me.cmdCara)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 497)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(361, 46)
        Me.Panel6.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(119, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 42)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Prima di stampare il tuo testo sistema il colore, il tipo e la dimensione dei car" & _
            "atteri e aggiungi la punteggiatura"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 3)
        Me.Panel3.Controls.Add(Me.etiPerce)
        Me.Panel3.Controls.Add(Me.proPerce)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(370, 497)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(427, 46)
        Me.Panel3.TabIndex = 45
        '
        'etiPerce
        '
        Me.etiPerce.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.etiPerce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiPerce.Location = New System.Drawing.Point(3, 7)
        Me.etiPerce.Name = "etiPerce"
        Me.etiPerce.Size = New System.Drawing.Size(173, 14)
        Me.etiPerce.TabIndex = 1
        Me.etiPerce.Text = "Label3"
        Me.etiPerce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.etiPerce.Visible = False
        '
        'proPerce
        '
        Me.proPerce.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.proPerce.Cursor = System.Windows.Forms.Cursors.Default
        Me.proPerce.ForeColor = System.Drawing.Color.Red
        Me.proPerce.Location = New System.Drawing.Point(6, 24)
        Me.proPerce.Name = "proPerce"
        Me.proPerce.Size = New System.Drawing.Size(418, 13)
        Me.proPerce.TabIndex = 0
        Me.proPerce.Visible = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'testo_componi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpProvider1.SetHelpKeyword(Me, "Composizione")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "testo_componi"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "testo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.crnPerso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnPerso.ResumeLayout(False)
        Me.crnPerso.PerformLayout()
        CType(Me.crnTesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnTesto.ResumeLayout(False)
        Me.crnTesto.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rplTito As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmdVoca As System.Windows.Forms.Button
    Friend WithEvents cmdConta As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents cmdCara As System.Windows.Forms.Button
    Friend WithEvents cmdColo As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdNuo As System.Windows.Forms.Button
    Friend WithEvents cmdApri As System.Windows.Forms.Button
    Friend WithEvents cmdSalva As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdSta As System.Windows.Forms.Button
    Friend WithEvents cmdFine As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents etiNome As System.Windows.Forms.Label
    Friend WithEvents rplEspre As System.Windows.Forms.ListBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents crnPerso As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents rplPerso As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents txtText As System.Windows.Forms.RichTextBox
    Friend WithEvents crnTesto As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents rplTesto As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents cmdRifai As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents etiPerce As System.Windows.Forms.Label
    Friend WithEvents proPerce As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
