<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vocapiù
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
    'Può essere modificato in Progettazione Windows Form .  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(vocapiù))
        Me.ContrariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContrariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAROLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrasiDataSet = New testi.frasiDataSet()
        Me.SinonimiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SinonimiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdFinebis = New System.Windows.Forms.ToolStripButton()
        Me.PAROLEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.etiParo = New System.Windows.Forms.Label()
        Me.rplId = New System.Windows.Forms.ListBox()
        Me.ESETextBox = New System.Windows.Forms.TextBox()
        Me.SIGNITextBox = New System.Windows.Forms.TextBox()
        Me.GRATextBox = New System.Windows.Forms.TextBox()
        Me.SinoLabel1 = New System.Windows.Forms.Label()
        Me.ContraLabel1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.rplSino = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.rplContra = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.crnVedi = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.ESETextBox1 = New System.Windows.Forms.TextBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.cmdFine = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PAROLETableAdapter = New testi.frasiDataSetTableAdapters.PAROLETableAdapter()
        Me.TableAdapterManager = New testi.frasiDataSetTableAdapters.PAROLETableAdapter()
        Me.ContrariTableAdapter = New testi.frasiDataSetTableAdapters.contrariTableAdapter()
        Me.SinonimiTableAdapter = New testi.frasiDataSetTableAdapters.sinonimiTableAdapter()
        Me.TableAdapterManager1 = New testi.frasiDataSetTableAdapters.TableAdapterManager()
        CType(Me.ContrariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContrariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAROLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrasiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinonimiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinonimiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAROLEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAROLEBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.crnVedi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.crnVedi.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnVedi.Panel.SuspendLayout()
        Me.crnVedi.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContrariDataGridView
        '
        Me.ContrariDataGridView.AllowUserToAddRows = False
        Me.ContrariDataGridView.AllowUserToDeleteRows = False
        Me.ContrariDataGridView.AllowUserToOrderColumns = True
        Me.ContrariDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ContrariDataGridView.AutoGenerateColumns = False
        Me.ContrariDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ContrariDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ContrariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ContrariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.ContrariDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContrariDataGridView.DataSource = Me.ContrariBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContrariDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.ContrariDataGridView.Location = New System.Drawing.Point(3, 19)
        Me.ContrariDataGridView.Name = "ContrariDataGridView"
        Me.ContrariDataGridView.ReadOnly = True
        Me.ContrariDataGridView.RowHeadersWidth = 51
        Me.ContrariDataGridView.RowTemplate.Height = 24
        Me.ContrariDataGridView.Size = New System.Drawing.Size(295, 503)
        Me.ContrariDataGridView.TabIndex = 10
        Me.ContrariDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "contra"
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 220
        '
        'ContrariBindingSource
        '
        Me.ContrariBindingSource.DataSource = Me.PAROLEBindingSource
        Me.ContrariBindingSource.DataMember = "{5714A690-9E19-4785-B7FD-56760E67F858}"
        '
        'PAROLEBindingSource
        '
        Me.PAROLEBindingSource.DataMember = "PAROLE"
        Me.PAROLEBindingSource.DataSource = Me.FrasiDataSet
        '
        'FrasiDataSet
        '
        Me.FrasiDataSet.DataSetName = "frasiDataSet"
        Me.FrasiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SinonimiDataGridView
        '
        Me.SinonimiDataGridView.AllowUserToAddRows = False
        Me.SinonimiDataGridView.AllowUserToDeleteRows = False
        Me.SinonimiDataGridView.AllowUserToOrderColumns = True
        Me.SinonimiDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SinonimiDataGridView.AutoGenerateColumns = False
        Me.SinonimiDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.SinonimiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SinonimiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SinonimiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.SinonimiDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SinonimiDataGridView.DataSource = Me.SinonimiBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SinonimiDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.SinonimiDataGridView.Location = New System.Drawing.Point(3, 22)
        Me.SinonimiDataGridView.Name = "SinonimiDataGridView"
        Me.SinonimiDataGridView.ReadOnly = True
        Me.SinonimiDataGridView.RowHeadersWidth = 51
        Me.SinonimiDataGridView.RowTemplate.Height = 24
        Me.SinonimiDataGridView.Size = New System.Drawing.Size(298, 497)
        Me.SinonimiDataGridView.TabIndex = 11
        Me.SinonimiDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sino"
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 220
        '
        'SinonimiBindingSource
        '
        Me.SinonimiBindingSource.DataSource = Me.PAROLEBindingSource
        Me.SinonimiBindingSource.DataMember = "{244E37E5-E351-44A3-9E49-389589544465}"
        '
        'cmdFinebis
        '
        Me.cmdFinebis.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdFinebis.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdFinebis.Image = CType(resources.GetObject("cmdFinebis.Image"), System.Drawing.Image)
        Me.cmdFinebis.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdFinebis.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdFinebis.Name = "cmdFinebis"
        Me.cmdFinebis.Size = New System.Drawing.Size(23, 22)
        Me.cmdFinebis.Text = "Torna al dizionario"
        Me.cmdFinebis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PAROLEBindingNavigator
        '
        Me.PAROLEBindingNavigator.AddNewItem = Nothing
        Me.PAROLEBindingNavigator.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PAROLEBindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PAROLEBindingNavigator.BindingSource = Me.PAROLEBindingSource
        Me.PAROLEBindingNavigator.CountItem = Nothing
        Me.PAROLEBindingNavigator.DeleteItem = Nothing
        Me.PAROLEBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.PAROLEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdFinebis})
        Me.PAROLEBindingNavigator.Location = New System.Drawing.Point(957, 574)
        Me.PAROLEBindingNavigator.MoveFirstItem = Nothing
        Me.PAROLEBindingNavigator.MoveLastItem = Nothing
        Me.PAROLEBindingNavigator.MoveNextItem = Nothing
        Me.PAROLEBindingNavigator.MovePreviousItem = Nothing
        Me.PAROLEBindingNavigator.Name = "PAROLEBindingNavigator"
        Me.PAROLEBindingNavigator.PositionItem = Nothing
        Me.PAROLEBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.PAROLEBindingNavigator.Size = New System.Drawing.Size(35, 25)
        Me.PAROLEBindingNavigator.TabIndex = 1
        Me.PAROLEBindingNavigator.Text = "BindingNavigator1"
        '
        'etiParo
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.etiParo, 2)
        Me.etiParo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.etiParo.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiParo.ForeColor = System.Drawing.Color.Red
        Me.etiParo.Location = New System.Drawing.Point(3, 0)
        Me.etiParo.Name = "etiParo"
        Me.etiParo.Size = New System.Drawing.Size(468, 29)
        Me.etiParo.TabIndex = 17
        Me.etiParo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rplId
        '
        Me.rplId.FormattingEnabled = True
        Me.rplId.Location = New System.Drawing.Point(687, 9)
        Me.rplId.Name = "rplId"
        Me.rplId.Size = New System.Drawing.Size(101, 17)
        Me.rplId.TabIndex = 18
        Me.rplId.Visible = False
        '
        'ESETextBox
        '
        Me.ESETextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ESETextBox.BackColor = System.Drawing.Color.White
        Me.ESETextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ESETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "ESE", True))
        Me.ESETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESETextBox.ForeColor = System.Drawing.Color.Navy
        Me.ESETextBox.Location = New System.Drawing.Point(16, 403)
        Me.ESETextBox.Multiline = True
        Me.ESETextBox.Name = "ESETextBox"
        Me.ESETextBox.ReadOnly = True
        Me.ESETextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ESETextBox.Size = New System.Drawing.Size(437, 79)
        Me.ESETextBox.TabIndex = 13
        '
        'SIGNITextBox
        '
        Me.SIGNITextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SIGNITextBox.BackColor = System.Drawing.Color.White
        Me.SIGNITextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SIGNITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "SIGNI", True))
        Me.SIGNITextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIGNITextBox.ForeColor = System.Drawing.Color.Green
        Me.SIGNITextBox.Location = New System.Drawing.Point(16, 51)
        Me.SIGNITextBox.Multiline = True
        Me.SIGNITextBox.Name = "SIGNITextBox"
        Me.SIGNITextBox.ReadOnly = True
        Me.SIGNITextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SIGNITextBox.Size = New System.Drawing.Size(437, 72)
        Me.SIGNITextBox.TabIndex = 12
        '
        'GRATextBox
        '
        Me.GRATextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GRATextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GRATextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.GRATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "GRA", True))
        Me.GRATextBox.Location = New System.Drawing.Point(145, 523)
        Me.GRATextBox.Name = "GRATextBox"
        Me.GRATextBox.Size = New System.Drawing.Size(105, 13)
        Me.GRATextBox.TabIndex = 11
        Me.GRATextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SinoLabel1
        '
        Me.SinoLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SinoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SinonimiBindingSource, "sino", True))
        Me.SinoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.SinoLabel1.Location = New System.Drawing.Point(3, 6)
        Me.SinoLabel1.Name = "SinoLabel1"
        Me.SinoLabel1.Size = New System.Drawing.Size(245, 13)
        Me.SinoLabel1.TabIndex = 20
        Me.SinoLabel1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ContraLabel1
        '
        Me.ContraLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ContraLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContrariBindingSource, "contra", True))
        Me.ContraLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ContraLabel1.Location = New System.Drawing.Point(3, 3)
        Me.ContraLabel1.Name = "ContraLabel1"
        Me.ContraLabel1.Size = New System.Drawing.Size(194, 13)
        Me.ContraLabel1.TabIndex = 21
        Me.ContraLabel1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(477, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.TabControl1, 3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(312, 551)
        Me.TabControl1.TabIndex = 22
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.SinoLabel1)
        Me.TabPage1.Controls.Add(Me.SinonimiDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(304, 525)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Significati simili o sinonimi"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.ContraLabel1)
        Me.TabPage2.Controls.Add(Me.ContrariDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(304, 525)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Significati lontani o contrari"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'rplSino
        '
        Me.rplSino.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rplSino.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplSino.ItemStyle = CType(9, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.rplSino.Location = New System.Drawing.Point(3, 20)
        Me.rplSino.Name = "rplSino"
        Me.rplSino.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.rplSino.Size = New System.Drawing.Size(225, 235)
        Me.rplSino.Sorted = True
        Me.rplSino.TabIndex = 23
        '
        'rplContra
        '
        Me.rplContra.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rplContra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplContra.ItemStyle = CType(9, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.rplContra.Location = New System.Drawing.Point(3, 20)
        Me.rplContra.Name = "rplContra"
        Me.rplContra.PaletteMode = CType(6, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.rplContra.Size = New System.Drawing.Size(225, 234)
        Me.rplContra.TabIndex = 24
        '
        'crnVedi
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.crnVedi, 2)
        Me.crnVedi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.crnVedi.Location = New System.Drawing.Point(3, 296)
        Me.crnVedi.Name = "crnVedi"
        '
        'crnVedi.Panel
        '
        Me.crnVedi.Panel.AutoScroll = True
        Me.crnVedi.Panel.Controls.Add(Me.ESETextBox1)
        Me.crnVedi.Panel.Controls.Add(Me.KryptonHeader1)
        Me.crnVedi.Panel.Controls.Add(Me.ESETextBox)
        Me.crnVedi.Panel.Controls.Add(Me.SIGNITextBox)
        Me.crnVedi.Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.crnVedi.Size = New System.Drawing.Size(468, 258)
        Me.crnVedi.TabIndex = 25
        Me.crnVedi.Visible = False
        '
        'ESETextBox1
        '
        Me.ESETextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ESETextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "ESE", True))
        Me.ESETextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESETextBox1.ForeColor = System.Drawing.Color.Navy
        Me.ESETextBox1.Location = New System.Drawing.Point(16, 169)
        Me.ESETextBox1.Multiline = True
        Me.ESETextBox1.Name = "ESETextBox1"
        Me.ESETextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ESETextBox1.Size = New System.Drawing.Size(439, 64)
        Me.ESETextBox1.TabIndex = 14
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonHeader1.Size = New System.Drawing.Size(466, 33)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Text = "Parola"
        Me.KryptonHeader1.Values.Description = "Grammatica"
        Me.KryptonHeader1.Values.Heading = "Parola"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'cmdFine
        '
        Me.cmdFine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFine.Image = CType(resources.GetObject("cmdFine.Image"), System.Drawing.Image)
        Me.cmdFine.Location = New System.Drawing.Point(758, 560)
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.Size = New System.Drawing.Size(31, 24)
        Me.cmdFine.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Torna al dizionario")
        Me.cmdFine.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Il vocabolario"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(173, 17)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "E' un significato lontano di"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 17)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "E' un significato vicino di"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(146, 357)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(105, 13)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmdFine, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.crnVedi, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.etiParo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 9)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(792, 587)
        Me.TableLayoutPanel1.TabIndex = 27
        Me.TableLayoutPanel1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.rplContra)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(240, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(231, 258)
        Me.Panel1.TabIndex = 26
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.rplSino)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(231, 258)
        Me.Panel2.TabIndex = 27
        '
        'PAROLETableAdapter
        '
        Me.PAROLETableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ClearBeforeFill = True
        '
        'ContrariTableAdapter
        '
        Me.ContrariTableAdapter.ClearBeforeFill = True
        '
        'SinonimiTableAdapter
        '
        Me.SinonimiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.acrosticiTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.contrariTableAdapter = Me.ContrariTableAdapter
        Me.TableAdapterManager1.espressioniTableAdapter = Nothing
        Me.TableAdapterManager1.PAROLETableAdapter = Me.PAROLETableAdapter
        Me.TableAdapterManager1.protagonistiTableAdapter = Nothing
        Me.TableAdapterManager1.sinonimiTableAdapter = Me.SinonimiTableAdapter
        Me.TableAdapterManager1.UpdateOrder = testi.frasiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.verbiTableAdapter = Nothing
        '
        'vocapiù
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(798, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GRATextBox)
        Me.Controls.Add(Me.rplId)
        Me.Controls.Add(Me.PAROLEBindingNavigator)
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "vocapiù"
        Me.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ContrariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContrariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAROLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrasiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinonimiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinonimiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAROLEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAROLEBindingNavigator.ResumeLayout(False)
        Me.PAROLEBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.crnVedi.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnVedi.Panel.ResumeLayout(False)
        Me.crnVedi.Panel.PerformLayout()
        CType(Me.crnVedi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnVedi.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FrasiDataSet As testi.frasiDataSet
    Friend WithEvents PAROLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAROLETableAdapter As testi.frasiDataSetTableAdapters.PAROLETableAdapter
    Friend WithEvents TableAdapterManager As testi.frasiDataSetTableAdapters.PAROLETableAdapter
    Friend WithEvents ContrariTableAdapter As testi.frasiDataSetTableAdapters.contrariTableAdapter
    Friend WithEvents ContrariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SinonimiTableAdapter As testi.frasiDataSetTableAdapters.sinonimiTableAdapter
    Friend WithEvents ContrariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SinonimiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SinonimiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cmdFinebis As System.Windows.Forms.ToolStripButton
    Friend WithEvents PAROLEBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents etiParo As System.Windows.Forms.Label
    Friend WithEvents rplId As System.Windows.Forms.ListBox
    Friend WithEvents ESETextBox As System.Windows.Forms.TextBox
    Friend WithEvents SIGNITextBox As System.Windows.Forms.TextBox
    Friend WithEvents GRATextBox As System.Windows.Forms.TextBox
    Friend WithEvents SinoLabel1 As System.Windows.Forms.Label
    Friend WithEvents ContraLabel1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents rplSino As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents rplContra As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents crnVedi As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents cmdFine As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESETextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager1 As testi.frasiDataSetTableAdapters.TableAdapterManager

End Class
