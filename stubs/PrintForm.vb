' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Visual Basic Power Packs),
' written from its callers in 001_calendario (stampa_leggi, stampa_aggio, stampa_modello).
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>Prints the picture of a form's client area, children included.</summary>
    Public Class PrintForm
        Inherits Component

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub Print()
            Dim doc As PrintDocument = Document()
            If PrintAction = PrintAction.PrintToPreview Then
                Using d As New PrintPreviewDialog()
                    d.Document = doc
                    d.ShowDialog()
                End Using
            Else
                doc.Print()
            End If
        End Sub

        ''' <summary>A document of one page holding the form's picture as it is now.</summary>
        Friend Function Document() As PrintDocument
            Dim pic As Bitmap = Picture()
            Dim doc As New PrintDocument()
            doc.DocumentName = DocumentName
            ' Settings saved on another system may name a printer that is not here.
            If PrinterSettings IsNot Nothing AndAlso PrinterSettings.IsValid Then doc.PrinterSettings = PrinterSettings
            If PrintAction = PrintAction.PrintToFile Then
                doc.PrinterSettings.PrintToFile = True
                doc.PrinterSettings.PrintFileName = PrintFileName
            End If
            AddHandler doc.PrintPage,
                Sub(s As Object, e As PrintPageEventArgs)
                    ' Pixels are taken as hundredths of an inch; shrink only when the page is smaller.
                    Dim m As Rectangle = e.MarginBounds
                    Dim k As Double = Math.Min(1.0, Math.Min(m.Width / pic.Width, m.Height / pic.Height))
                    e.Graphics.DrawImage(pic, New Rectangle(m.X, m.Y, CInt(pic.Width * k), CInt(pic.Height * k)))
                    e.HasMorePages = False
                End Sub
            Return doc
        End Function

        ''' <summary>The client area with each visible child drawn over it.</summary>
        Friend Function Picture() As Bitmap
            Dim sz As Size = Form.ClientSize
            Dim bmp As New Bitmap(Math.Max(1, sz.Width), Math.Max(1, sz.Height))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Form.BackColor)
                DrawInto(Form, g)
            End Using
            Return bmp
        End Function

        ' Mono's Control.DrawToBitmap paints the control's client area alone: no children, no
        ' border. Draw each child, back to front, at its place inside the form's client area.
        Private Sub DrawInto(ByVal c As Control, ByVal g As Graphics)
            Dim cs As Size = c.ClientSize
            If cs.Width > 0 AndAlso cs.Height > 0 Then
                Using b As New Bitmap(cs.Width, cs.Height)
                    c.DrawToBitmap(b, New Rectangle(Point.Empty, cs))
                    g.DrawImageUnscaled(b, Form.PointToClient(c.PointToScreen(Point.Empty)))
                End Using
            End If
            Dim bs As BorderStyle = BorderStyle.None
            If TypeOf c Is Label Then bs = CType(c, Label).BorderStyle
            If TypeOf c Is Panel Then bs = CType(c, Panel).BorderStyle
            If bs <> BorderStyle.None Then
                Dim r As Rectangle = Form.RectangleToClient(c.Parent.RectangleToScreen(c.Bounds))
                If bs = BorderStyle.FixedSingle Then
                    ControlPaint.DrawBorder(g, r, Color.Black, ButtonBorderStyle.Solid)
                Else
                    ControlPaint.DrawBorder3D(g, r, Border3DStyle.Sunken)
                End If
            End If
            For i As Integer = c.Controls.Count - 1 To 0 Step -1
                Dim ch As Control = c.Controls(i)
                If ch.Visible Then DrawInto(ch, g)
            Next
        End Sub

    End Class

End Namespace
