<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class voca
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(voca))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContrariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAROLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrasiDataSet = New testi.frasiDataSet()
        Me.SinonimiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDLabel1 = New System.Windows.Forms.Label()
        Me.PAROLATextBox = New System.Windows.Forms.TextBox()
        Me.PAROLEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.crnRisu = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.imgVerbiSi = New System.Windows.Forms.PictureBox()
        Me.imgVerbiNo = New System.Windows.Forms.PictureBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ESETextBox = New System.Windows.Forms.TextBox()
        Me.SIGNITextBox = New System.Windows.Forms.TextBox()
        Me.GRALabel1 = New System.Windows.Forms.Label()
        Me.PAROLEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.txtPa = New System.Windows.Forms.ToolStripTextBox()
        Me.cmdFine = New System.Windows.Forms.ToolStripButton()
        Me.cmdPiu = New System.Windows.Forms.ToolStripButton()
        Me.cmdSta = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SinonimiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ContrariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SinoLabel1 = New System.Windows.Forms.Label()
        Me.ContraLabel1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PAROLETableAdapter = New testi.frasiDataSetTableAdapters.PAROLETableAdapter()
        Me.TableAdapterManager = New testi.frasiDataSetTableAdapters.PAROLETableAdapter()
        Me.ContrariTableAdapter = New testi.frasiDataSetTableAdapters.contrariTableAdapter()
        Me.SinonimiTableAdapter = New testi.frasiDataSetTableAdapters.sinonimiTableAdapter()
        CType(Me.ContrariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAROLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrasiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinonimiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAROLEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.crnRisu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.crnRisu.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.crnRisu.Panel.SuspendLayout()
        Me.crnRisu.SuspendLayout()
        CType(Me.imgVerbiSi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgVerbiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAROLEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAROLEBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SinonimiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ContrariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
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
        'SinonimiBindingSource
        '
        Me.SinonimiBindingSource.DataSource = Me.PAROLEBindingSource
        Me.SinonimiBindingSource.DataMember = "{244E37E5-E351-44A3-9E49-389589544465}"
        '
        'IDLabel1
        '
        Me.IDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "ID", True))
        Me.IDLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDLabel1.ForeColor = System.Drawing.Color.Black
        Me.IDLabel1.Location = New System.Drawing.Point(294, 359)
        Me.IDLabel1.Name = "IDLabel1"
        Me.IDLabel1.Size = New System.Drawing.Size(26, 14)
        Me.IDLabel1.TabIndex = 17
        Me.IDLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PAROLATextBox
        '
        Me.PAROLATextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PAROLATextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PAROLATextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PAROLATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "PAROLA", True))
        Me.PAROLATextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAROLATextBox.ForeColor = System.Drawing.Color.Red
        Me.PAROLATextBox.Location = New System.Drawing.Point(3, 260)
        Me.PAROLATextBox.Name = "PAROLATextBox"
        Me.PAROLATextBox.ReadOnly = True
        Me.PAROLATextBox.Size = New System.Drawing.Size(272, 14)
        Me.PAROLATextBox.TabIndex = 10
        '
        'PAROLEDataGridView
        '
        Me.PAROLEDataGridView.AllowUserToAddRows = False
        Me.PAROLEDataGridView.AllowUserToDeleteRows = False
        Me.PAROLEDataGridView.AllowUserToOrderColumns = True
        Me.PAROLEDataGridView.AutoGenerateColumns = False
        Me.PAROLEDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PAROLEDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PAROLEDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.PAROLEDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PAROLEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.PAROLEDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PAROLEDataGridView.DataSource = Me.PAROLEBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PAROLEDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.PAROLEDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PAROLEDataGridView.Location = New System.Drawing.Point(3, 31)
        Me.PAROLEDataGridView.Name = "PAROLEDataGridView"
        Me.PAROLEDataGridView.ReadOnly = True
        Me.PAROLEDataGridView.RowTemplate.Height = 24
        Me.PAROLEDataGridView.Size = New System.Drawing.Size(389, 250)
        Me.PAROLEDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PAROLA"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Risultato della ricerca"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 330
        '
        'crnRisu
        '
        Me.crnRisu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.crnRisu.Location = New System.Drawing.Point(3, 287)
        Me.crnRisu.Name = "crnRisu"
        '
        'crnRisu.Panel
        '
        Me.crnRisu.Panel.Controls.Add(Me.imgVerbiSi)
        Me.crnRisu.Panel.Controls.Add(Me.imgVerbiNo)
        Me.crnRisu.Panel.Controls.Add(Me.KryptonHeader1)
        Me.crnRisu.Panel.Controls.Add(Me.ESETextBox)
        Me.crnRisu.Panel.Controls.Add(Me.SIGNITextBox)
        Me.crnRisu.Panel.Controls.Add(Me.GRALabel1)
        Me.crnRisu.Size = New System.Drawing.Size(389, 250)
        Me.crnRisu.TabIndex = 18
        Me.crnRisu.Visible = False
        '
        'imgVerbiSi
        '
        Me.imgVerbiSi.Image = CType(resources.GetObject("imgVerbiSi.Image"), System.Drawing.Image)
        Me.imgVerbiSi.Location = New System.Drawing.Point(271, 92)
        Me.imgVerbiSi.Name = "imgVerbiSi"
        Me.imgVerbiSi.Size = New System.Drawing.Size(16, 16)
        Me.imgVerbiSi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgVerbiSi.TabIndex = 18
        Me.imgVerbiSi.TabStop = False
        Me.imgVerbiSi.Visible = False
        '
        'imgVerbiNo
        '
        Me.imgVerbiNo.Image = CType(resources.GetObject("imgVerbiNo.Image"), System.Drawing.Image)
        Me.imgVerbiNo.Location = New System.Drawing.Point(293, 89)
        Me.imgVerbiNo.Name = "imgVerbiNo"
        Me.imgVerbiNo.Size = New System.Drawing.Size(16, 16)
        Me.imgVerbiNo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.imgVerbiNo.TabIndex = 17
        Me.imgVerbiNo.TabStop = False
        Me.imgVerbiNo.Visible = False
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        Me.KryptonHeader1.Size = New System.Drawing.Size(387, 31)
        Me.KryptonHeader1.TabIndex = 16
        Me.KryptonHeader1.Text = "Parola"
        Me.KryptonHeader1.Values.Description = "Grammatica"
        Me.KryptonHeader1.Values.Heading = "Parola"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'ESETextBox
        '
        Me.ESETextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ESETextBox.BackColor = System.Drawing.Color.White
        Me.ESETextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ESETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "ESE", True))
        Me.ESETextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ESETextBox.ForeColor = System.Drawing.Color.Navy
        Me.ESETextBox.Location = New System.Drawing.Point(8, 125)
        Me.ESETextBox.Multiline = True
        Me.ESETextBox.Name = "ESETextBox"
        Me.ESETextBox.ReadOnly = True
        Me.ESETextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ESETextBox.Size = New System.Drawing.Size(370, 106)
        Me.ESETextBox.TabIndex = 13
        '
        'SIGNITextBox
        '
        Me.SIGNITextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SIGNITextBox.BackColor = System.Drawing.Color.White
        Me.SIGNITextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SIGNITextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "SIGNI", True))
        Me.SIGNITextBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SIGNITextBox.ForeColor = System.Drawing.Color.Green
        Me.SIGNITextBox.Location = New System.Drawing.Point(8, 54)
        Me.SIGNITextBox.Multiline = True
        Me.SIGNITextBox.Name = "SIGNITextBox"
        Me.SIGNITextBox.ReadOnly = True
        Me.SIGNITextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SIGNITextBox.Size = New System.Drawing.Size(370, 63)
        Me.SIGNITextBox.TabIndex = 12
        '
        'GRALabel1
        '
        Me.GRALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "GRA", True))
        Me.GRALabel1.Location = New System.Drawing.Point(308, 89)
        Me.GRALabel1.Name = "GRALabel1"
        Me.GRALabel1.Size = New System.Drawing.Size(70, 14)
        Me.GRALabel1.TabIndex = 20
        Me.GRALabel1.Text = "Label1"
        Me.GRALabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PAROLEBindingNavigator
        '
        Me.PAROLEBindingNavigator.AddNewItem = Nothing
        Me.PAROLEBindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PAROLEBindingNavigator.BindingSource = Me.PAROLEBindingSource
        Me.TableLayoutPanel1.SetColumnSpan(Me.PAROLEBindingNavigator, 2)
        Me.PAROLEBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PAROLEBindingNavigator.DeleteItem = Nothing
        Me.PAROLEBindingNavigator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PAROLEBindingNavigator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PAROLEBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PAROLEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripLabel1, Me.txtPa, Me.cmdFine, Me.cmdPiu, Me.cmdSta})
        Me.PAROLEBindingNavigator.Location = New System.Drawing.Point(0, 540)
        Me.PAROLEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PAROLEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PAROLEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PAROLEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PAROLEBindingNavigator.Name = "PAROLEBindingNavigator"
        Me.PAROLEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PAROLEBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.PAROLEBindingNavigator.Size = New System.Drawing.Size(791, 31)
        Me.PAROLEBindingNavigator.TabIndex = 0
        Me.PAROLEBindingNavigator.TabStop = True
        Me.PAROLEBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 28)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 28)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 28)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(40, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 28)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 28)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(305, 28)
        Me.ToolStripLabel1.Text = "Scrivi la parola che vuoi ricercare e conferma con INVIO: "
        '
        'txtPa
        '
        Me.txtPa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPa.ForeColor = System.Drawing.Color.Red
        Me.txtPa.TextBox.MinimumSize = New System.Drawing.Size(150, 0) ' Mono sizes the box to its text: 0 px when empty
        AddHandler Me.txtPa.TextBox.Click, AddressOf Me.txtPa.PerformClick ' Mono does not hand the box's Click to the item
        Me.txtPa.Name = "txtPa"
        Me.txtPa.Size = New System.Drawing.Size(150, 31)
        Me.txtPa.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdFine
        '
        Me.cmdFine.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdFine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdFine.Image = CType(resources.GetObject("cmdFine.Image"), System.Drawing.Image)
        Me.cmdFine.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdFine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.Size = New System.Drawing.Size(23, 28)
        Me.cmdFine.Text = "Fine"
        Me.cmdFine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdFine.ToolTipText = "Torna alla finestra principale"
        '
        'cmdPiu
        '
        Me.cmdPiu.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdPiu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdPiu.Image = CType(resources.GetObject("cmdPiu.Image"), System.Drawing.Image)
        Me.cmdPiu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdPiu.Name = "cmdPiu"
        Me.cmdPiu.Size = New System.Drawing.Size(23, 28)
        Me.cmdPiu.Text = "Approfondisci"
        Me.cmdPiu.Visible = False
        '
        'cmdSta
        '
        Me.cmdSta.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdSta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSta.Image = CType(resources.GetObject("cmdSta.Image"), System.Drawing.Image)
        Me.cmdSta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSta.Name = "cmdSta"
        Me.cmdSta.Size = New System.Drawing.Size(23, 28)
        Me.cmdSta.Text = "Stampa"
        Me.cmdSta.ToolTipText = "Stampa scheda parola"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(398, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.TabControl1, 2)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(390, 506)
        Me.TabControl1.TabIndex = 17
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.SinonimiDataGridView)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(382, 480)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Significati simili vicini o sinonimi"
        '
        'SinonimiDataGridView
        '
        Me.SinonimiDataGridView.AllowUserToAddRows = False
        Me.SinonimiDataGridView.AllowUserToDeleteRows = False
        Me.SinonimiDataGridView.AllowUserToOrderColumns = True
        Me.SinonimiDataGridView.AutoGenerateColumns = False
        Me.SinonimiDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SinonimiDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SinonimiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SinonimiDataGridView.ColumnHeadersVisible = False
        Me.SinonimiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.SinonimiDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SinonimiDataGridView.DataSource = Me.SinonimiBindingSource
        Me.SinonimiDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SinonimiDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.SinonimiDataGridView.Name = "SinonimiDataGridView"
        Me.SinonimiDataGridView.ReadOnly = True
        Me.SinonimiDataGridView.RowTemplate.Height = 24
        Me.SinonimiDataGridView.Size = New System.Drawing.Size(376, 474)
        Me.SinonimiDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sino"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 300
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.ContrariDataGridView)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(382, 480)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Significati lontani o contrari"
        '
        'ContrariDataGridView
        '
        Me.ContrariDataGridView.AllowUserToAddRows = False
        Me.ContrariDataGridView.AllowUserToDeleteRows = False
        Me.ContrariDataGridView.AllowUserToOrderColumns = True
        Me.ContrariDataGridView.AutoGenerateColumns = False
        Me.ContrariDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ContrariDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ContrariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ContrariDataGridView.ColumnHeadersVisible = False
        Me.ContrariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.ContrariDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContrariDataGridView.DataSource = Me.ContrariBindingSource
        Me.ContrariDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContrariDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ContrariDataGridView.Name = "ContrariDataGridView"
        Me.ContrariDataGridView.ReadOnly = True
        Me.ContrariDataGridView.RowHeadersWidth = 51
        Me.ContrariDataGridView.RowTemplate.Height = 24
        Me.ContrariDataGridView.Size = New System.Drawing.Size(376, 474)
        Me.ContrariDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "contra"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'SinoLabel1
        '
        Me.SinoLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SinoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SinonimiBindingSource, "sino", True))
        Me.SinoLabel1.ForeColor = System.Drawing.Color.Blue
        Me.SinoLabel1.Location = New System.Drawing.Point(559, 3)
        Me.SinoLabel1.Name = "SinoLabel1"
        Me.SinoLabel1.Size = New System.Drawing.Size(235, 15)
        Me.SinoLabel1.TabIndex = 13
        Me.SinoLabel1.Text = "Label2"
        '
        'ContraLabel1
        '
        Me.ContraLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContrariBindingSource, "contra", True))
        Me.ContraLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ContraLabel1.Location = New System.Drawing.Point(405, 3)
        Me.ContraLabel1.Name = "ContraLabel1"
        Me.ContraLabel1.Size = New System.Drawing.Size(244, 15)
        Me.ContraLabel1.TabIndex = 14
        Me.ContraLabel1.Text = "Label2"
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
        Me.Label1.Size = New System.Drawing.Size(213, 28)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "IL DIZIONARIO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PAROLEBindingNavigator, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.crnRisu, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PAROLEDataGridView, 0, 1)
        Me.TableLayoutPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(791, 571)
        Me.TableLayoutPanel1.TabIndex = 21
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
        'voca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.IDLabel1)
        Me.Controls.Add(Me.PAROLATextBox)
        Me.Controls.Add(Me.ContraLabel1)
        Me.Controls.Add(Me.SinoLabel1)
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "voca"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Il dizionario"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ContrariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAROLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrasiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinonimiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAROLEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.crnRisu.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnRisu.Panel.ResumeLayout(False)
        Me.crnRisu.Panel.PerformLayout()
        CType(Me.crnRisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.crnRisu.ResumeLayout(False)
        CType(Me.imgVerbiSi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgVerbiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAROLEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAROLEBindingNavigator.ResumeLayout(False)
        Me.PAROLEBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.SinonimiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ContrariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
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
    Friend WithEvents SinonimiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAROLATextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel1 As System.Windows.Forms.Label
    Friend WithEvents PAROLEDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents crnRisu As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents imgVerbiSi As System.Windows.Forms.PictureBox
    Friend WithEvents imgVerbiNo As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ESETextBox As System.Windows.Forms.TextBox
    Friend WithEvents SIGNITextBox As System.Windows.Forms.TextBox
    Friend WithEvents GRALabel1 As System.Windows.Forms.Label
    Friend WithEvents PAROLEBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SinoLabel1 As System.Windows.Forms.Label
    Friend WithEvents SinonimiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ContraLabel1 As System.Windows.Forms.Label
    Friend WithEvents ContrariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtPa As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents cmdFine As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdPiu As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSta As System.Windows.Forms.ToolStripButton
End Class
