<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testo_acro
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
        Dim AltroLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(testo_acro))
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
        Me.cmdOk = New System.Windows.Forms.Button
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtText = New System.Windows.Forms.RichTextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.etiNome = New System.Windows.Forms.Label
        Me.crnPerso = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.etiEse = New System.Windows.Forms.Label
        Me.etiSigni = New System.Windows.Forms.Label
        Me.rplSino = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.rplContra = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.crnAcro = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        AltroLabel = New System.Windows.Forms.Label
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.crnPerso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnPerso.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.crnAcro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnAcro.SuspendLayout()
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
        Me.ToolTip1.ToolTipTitle = "I tuoi acrostici"
        '
        'cmdVoca
        '
        Me.cmdVoca.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdVoca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVoca.Image = CType(resources.GetObject("cmdVoca.Image"), System.Drawing.Image)
        Me.cmdVoca.Location = New System.Drawing.Point(65, 0)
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
        Me.Button2.Location = New System.Drawing.Point(519, 10)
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
        Me.Button3.Location = New System.Drawing.Point(551, 9)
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
        Me.Button1.Location = New System.Drawing.Point(488, 10)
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
        Me.cmdColo.Location = New System.Drawing.Point(55, 3)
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
        Me.cmdCara.Location = New System.Drawing.Point(5, 3)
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
        Me.cmdSalva.Location = New System.Drawing.Point(207, 1)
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
        Me.cmdApri.Location = New System.Drawing.Point(157, 1)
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
        Me.cmdNuo.Location = New System.Drawing.Point(3, 1)
        Me.cmdNuo.Name = "cmdNuo"
        Me.cmdNuo.Size = New System.Drawing.Size(44, 41)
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
        Me.cmdFine.Location = New System.Drawing.Point(158, 0)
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
        Me.cmdSta.Location = New System.Drawing.Point(108, 0)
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
        Me.cmdConta.Location = New System.Drawing.Point(59, 1)
        Me.cmdConta.Name = "cmdConta"
        Me.cmdConta.Size = New System.Drawing.Size(43, 42)
        Me.cmdConta.TabIndex = 29
        Me.cmdConta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdConta, "Conti lettere, parole e frasi")
        Me.cmdConta.UseVisualStyleBackColor = True
        Me.cmdConta.Visible = False
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(152, 399)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(53, 42)
        Me.cmdOk.TabIndex = 28
        Me.cmdOk.Text = "OK"
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdOk, "L'acrostico +è completato!")
        Me.cmdOk.UseVisualStyleBackColor = True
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
        Me.FontDialog1.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Panel5.Location = New System.Drawing.Point(472, 552)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(114, 45)
        Me.Panel5.TabIndex = 38
        '
        'rplEspre
        '
        Me.rplEspre.FormattingEnabled = True
        Me.rplEspre.Location = New System.Drawing.Point(8, 12)
        Me.rplEspre.Name = "rplEspre"
        Me.rplEspre.Size = New System.Drawing.Size(111, 17)
        Me.rplEspre.TabIndex = 41
        Me.rplEspre.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cmdNuo)
        Me.Panel2.Controls.Add(Me.cmdApri)
        Me.Panel2.Controls.Add(Me.cmdSalva)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 552)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(254, 45)
        Me.Panel2.TabIndex = 35
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmdSta)
        Me.Panel1.Controls.Add(Me.cmdConta)
        Me.Panel1.Controls.Add(Me.cmdFine)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(592, 552)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(205, 45)
        Me.Panel1.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 15)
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
        Me.Label1.Size = New System.Drawing.Size(299, 36)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "I TUOI ACROSTICI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtText
        '
        Me.txtText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtText, 2)
        Me.txtText.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtText.ForeColor = System.Drawing.Color.Black
        Me.txtText.Location = New System.Drawing.Point(3, 39)
        Me.txtText.Name = "txtText"
        Me.txtText.Size = New System.Drawing.Size(361, 447)
        Me.txtText.TabIndex = 13
        Me.txtText.Text = ""
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.58146!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.40852!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.78195!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.03759!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.19048!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtText, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.etiNome, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.crnPerso, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.crnAcro, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 75.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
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
        Me.etiNome.Size = New System.Drawing.Size(39, 36)
        Me.etiNome.TabIndex = 40
        Me.etiNome.Text = "Label2"
        Me.etiNome.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'crnPerso
        '
        Me.crnPerso.Controls.Add(Me.Label4)
        Me.crnPerso.Controls.Add(Me.Label3)
        Me.crnPerso.Controls.Add(Me.etiEse)
        Me.crnPerso.Controls.Add(Me.etiSigni)
        Me.crnPerso.Controls.Add(Me.rplSino)
        Me.crnPerso.Controls.Add(Me.rplContra)
        Me.crnPerso.Controls.Add(Me.KryptonHeader1)
        Me.crnPerso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crnPerso.Location = New System.Drawing.Point(592, 39)
        Me.crnPerso.Name = "crnPerso"
        Me.crnPerso.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.crnPerso.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandardBezel
        Me.TableLayoutPanel1.SetRowSpan(Me.crnPerso, 2)
        Me.crnPerso.Size = New System.Drawing.Size(205, 507)
        Me.crnPerso.StateNormal.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.crnPerso.StateNormal.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.crnPerso.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.crnPerso.TabIndex = 42
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label4.Location = New System.Drawing.Point(0, 382)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(178, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Significati lontani o contrari"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Significati simili, vicini o sinonimi"
        '
        'etiEse
        '
        Me.etiEse.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiEse.BackColor = System.Drawing.Color.Transparent
        Me.etiEse.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiEse.ForeColor = System.Drawing.Color.Yellow
        Me.etiEse.Location = New System.Drawing.Point(10, 153)
        Me.etiEse.Name = "etiEse"
        Me.etiEse.Size = New System.Drawing.Size(182, 84)
        Me.etiEse.TabIndex = 6
        Me.etiEse.Text = "Label3"
        '
        'etiSigni
        '
        Me.etiSigni.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etiSigni.BackColor = System.Drawing.Color.Transparent
        Me.etiSigni.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiSigni.ForeColor = System.Drawing.Color.White
        Me.etiSigni.Location = New System.Drawing.Point(10, 50)
        Me.etiSigni.Name = "etiSigni"
        Me.etiSigni.Size = New System.Drawing.Size(182, 84)
        Me.etiSigni.TabIndex = 5
        Me.etiSigni.Text = "Label3"
        '
        'rplSino
        '
        Me.rplSino.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rplSino.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.InputControlStandardBezel
        Me.rplSino.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.InputControlStandardBezel
        Me.rplSino.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplSino.ItemStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Alternate
        Me.rplSino.Location = New System.Drawing.Point(3, 267)
        Me.rplSino.Name = "rplSino"
        Me.rplSino.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.rplSino.Size = New System.Drawing.Size(199, 102)
        Me.rplSino.Sorted = True
        Me.rplSino.TabIndex = 4
        '
        'rplContra
        '
        Me.rplContra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rplContra.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.InputControlStandardBezel
        Me.rplContra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplContra.ItemStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Alternate
        Me.rplContra.Location = New System.Drawing.Point(3, 402)
        Me.rplContra.Name = "rplContra"
        Me.rplContra.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.rplContra.Size = New System.Drawing.Size(199, 102)
        Me.rplContra.Sorted = True
        Me.rplContra.TabIndex = 3
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.KryptonHeader1.Size = New System.Drawing.Size(205, 22)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = ""
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 4)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.cmdColo)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.cmdCara)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 492)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(583, 54)
        Me.Panel6.TabIndex = 43
        Me.Panel6.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(105, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(377, 36)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Prima di stampare, ricorda di sistemare colore, dimensione e tipo di carattere"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'crnAcro
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.crnAcro, 2)
        Me.crnAcro.Controls.Add(Me.Label6)
        Me.crnAcro.Controls.Add(Me.cmdOk)
        Me.crnAcro.Controls.Add(Me.TextBox6)
        Me.crnAcro.Controls.Add(Me.TextBox5)
        Me.crnAcro.Controls.Add(Me.TextBox4)
        Me.crnAcro.Controls.Add(Me.TextBox3)
        Me.crnAcro.Controls.Add(Me.TextBox2)
        Me.crnAcro.Controls.Add(Me.TextBox1)
        Me.crnAcro.Controls.Add(Me.KryptonHeader2)
        Me.crnAcro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crnAcro.Location = New System.Drawing.Point(370, 39)
        Me.crnAcro.Name = "crnAcro"
        Me.crnAcro.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.crnAcro.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandardBezel
        Me.crnAcro.Size = New System.Drawing.Size(216, 447)
        Me.crnAcro.StateNormal.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.crnAcro.StateNormal.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.crnAcro.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.crnAcro.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(7, 402)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 39)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Al termine, fai clic su OK"
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 339)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(202, 54)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.Tag = "6"
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(3, 279)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(202, 54)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.Tag = "5"
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(3, 219)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(202, 54)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.Tag = "4"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(3, 159)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(202, 54)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Tag = "3"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 99)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(202, 54)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Tag = "2"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 39)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(202, 54)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Tag = "1"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.AutoSize = False
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.KryptonHeader2.Size = New System.Drawing.Size(216, 33)
        Me.KryptonHeader2.TabIndex = 0
        Me.KryptonHeader2.Text = "Componi l'acrostico"
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Componi l'acrostico"
        Me.KryptonHeader2.Values.Image = CType(resources.GetObject("KryptonHeader2.Values.Image"), System.Drawing.Image)
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'testo_acro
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
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Index)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "testo_acro"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "testo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.crnPerso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnPerso.ResumeLayout(False)
        Me.crnPerso.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.crnAcro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnAcro.ResumeLayout(False)
        Me.crnAcro.PerformLayout()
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
    Friend WithEvents txtText As System.Windows.Forms.RichTextBox
    Friend WithEvents etiNome As System.Windows.Forms.Label
    Friend WithEvents rplEspre As System.Windows.Forms.ListBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents crnPerso As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents rplContra As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents rplSino As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents etiEse As System.Windows.Forms.Label
    Friend WithEvents etiSigni As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents crnAcro As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
