' Stand-in for the Dundas Chart for Windows Forms control (Dundas.Charting.WinControl), written
' from its callers in 002_testi (grafo_esplora). A plain bar chart: titles, the first chart area
' with its Y grid, X custom labels, the series' bars and value labels. Appearance settings that
' only style the original (3D, skins, markers, legends...) are kept and not used.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Namespace Dundas.Charting.WinControl

    Public Enum ChartColorPalette : None : Light : Pastel : End Enum
    Public Enum ChartDashStyle : NotSet : Dash : Solid : End Enum
    Public Enum GridTick : None : All : End Enum
    Public Enum LightStyle : None : Realistic : End Enum
    Public Enum MarkerStyle : None : Diamond : Triangle : End Enum
    Public Enum BorderSkinStyle : None : Emboss : End Enum
    ''' <summary>A list whose items can also be found by Name.</summary>
    Public Class NamedCollection(Of T As NamedElement)
        Inherits Collection(Of T)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each x As T In Me
                    If String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase) Then Return x
                Next
                Throw New ArgumentException("No element named " & name)
            End Get
        End Property
    End Class

    Public MustInherit Class NamedElement
        Public Property Name As String = ""
    End Class

    Public Class Title
        Inherits NamedElement
        Public Property Text As String = ""
        Public Property Font As New Font("Arial", 10)
        Public Property Color As Color = Color.Black
    End Class

    Public Class Legend
        Inherits NamedElement
        ' Kept, not drawn.
        Public Enabled As Boolean = True, BackColor, BorderColor As Color, ShadowOffset As Integer
    End Class

    Public Class Area3DStyle
        Public Clustered, Enable3D As Boolean, Light As LightStyle ' kept, not drawn
    End Class

    Public Class LabelStyle
        Public Property Font As New Font("Arial", 8)
        Public Property Format As String = ""
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Gray
        Public Property LineStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class CustomLabel
        Public Property From As Double
        Public Property [To] As Double
        Public Property Text As String
        Public Property GridTick As GridTick
    End Class

    Public Class CustomLabelsCollection
        Inherits Collection(Of CustomLabel)
        ''' <summary>A label centred between fromPosition and toPosition; returns its index.</summary>
        Public Overloads Function Add(ByVal fromPosition As Double, ByVal toPosition As Double, ByVal text As String) As Integer
            Add(New CustomLabel With {.From = fromPosition, .To = toPosition, .Text = text})
            Return Count - 1
        End Function
    End Class

    Public Class Axis
        Public Interlaced, LabelsAutoFit As Boolean ' kept, not drawn
        Public Property LabelStyle As New LabelStyle
        Public Property LineColor As Color = Color.Black
        Public Property MajorGrid As New Grid
        Public Property CustomLabels As New CustomLabelsCollection
    End Class

    Public Class ChartArea
        Inherits NamedElement
        Public Property Area3DStyle As New Area3DStyle
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property AxisX2 As New Axis
        Public Property AxisY2 As New Axis
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public Property BorderStyle As ChartDashStyle
        Public ShadowOffset As Integer ' kept, not drawn
    End Class

    Public Class DataPoint
        ''' <summary>0 means "not given": the point then sits at its position in the list (1, 2...).</summary>
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        Public Property Label As String = ""
        Public Property Color As Color = Color.Empty
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddY(ByVal yValue As Double) As Integer
            Add(New DataPoint With {.YValues = {yValue}})
            Return Count - 1
        End Function

        ''' <summary>A numeric X is the position; any other X becomes the point's axis label.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Double) As Integer
            Dim p As New DataPoint With {.YValues = {yValue}}
            If TypeOf xValue Is String OrElse Not IsNumeric(xValue) Then p.AxisLabel = CStr(xValue) Else p.XValue = CDbl(xValue)
            Add(p)
            Return Count - 1
        End Function

        ''' <summary>The first point with the greatest Y value (Nothing when empty).</summary>
        Public Function FindMaxValue() As DataPoint
            Dim best As DataPoint = Nothing
            For Each p As DataPoint In Me
                If best Is Nothing OrElse p.YValues(0) > best.YValues(0) Then best = p
            Next
            Return best
        End Function
    End Class

    Public Class Series
        Inherits NamedElement
        Public Property Points As New DataPointCollection
        Public Property Color As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Font As New Font("Arial", 8)
        Public Property LabelFormat As String = ""
        Public Property ShowLabelAsValue As Boolean
        ' Kept, not drawn.
        Public CustomAttributes As String, MarkerColor As Color, MarkerSize, ShadowOffset As Integer, MarkerStyle As MarkerStyle
    End Class

    ' The frame and toolbar skins: kept, not drawn.
    Public Class BorderSkin
        Public FrameBackColor, FrameBackGradientEndColor, PageColor As Color, SkinStyle As BorderSkinStyle
    End Class

    Public Class ChartToolbar
        Public BorderSkin As New BorderSkin
    End Class

    Public Class ChartUI
        Public Toolbar As New ChartToolbar
    End Class

    Public Class PrintingManager
        Private ReadOnly chart As Chart

        Friend Sub New(ByVal owner As Chart)
            chart = owner
        End Sub

        ''' <summary>Prints the chart on one page, after the print dialog if asked.</summary>
        Public Sub Print(ByVal showPrintDialog As Boolean)
            Dim doc As PrintDocument = Document()
            If showPrintDialog Then
                Using d As New PrintDialog()
                    d.Document = doc
                    If d.ShowDialog() <> DialogResult.OK Then Return
                End Using
            End If
            doc.Print()
        End Sub

        Friend Function Document() As PrintDocument
            Dim doc As New PrintDocument()
            doc.DocumentName = If(chart.Name, "chart")
            AddHandler doc.PrintPage,
                Sub(s As Object, e As PrintPageEventArgs)
                    ' The on-screen picture at twice the pixels, as wide as the margins allow (drawn
                    ' as an image: Mono's printer graphics misplace text drawn straight on them).
                    Dim m As Rectangle = e.MarginBounds
                    Dim w As Integer = Math.Max(1, chart.Width), h As Integer = Math.Max(1, chart.Height)
                    Dim k As Double = Math.Min(m.Width / w, m.Height / h)
                    Using b As New Bitmap(2 * w, 2 * h), g As Graphics = Graphics.FromImage(b)
                        g.ScaleTransform(2, 2)
                        chart.Draw(g, New Rectangle(0, 0, w, h))
                        e.Graphics.DrawImage(b, New Rectangle(m.X, m.Y, CInt(w * k), CInt(h * k)))
                    End Using
                End Sub
            Return doc
        End Function
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property Titles As New NamedCollection(Of Title)
        Public Property ChartAreas As New NamedCollection(Of ChartArea)
        Public Property Series As New NamedCollection(Of Series)
        Public Property Legends As New NamedCollection(Of Legend)
        Public Property Palette As ChartColorPalette
        ' Kept, not drawn.
        Public BackGradientEndColor, BorderLineColor As Color, BorderSkin As New BorderSkin, UI As New ChartUI
        Public ReadOnly Property Printing As PrintingManager

        Public Sub New()
            Printing = New PrintingManager(Me)
            BackColor = Color.White
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ' Where each point of a series stands on the X axis.
        Private Shared Function PosX(ByVal s As Series, ByVal i As Integer) As Double
            Dim x As Double = s.Points(i).XValue
            Return If(x = 0, i + 1, x)
        End Function

        ''' <summary>Draws the whole chart into bounds (screen and printed page alike).</summary>
        Friend Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, bounds)
            End Using
            Dim top As Single = bounds.Top + 6
            For Each t As Title In Titles
                If t.Text <> "" Then
                    Dim sz As SizeF = g.MeasureString(t.Text, t.Font)
                    Using b As New SolidBrush(t.Color)
                        g.DrawString(t.Text, t.Font, b, bounds.Left + (bounds.Width - sz.Width) / 2, top)
                    End Using
                    top += sz.Height + 4
                End If
            Next
            If ChartAreas.Count = 0 Then Return
            ' Only the first chart area is drawn, and every series goes into it. Dundas draws each
            ' of its chart areas.
            Dim a As ChartArea = ChartAreas(0)

            ' Ranges: X from half a step before the first point to half a step after the last;
            ' Y from 0 to the greatest value rounded up to a 1, 2 or 5 step.
            Dim xMax As Double = 1, yMax As Double = 0, whole As Boolean = True
            For Each s As Series In Series
                For i As Integer = 0 To s.Points.Count - 1
                    Dim y As Double = s.Points(i).YValues(0)
                    xMax = Math.Max(xMax, PosX(s, i))
                    yMax = Math.Max(yMax, y)
                    whole = whole AndAlso y = Math.Floor(y)
                Next
            Next
            For Each c As CustomLabel In a.AxisX.CustomLabels
                xMax = Math.Max(xMax, (c.From + c.To) / 2)
            Next
            If yMax <= 0 Then yMax = 1
            Dim stp As Double = Math.Pow(10, Math.Floor(Math.Log10(yMax / 5)))
            If yMax / stp > 25 Then
                stp *= 5
            ElseIf yMax / stp > 10 Then
                stp *= 2
            End If
            If whole Then stp = Math.Max(1, stp) ' counts: no steps between whole numbers
            yMax = Math.Ceiling(yMax / stp) * stp

            Dim yf As Font = a.AxisY.LabelStyle.Font, xf As Font = a.AxisX.LabelStyle.Font
            Dim lw As Single = g.MeasureString(yMax.ToString(a.AxisY.LabelStyle.Format), yf).Width + 8
            Dim lh As Single = xf.GetHeight(g) + 10
            Dim p As New RectangleF(bounds.Left + lw + 6, top + 14, bounds.Width - lw - 18, bounds.Bottom - top - 14 - lh - 8)
            If p.Width < 10 OrElse p.Height < 10 Then Return
            Dim x0 As Double = 0.5, x1 As Double = xMax + 0.5
            Dim sx = Function(x As Double) CSng(p.Left + (x - x0) / (x1 - x0) * p.Width)
            Dim sy = Function(y As Double) CSng(p.Bottom - y / yMax * p.Height)

            Using b As New SolidBrush(a.BackColor)
                g.FillRectangle(b, p)
            End Using
            Using gp As New Pen(a.AxisY.MajorGrid.LineColor), tb As New SolidBrush(ForeColor)
                If a.AxisY.MajorGrid.LineStyle = ChartDashStyle.Dash Then gp.DashStyle = DashStyle.Dash
                Dim y As Double = 0
                While y <= yMax + stp / 2
                    g.DrawLine(gp, p.Left, sy(y), p.Right, sy(y))
                    Dim s As String = y.ToString(a.AxisY.LabelStyle.Format)
                    Dim sz As SizeF = g.MeasureString(s, yf)
                    g.DrawString(s, yf, tb, p.Left - sz.Width - 4, sy(y) - sz.Height / 2)
                    y += stp
                End While
                ' X labels: the custom ones, else each point's axis label (or its position).
                Dim labels As New List(Of CustomLabel)(a.AxisX.CustomLabels)
                If labels.Count = 0 AndAlso Series.Count > 0 Then
                    Dim s As Series = Series(0)
                    For i As Integer = 0 To s.Points.Count - 1
                        Dim t As String = s.Points(i).AxisLabel
                        labels.Add(New CustomLabel With {.From = PosX(s, i) - 0.5, .To = PosX(s, i) + 0.5, .Text = If(t <> "", t, PosX(s, i).ToString())})
                    Next
                End If
                For Each c As CustomLabel In labels
                    Dim sz As SizeF = g.MeasureString(c.Text, xf)
                    g.DrawString(c.Text, xf, tb, (sx(c.From) + sx(c.To) - sz.Width) / 2, p.Bottom + 5)
                Next
            End Using

            ' Bars: side by side when there are several series, in the point's, the series' or the
            ' palette's colour, with the value (or the point's label) above.
            Dim n As Integer = Math.Max(1, Series.Count)
            Dim bw As Double = 0.8 / n
            For k As Integer = 0 To Series.Count - 1
                Dim s As Series = Series(k)
                For i As Integer = 0 To s.Points.Count - 1
                    Dim pt As DataPoint = s.Points(i)
                    ' A negative value gives no bar here, because the Y axis always starts at 0.
                    ' Dundas widens its automatic axis below zero and draws the column downward.
                    Dim v As Double = Math.Max(0, Math.Min(yMax, pt.YValues(0)))
                    Dim l As Single = sx(PosX(s, i) - 0.4 + k * bw), r As Single = sx(PosX(s, i) - 0.4 + (k + 1) * bw)
                    Dim rc As New RectangleF(l, sy(v), Math.Max(1, r - l), Math.Max(0, p.Bottom - sy(v)))
                    Dim col As Color = If(Not pt.Color.IsEmpty, pt.Color, If(Not s.Color.IsEmpty, s.Color, PaletteColor(k)))
                    If rc.Height > 0 Then
                        Using br As New LinearGradientBrush(New RectangleF(rc.X - 1, rc.Y, rc.Width + 2, rc.Height), col, ControlPaint.Dark(col), LinearGradientMode.Horizontal)
                            g.FillRectangle(br, rc)
                        End Using
                        Using bp As New Pen(If(s.BorderColor.IsEmpty, ControlPaint.Dark(col), s.BorderColor))
                            g.DrawRectangle(bp, rc.X, rc.Y, rc.Width, rc.Height)
                        End Using
                    End If
                    Dim txt As String = If(pt.Label <> "", pt.Label, If(s.ShowLabelAsValue, pt.YValues(0).ToString(s.LabelFormat), ""))
                    If txt <> "" Then
                        Dim sz As SizeF = g.MeasureString(txt, s.Font)
                        Using tb As New SolidBrush(ForeColor)
                            g.DrawString(txt, s.Font, tb, (l + r - sz.Width) / 2, rc.Top - sz.Height - 1)
                        End Using
                    End If
                Next
            Next

            Using ap As New Pen(a.AxisX.LineColor), yp As New Pen(a.AxisY.LineColor), bp As New Pen(a.BorderColor)
                If a.BorderStyle <> ChartDashStyle.NotSet Then g.DrawRectangle(bp, p.X, p.Y, p.Width, p.Height)
                g.DrawLine(ap, p.Left, p.Bottom, p.Right, p.Bottom)
                g.DrawLine(yp, p.Left, p.Top, p.Left, p.Bottom)
            End Using
        End Sub

        Private Function PaletteColor(ByVal k As Integer) As Color
            Dim light As Color() = {Color.Khaki, Color.LightSteelBlue, Color.LightPink, Color.PaleGreen}
            Dim pastel As Color() = {Color.SkyBlue, Color.LimeGreen, Color.MediumOrchid, Color.LightCoral}
            Dim other As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed}
            Dim cs As Color() = If(Palette = ChartColorPalette.Light, light, If(Palette = ChartColorPalette.Pastel, pastel, other))
            Return cs(k Mod cs.Length)
        End Function
    End Class

End Namespace
