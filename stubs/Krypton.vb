' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which can't be had here.
' Written from the project's designers and code: the controls are plain Windows Forms controls
' that show their Values text, extra text and image and raise the usual events. Palettes, styles
' and state trees only styled the real renderer: here they take the designers' values and change
' nothing, but for the StateNormal colours of a KryptonPanel, which it paints.
Imports System.ComponentModel
Imports System.Dynamic

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteMode
        [Global]
        ProfessionalSystem
        ProfessionalOffice2003
        Office2007Blue
        Office2007Silver
        Office2010Blue
        Office2010Silver
        Office2010Black
        SparkleOrange
        SparklePurple
        Custom
    End Enum

    Public Enum PaletteModeManager
        ProfessionalSystem
        Custom
    End Enum

    Public Enum ButtonStyle
        Standalone
        Alternate
        Custom2
        Gallery
        NavigatorOverflow
        ButtonSpec
    End Enum

    Public Enum LabelStyle
        NormalControl
        BoldControl
        TitlePanel
    End Enum

    Public Enum PaletteBackStyle
        PanelStandardBezel
        PanelCustom1
        InputControlStandardBezel
        GridBackgroundList
        GridBackgroundSheet
        GridBackgroundCustom1
    End Enum

    Public Enum PaletteBorderStyle
        InputControlStandardBezel
    End Enum

    Public Enum PaletteColorStyle
        Solid
        LinearVertical
    End Enum

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        All = 15
    End Enum

    ''' <summary>A style tree: any member read is a further branch, any member set is kept.</summary>
    Public Class StyleValues
        Inherits DynamicObject
        Private ReadOnly values As New Dictionary(Of String, Object)

        Public Overrides Function TryGetMember(ByVal binder As GetMemberBinder, ByRef result As Object) As Boolean
            If Not values.TryGetValue(binder.Name, result) Then
                result = New StyleValues
                values(binder.Name) = result
            End If
            Return True
        End Function

        Public Overrides Function TrySetMember(ByVal binder As SetMemberBinder, ByVal value As Object) As Boolean
            values(binder.Name) = value
            Return True
        End Function
    End Class

    ''' <summary>
    ''' The texts and image of a control. Each change is handed to the control's show action
    ''' as the visible text (the non-empty texts side by side) and the image.
    ''' </summary>
    Public Class ContentValues
        Private ReadOnly show As Action(Of String, Image)
        Private t As String = "", extra As String = "", h As String = "", d As String = ""
        Private img As Image
        Public ReadOnly Property ImageStates As Object = New StyleValues

        Friend Sub New(ByVal show As Action(Of String, Image))
            Me.show = show
        End Sub

        Public Property Text As String
            Get
                Return t
            End Get
            Set(ByVal value As String)
                t = value
                Refresh()
            End Set
        End Property

        Public Property ExtraText As String
            Get
                Return extra
            End Get
            Set(ByVal value As String)
                extra = value
                Refresh()
            End Set
        End Property

        Public Property Heading As String
            Get
                Return h
            End Get
            Set(ByVal value As String)
                h = value
                Refresh()
            End Set
        End Property

        Public Property Description As String
            Get
                Return d
            End Get
            Set(ByVal value As String)
                d = value
                Refresh()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return img
            End Get
            Set(ByVal value As Image)
                img = value
                Refresh()
            End Set
        End Property

        Private Sub Refresh()
            show(String.Join("  ", New String() {t, h, extra}.Where(Function(s) Not String.IsNullOrEmpty(s))), img)
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As New ContentValues(Sub(s, i)
                                                               MyBase.Text = s
                                                               Image = i
                                                           End Sub)
        Public Property ButtonStyle As ButtonStyle
        Public Property PaletteMode As PaletteMode

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
            BackColor = SystemColors.Control
            ForeColor = SystemColors.ControlText ' not the parent's, which may be light too
        End Sub

        ''' <summary>Shows the text and extra text; setting it sets Values.Text.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If Values IsNot Nothing Then Values.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As New ContentValues(Sub(s, i)
                                                               MyBase.Text = s
                                                               Image = i
                                                               ImageAlign = ContentAlignment.MiddleLeft
                                                           End Sub)
        Public Property LabelStyle As LabelStyle
        Public Property Palette As KryptonPalette
        Public Property PaletteMode As PaletteMode

        Public Sub New()
            BackColor = SystemColors.Control
        End Sub

        ''' <summary>Shows the text and extra text; setting it sets Values.Text.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If Values IsNot Nothing Then Values.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A header bar: the heading on the left, the description on the right.</summary>
    Public Class KryptonHeader
        Inherits Label
        Public ReadOnly Property Values As New ContentValues(Sub(s, i)
                                                               MyBase.Text = s
                                                               Image = i
                                                               ImageAlign = ContentAlignment.MiddleLeft
                                                               Invalidate()
                                                           End Sub)
        Public Property PaletteMode As PaletteMode

        Public Sub New()
            Font = New Font(Font, FontStyle.Bold)
            BackColor = SystemColors.ActiveCaption
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        ''' <summary>The heading; setting it sets Values.Heading.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If Values IsNot Nothing Then Values.Heading = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Values.Description, Font, ClientRectangle, ForeColor, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Property Palette As KryptonPalette
        Public Property PaletteMode As PaletteMode
        Public Property PanelBackStyle As PaletteBackStyle
        Public ReadOnly Property StateNormal As Object = New StyleValues
        Public ReadOnly Property StateDisabled As Object = New StyleValues

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Paints the StateNormal colours that the designer sets: Color1 at the top to Color2 at the bottom.</summary>
        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Dim c1 As Object = StateNormal.Color1, c2 As Object = StateNormal.Color2
            If TypeOf c1 IsNot Color OrElse TypeOf c2 IsNot Color OrElse Width = 0 OrElse Height = 0 Then
                MyBase.OnPaintBackground(e)
                Return
            End If
            Using b As New Drawing2D.LinearGradientBrush(ClientRectangle, CType(c1, Color), CType(c2, Color), Drawing2D.LinearGradientMode.Vertical)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        End Sub
    End Class

    ''' <summary>A group: a bordered box whose Panel holds the controls.</summary>
    Public Class KryptonGroup
        Inherits KryptonPanel
        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
        End Sub

        ''' <summary>
        ''' Mono anchors the Panel's children to the Panel's size when its layout resumes, before the
        ''' group's own layout docks it: so the Panel takes the group's size (less the headers) at once.
        ''' </summary>
        Protected Overrides Sub OnClientSizeChanged(ByVal e As EventArgs)
            MyBase.OnClientSizeChanged(e)
            If Panel IsNot Nothing Then Panel.Size = ClientSize - New Size(0, Controls.OfType(Of KryptonHeader).Sum(Function(h) h.Height))
        End Sub
    End Class

    ''' <summary>A group with a primary header above its Panel and a secondary one below.</summary>
    Public Class KryptonHeaderGroup
        Inherits KryptonGroup
        Private ReadOnly primary As New KryptonHeader With {.Dock = DockStyle.Top}
        Private ReadOnly secondary As New KryptonHeader With {.Dock = DockStyle.Bottom}
        Public ReadOnly Property ValuesPrimary As ContentValues = primary.Values
        Public ReadOnly Property ValuesSecondary As ContentValues = secondary.Values

        Public Sub New()
            Controls.Add(primary)
            Controls.Add(secondary)
        End Sub

        Public Overrides Property Text As String
            Get
                Return If(ValuesPrimary Is Nothing, "", ValuesPrimary.Heading)
            End Get
            Set(ByVal value As String)
                If ValuesPrimary IsNot Nothing Then ValuesPrimary.Heading = value
            End Set
        End Property
    End Class

    Public Class KryptonListBox
        Inherits ListBox
        Public Property BackStyle As PaletteBackStyle
        Public Property ItemStyle As ButtonStyle
        Public Property PaletteMode As PaletteMode
        Public Shadows Property BorderStyle As PaletteBorderStyle
        Public ReadOnly Property StateCommon As Object = New StyleValues
        Public ReadOnly Property StateNormal As Object = New StyleValues

        ''' <summary>Mono's ListBox takes its parent's colour (a dark panel under black text): white as on Windows.</summary>
        Public Sub New()
            BackColor = SystemColors.Window
        End Sub
    End Class

    Public Class KryptonForm
        Inherits Form
        Private extra As String = ""
        Public Property PaletteMode As PaletteMode

        ''' <summary>Extra text shown in the title bar after the form's text.</summary>
        Public Property TextExtra As String
            Get
                Return extra
            End Get
            Set(ByVal value As String)
                Dim title As String = Text
                If extra <> "" AndAlso title.EndsWith(" - " & extra) Then title = title.Substring(0, title.Length - extra.Length - 3)
                extra = value
                Text = If(value = "", title, title & " - " & value)
            End Set
        End Property
    End Class

    Public Class KryptonPalette
        Inherits Component
        Public Property BasePaletteMode As PaletteMode
        Public ReadOnly Property Cargo As Object = New StyleValues
        Public ReadOnly Property DragDrop As Object = New StyleValues
        Public ReadOnly Property GridStyles As Object = New StyleValues
        Public ReadOnly Property LabelStyles As Object = New StyleValues
        Public ReadOnly Property PanelStyles As Object = New StyleValues
        Public ReadOnly Property Ribbon As Object = New StyleValues

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonManager
        Inherits Component
        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
