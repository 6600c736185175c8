<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testo_sor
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(testo_sor))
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
        Me.cmdTito = New System.Windows.Forms.Button
        Me.cmdNuo = New System.Windows.Forms.Button
        Me.cmdFine = New System.Windows.Forms.Button
        Me.cmdSta = New System.Windows.Forms.Button
        Me.cmdConta = New System.Windows.Forms.Button
        Me.cmdPerso = New System.Windows.Forms.Button
        Me.etiPerso = New System.Windows.Forms.Label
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
        Me.rplEspre = New System.Windows.Forms.ListBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtText = New System.Windows.Forms.RichTextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.etiNome = New System.Windows.Forms.Label
        Me.crnPerso = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.txtTito = New System.Windows.Forms.TextBox
        Me.rplPerso = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Label4 = New System.Windows.Forms.Label
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.crnPerso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnPerso.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(59, 158)
        Label4.Name = "AltroLabel"
        Label4.Size = New System.Drawing.Size(30, 13)
        Label4.TabIndex = 10
        Label4.Text = "altro:"
        Label4.Visible = False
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
        Me.ToolTip1.ToolTipTitle = "I testi con sorpresa"
        '
        'cmdVoca
        '
        Me.cmdVoca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVoca.Image = CType(resources.GetObject("cmdVoca.Image"), System.Drawing.Image)
        Me.cmdVoca.Location = New System.Drawing.Point(65, 3)
        Me.cmdVoca.Name = "cmdVoca"
        Me.cmdVoca.Size = New System.Drawing.Size(43, 42)
        Me.cmdVoca.TabIndex = 27
        Me.cmdVoca.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdVoca, "Fai ricerche nel vocabolario")
        Me.cmdVoca.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(34, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(26, 30)
        Me.Button2.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.Button2, "Allinea il testo al centro")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(66, 9)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 30)
        Me.Button3.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.Button3, "Allinea il testo a destra")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(3, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 30)
        Me.Button1.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.Button1, "Allinea il testo a sinistra")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdColo
        '
        Me.cmdColo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdColo.AutoSize = True
        Me.cmdColo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdColo.Image = CType(resources.GetObject("cmdColo.Image"), System.Drawing.Image)
        Me.cmdColo.Location = New System.Drawing.Point(54, 3)
        Me.cmdColo.Name = "cmdColo"
        Me.cmdColo.Size = New System.Drawing.Size(44, 42)
        Me.cmdColo.TabIndex = 24
        Me.cmdColo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdColo, "Scegli il colore")
        Me.cmdColo.UseVisualStyleBackColor = True
        '
        'cmdCara
        '
        Me.cmdCara.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCara.AutoSize = True
        Me.cmdCara.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCara.Image = CType(resources.GetObject("cmdCara.Image"), System.Drawing.Image)
        Me.cmdCara.Location = New System.Drawing.Point(3, 3)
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
        Me.cmdSalva.Location = New System.Drawing.Point(207, 4)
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
        Me.cmdApri.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdApri.AutoSize = True
        Me.cmdApri.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdApri.Image = CType(resources.GetObject("cmdApri.Image"), System.Drawing.Image)
        Me.cmdApri.Location = New System.Drawing.Point(157, 4)
        Me.cmdApri.Name = "cmdApri"
        Me.cmdApri.Size = New System.Drawing.Size(44, 42)
        Me.cmdApri.TabIndex = 35
        Me.cmdApri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdApri, "Apri un testo che hai salvato")
        Me.cmdApri.UseVisualStyleBackColor = True
        '
        'cmdTito
        '
        Me.cmdTito.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTito.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTito.Image = CType(resources.GetObject("cmdTito.Image"), System.Drawing.Image)
        Me.cmdTito.Location = New System.Drawing.Point(53, 3)
        Me.cmdTito.Name = "cmdTito"
        Me.cmdTito.Size = New System.Drawing.Size(41, 42)
        Me.cmdTito.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.cmdTito, "Scegli un titolo in generale oppure componi una traccia")
        Me.cmdTito.UseVisualStyleBackColor = True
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
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Basta scrivere testi")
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
        Me.cmdConta.Location = New System.Drawing.Point(59, 4)
        Me.cmdConta.Name = "cmdConta"
        Me.cmdConta.Size = New System.Drawing.Size(43, 42)
        Me.cmdConta.TabIndex = 29
        Me.cmdConta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdConta, "Conti lettere, parole e frasi")
        Me.cmdConta.UseVisualStyleBackColor = True
        Me.cmdConta.Visible = False
        '
        'cmdPerso
        '
        Me.cmdPerso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPerso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPerso.Image = CType(resources.GetObject("cmdPerso.Image"), System.Drawing.Image)
        Me.cmdPerso.Location = New System.Drawing.Point(100, 4)
        Me.cmdPerso.Name = "cmdPerso"
        Me.cmdPerso.Size = New System.Drawing.Size(43, 42)
        Me.cmdPerso.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.cmdPerso, "Scegli i personaggi per il tuo testo")
        Me.cmdPerso.UseVisualStyleBackColor = True
        '
        'etiPerso
        '
        Me.etiPerso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiPerso.BackColor = System.Drawing.Color.Transparent
        Me.etiPerso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.etiPerso.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiPerso.ForeColor = System.Drawing.Color.Green
        Me.etiPerso.Location = New System.Drawing.Point(4, 36)
        Me.etiPerso.Margin = New System.Windows.Forms.Padding(4, 0, 3, 0)
        Me.etiPerso.Name = "etiPerso"
        Me.etiPerso.Size = New System.Drawing.Size(198, 259)
        Me.etiPerso.TabIndex = 2
        Me.etiPerso.Text = "Label3"
        Me.etiPerso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.etiPerso, "Fai clic per cancellare la lista dei personaggi")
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
        Me.Panel5.Controls.Add(Me.cmdVoca)
        Me.Panel5.Controls.Add(Me.rplEspre)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(472, 549)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(114, 48)
        Me.Panel5.TabIndex = 38
        '
        'rplEspre
        '
        Me.rplEspre.FormattingEnabled = True
        Me.rplEspre.Location = New System.Drawing.Point(3, 18)
        Me.rplEspre.Name = "rplEspre"
        Me.rplEspre.Size = New System.Drawing.Size(111, 17)
        Me.rplEspre.TabIndex = 41
        Me.rplEspre.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(370, 549)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(96, 48)
        Me.Panel4.TabIndex = 37
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cmdCara)
        Me.Panel3.Controls.Add(Me.cmdColo)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(263, 549)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(101, 48)
        Me.Panel3.TabIndex = 36
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdPerso)
        Me.Panel2.Controls.Add(Me.cmdNuo)
        Me.Panel2.Controls.Add(Me.cmdTito)
        Me.Panel2.Controls.Add(Me.cmdApri)
        Me.Panel2.Controls.Add(Me.cmdSalva)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 549)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(254, 48)
        Me.Panel2.TabIndex = 35
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdSta)
        Me.Panel1.Controls.Add(Me.cmdConta)
        Me.Panel1.Controls.Add(Me.cmdFine)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(592, 549)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(205, 48)
        Me.Panel1.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "F1 Guida"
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
        Me.Label1.Text = "I TUOI TESTI CON SORPRESA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtText
        '
        Me.txtText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtText, 4)
        Me.txtText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtText.Location = New System.Drawing.Point(3, 38)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(583, 505)
        Me.txtText.TabIndex = 13
        Me.txtText.Text = ""
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.58146!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.40852!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78195!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.03759!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.19048!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtText, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.etiNome, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.crnPerso, 4, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.850072!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.33025!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.81968!))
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
        Me.crnPerso.Controls.Add(Me.txtTito)
        Me.crnPerso.Controls.Add(Me.rplPerso)
        Me.crnPerso.Controls.Add(Me.etiPerso)
        Me.crnPerso.Controls.Add(Me.KryptonHeader1)
        Me.crnPerso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crnPerso.Location = New System.Drawing.Point(592, 38)
        Me.crnPerso.Name = "crnPerso"
        Me.crnPerso.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.crnPerso.PanelBackStyle = CType(52, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.crnPerso.Size = New System.Drawing.Size(205, 505)
        Me.crnPerso.TabIndex = 42
        Me.crnPerso.Visible = False
        '
        'txtTito
        '
        Me.txtTito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTito.Location = New System.Drawing.Point(3, 298)
        Me.txtTito.Multiline = True
        Me.txtTito.Name = "txtTito"
        Me.txtTito.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTito.Size = New System.Drawing.Size(196, 36)
        Me.txtTito.TabIndex = 4
        '
        'rplPerso
        '
        Me.rplPerso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rplPerso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplPerso.ItemStyle = CType(9, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.rplPerso.Location = New System.Drawing.Point(3, 340)
        Me.rplPerso.Name = "rplPerso"
        Me.rplPerso.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.rplPerso.Size = New System.Drawing.Size(199, 162)
        Me.rplPerso.Sorted = True
        Me.rplPerso.TabIndex = 3
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonHeader1.Size = New System.Drawing.Size(205, 33)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Text = "I personaggi"
        Me.KryptonHeader1.Values.Description = "max 5"
        Me.KryptonHeader1.Values.Heading = "I personaggi"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'testo_sor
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
        Me.Name = "testo_sor"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "testo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.crnPerso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnPerso.ResumeLayout(False)
        Me.crnPerso.PerformLayout()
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
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdCara As System.Windows.Forms.Button
    Friend WithEvents cmdColo As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdNuo As System.Windows.Forms.Button
    Friend WithEvents cmdTito As System.Windows.Forms.Button
    Friend WithEvents cmdApri As System.Windows.Forms.Button
    Friend WithEvents cmdSalva As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdSta As System.Windows.Forms.Button
    Friend WithEvents cmdFine As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtText As System.Windows.Forms.RichTextBox
    Friend WithEvents etiNome As System.Windows.Forms.Label
    Friend WithEvents rplEspre As System.Windows.Forms.ListBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdPerso As System.Windows.Forms.Button
    Friend WithEvents crnPerso As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents etiPerso As System.Windows.Forms.Label
    Friend WithEvents rplPerso As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents txtTito As System.Windows.Forms.TextBox
End Class
