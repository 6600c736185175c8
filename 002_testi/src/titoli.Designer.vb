<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class titoli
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
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(titoli))
        Me.PAROLEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PAROLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrasiDataSet = New testi.frasiDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdFine = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.txtCerca = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdAcaso = New System.Windows.Forms.ToolStripButton()
        Me.PAROLEDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.etiEse = New System.Windows.Forms.Label()
        Me.rplTitoli = New System.Windows.Forms.ListBox()
        Me.PAROLETableAdapter = New testi.frasiDataSetTableAdapters.PAROLETableAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.PAROLEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAROLEBindingNavigator.SuspendLayout()
        CType(Me.PAROLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrasiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAROLEDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PAROLEBindingNavigator
        '
        Me.PAROLEBindingNavigator.AddNewItem = Nothing
        Me.PAROLEBindingNavigator.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PAROLEBindingNavigator.BindingSource = Me.PAROLEBindingSource
        Me.PAROLEBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PAROLEBindingNavigator.DeleteItem = Nothing
        Me.PAROLEBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PAROLEBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PAROLEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.cmdFine, Me.ToolStripLabel1, Me.txtCerca, Me.ToolStripLabel2, Me.ToolStripSeparator1, Me.cmdAcaso})
        Me.PAROLEBindingNavigator.Location = New System.Drawing.Point(0, 549)
        Me.PAROLEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PAROLEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PAROLEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PAROLEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PAROLEBindingNavigator.Name = "PAROLEBindingNavigator"
        Me.PAROLEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PAROLEBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.PAROLEBindingNavigator.Size = New System.Drawing.Size(794, 25)
        Me.PAROLEBindingNavigator.TabIndex = 0
        Me.PAROLEBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'cmdFine
        '
        Me.cmdFine.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cmdFine.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdFine.Image = CType(resources.GetObject("cmdFine.Image"), System.Drawing.Image)
        Me.cmdFine.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.Size = New System.Drawing.Size(23, 22)
        Me.cmdFine.Text = "Torna al testo"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(166, 22)
        Me.ToolStripLabel1.Text = "Il titolo contiene l'espressione:"
        '
        'txtCerca
        '
        Me.txtCerca.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCerca.TextBox.MinimumSize = New System.Drawing.Size(160, 0) ' Mono sizes the box to its text: 0 px when empty
        AddHandler Me.txtCerca.TextBox.Click, AddressOf Me.txtCerca.PerformClick ' Mono does not hand the box's Click to the item
        Me.txtCerca.Name = "txtCerca"
        Me.txtCerca.Size = New System.Drawing.Size(160, 25)
        Me.txtCerca.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel2.Text = " e INVIO"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'cmdAcaso
        '
        Me.cmdAcaso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdAcaso.Image = CType(resources.GetObject("cmdAcaso.Image"), System.Drawing.Image)
        Me.cmdAcaso.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAcaso.Name = "cmdAcaso"
        Me.cmdAcaso.Size = New System.Drawing.Size(23, 22)
        Me.cmdAcaso.Text = "A caso"
        Me.cmdAcaso.ToolTipText = "Sceglie una serie di titoli a caso"
        '
        'PAROLEDataGridView
        '
        Me.PAROLEDataGridView.AllowUserToAddRows = False
        Me.PAROLEDataGridView.AllowUserToDeleteRows = False
        Me.PAROLEDataGridView.AutoGenerateColumns = False
        Me.PAROLEDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PAROLEDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PAROLEDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.PAROLEDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PAROLEDataGridView.DataSource = Me.PAROLEBindingSource
        Me.PAROLEDataGridView.Location = New System.Drawing.Point(5, 53)
        Me.PAROLEDataGridView.Name = "PAROLEDataGridView"
        Me.PAROLEDataGridView.ReadOnly = True
        Me.PAROLEDataGridView.Size = New System.Drawing.Size(780, 382)
        Me.PAROLEDataGridView.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.PAROLEDataGridView, "Fai clic per aggiungere un titolo")
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ESE"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Fai clic sulla riga per scegliere il titolo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 720
        '
        'etiEse
        '
        Me.etiEse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PAROLEBindingSource, "ESE", True))
        Me.etiEse.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etiEse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.etiEse.Location = New System.Drawing.Point(5, 9)
        Me.etiEse.Name = "etiEse"
        Me.etiEse.Size = New System.Drawing.Size(783, 33)
        Me.etiEse.TabIndex = 3
        Me.etiEse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.etiEse.Visible = False
        '
        'rplTitoli
        '
        Me.rplTitoli.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rplTitoli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rplTitoli.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rplTitoli.ForeColor = System.Drawing.Color.Green
        Me.rplTitoli.FormattingEnabled = True
        Me.rplTitoli.ItemHeight = 20
        Me.rplTitoli.Location = New System.Drawing.Point(5, 452)
        Me.rplTitoli.Name = "rplTitoli"
        Me.rplTitoli.Size = New System.Drawing.Size(782, 84)
        Me.rplTitoli.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.rplTitoli, "Fai clic per cancellare un titolo")
        Me.rplTitoli.Visible = False
        '
        'PAROLETableAdapter
        '
        Me.PAROLETableAdapter.ClearBeforeFill = True
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Red
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Titoli"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "i_testi.chm"
        '
        'titoli
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(794, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.rplTitoli)
        Me.Controls.Add(Me.etiEse)
        Me.Controls.Add(Me.PAROLEDataGridView)
        Me.Controls.Add(Me.PAROLEBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpProvider1.SetHelpKeyword(Me, "Titoli")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.KeywordIndex)
        Me.Name = "titoli"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "I titoli"
        Me.ToolTip1.SetToolTip(Me, "F1 Guida")
        CType(Me.PAROLEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAROLEBindingNavigator.ResumeLayout(False)
        Me.PAROLEBindingNavigator.PerformLayout()
        CType(Me.PAROLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrasiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAROLEDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
  Friend WithEvents FrasiDataSet As testi.frasiDataSet
  Friend WithEvents PAROLEBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents PAROLETableAdapter As testi.frasiDataSetTableAdapters.PAROLETableAdapter
  Friend WithEvents PAROLEBindingNavigator As System.Windows.Forms.BindingNavigator
  Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
  Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
  Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
  Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
  Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
  Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents cmdFine As System.Windows.Forms.ToolStripButton
  Friend WithEvents PAROLEDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents txtCerca As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents cmdAcaso As System.Windows.Forms.ToolStripButton
  Friend WithEvents etiEse As System.Windows.Forms.Label
  Friend WithEvents rplTitoli As System.Windows.Forms.ListBox
  Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
