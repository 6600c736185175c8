<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stamparepo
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stamparepo))
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.RichTextBoxPrintCtrl1 = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdFine = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPrint = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPrintPreview = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPageSetup = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'RichTextBoxPrintCtrl1
        '
        Me.RichTextBoxPrintCtrl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxPrintCtrl1.BackColor = System.Drawing.Color.White
        Me.RichTextBoxPrintCtrl1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxPrintCtrl1.Location = New System.Drawing.Point(15, 12)
        Me.RichTextBoxPrintCtrl1.Name = "RichTextBoxPrintCtrl1"
        Me.RichTextBoxPrintCtrl1.ReadOnly = True
        Me.RichTextBoxPrintCtrl1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBoxPrintCtrl1.Size = New System.Drawing.Size(770, 533)
        Me.RichTextBoxPrintCtrl1.TabIndex = 3
        Me.RichTextBoxPrintCtrl1.Text = ""
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Red
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Stampa il testo"
        '
        'cmdFine
        '
        Me.cmdFine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFine.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        Me.cmdFine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFine.Location = New System.Drawing.Point(668, 551)
        Me.cmdFine.Name = "cmdFine"
        Me.cmdFine.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.cmdFine.Size = New System.Drawing.Size(117, 39)
        Me.cmdFine.TabIndex = 28
        Me.cmdFine.Text = "Fine"
        Me.ToolTip1.SetToolTip(Me.cmdFine, "Torna al testo")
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
        Me.btnPrint.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Location = New System.Drawing.Point(528, 551)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.btnPrint.Size = New System.Drawing.Size(117, 39)
        Me.btnPrint.TabIndex = 29
        Me.btnPrint.Text = "Stampa"
        Me.ToolTip1.SetToolTip(Me.btnPrint, "Avvia la stampa del documento")
        Me.btnPrint.Values.ExtraText = ""
        Me.btnPrint.Values.Image = CType(resources.GetObject("btnPrint.Values.Image"), System.Drawing.Image)
        Me.btnPrint.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnPrint.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnPrint.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnPrint.Values.Text = "Stampa"
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintPreview.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        Me.btnPrintPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintPreview.Location = New System.Drawing.Point(209, 551)
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.btnPrintPreview.Size = New System.Drawing.Size(174, 39)
        Me.btnPrintPreview.TabIndex = 30
        Me.btnPrintPreview.Text = "Anteprima"
        Me.ToolTip1.SetToolTip(Me.btnPrintPreview, "Osserva l'anteprima del documento")
        Me.btnPrintPreview.Values.ExtraText = "stampa"
        Me.btnPrintPreview.Values.Image = CType(resources.GetObject("btnPrintPreview.Values.Image"), System.Drawing.Image)
        Me.btnPrintPreview.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnPrintPreview.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnPrintPreview.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnPrintPreview.Values.Text = "Anteprima"
        '
        'btnPageSetup
        '
        Me.btnPageSetup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPageSetup.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        Me.btnPageSetup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPageSetup.Location = New System.Drawing.Point(15, 551)
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        Me.btnPageSetup.Size = New System.Drawing.Size(174, 39)
        Me.btnPageSetup.TabIndex = 31
        Me.btnPageSetup.Text = "Imposta"
        Me.ToolTip1.SetToolTip(Me.btnPageSetup, "Definisci i margini della pagina")
        Me.btnPageSetup.Values.ExtraText = "pagina"
        Me.btnPageSetup.Values.Image = CType(resources.GetObject("btnPageSetup.Values.Image"), System.Drawing.Image)
        Me.btnPageSetup.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnPageSetup.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnPageSetup.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnPageSetup.Values.Text = "Imposta"
        '
        'Stamparepo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.btnPageSetup)
        Me.Controls.Add(Me.btnPrintPreview)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.cmdFine)
        Me.Controls.Add(Me.RichTextBoxPrintCtrl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Stamparepo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stampa"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
   Friend WithEvents RichTextBoxPrintCtrl1 As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
   Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
   Friend WithEvents cmdFine As ComponentFactory.Krypton.Toolkit.KryptonButton
   Friend WithEvents btnPrint As ComponentFactory.Krypton.Toolkit.KryptonButton
   Friend WithEvents btnPrintPreview As ComponentFactory.Krypton.Toolkit.KryptonButton
   Friend WithEvents btnPageSetup As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
