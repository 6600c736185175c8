' Stand-in for the RichTextBoxPrintCtrl control (a RichTextBox that prints itself page by page),
' written from its callers: Stamparepo (001_calendario), Stampa_compo and acrosta (002_testi).
Imports System.Drawing.Printing

Namespace RichTextBoxPrintCtrl.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom within the page margins, word-wrapped, in the control's
        ''' font and colour (Mono has no EM_FORMATRANGE, so formatting runs are not kept).
        ''' Returns where the next page starts: charTo when all the rest fitted.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim t As String = Text
            Dim last As Integer = Math.Min(charTo, t.Length)
            If charFrom < 0 Then charFrom = 0
            If charFrom >= last Then Return charTo
            Dim part As String = t.Substring(charFrom, last - charFrom)
            ' The page is laid out on a 200 dpi picture then drawn as an image: Mono's printer
            ' graphics draw text bigger than they measure it.
            Dim m As Rectangle = e.MarginBounds
            Using b As New Bitmap(Math.Max(2, m.Width * 2), Math.Max(2, m.Height * 2)), f As New StringFormat(StringFormatFlags.LineLimit)
                Dim fitted, lines As Integer
                Using g As Graphics = Graphics.FromImage(b), br As New SolidBrush(ForeColor)
                    g.Clear(Color.White)
                    g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
                    ' Fonts go by the bitmap's dpi: scale it to 200 dpi, margins in its units.
                    g.ScaleTransform(200 / g.DpiX, 200 / g.DpiY)
                    Dim r As New RectangleF(0, 0, m.Width * g.DpiX / 100, m.Height * g.DpiY / 100)
                    ' LineLimit: only whole lines are laid out, so what fits is what gets drawn.
                    g.MeasureString(part, Font, r.Size, f, fitted, lines)
                    If fitted <= 0 Then fitted = 1 ' a line taller than the page: move on all the same
                    fitted = Math.Min(fitted, part.Length)
                    g.DrawString(part.Substring(0, fitted), Font, br, r, f)
                End Using
                e.Graphics.DrawImage(b, m)
                If charFrom + fitted >= last Then Return charTo
                Return charFrom + fitted
            End Using
        End Function

    End Class

End Namespace
