Imports System.Math
Imports Microsoft.Win32
Imports ComponentFactory.Krypton.Toolkit

Public Class stampa_modello

    ''' <summary>
    ''' Draws the clock face on plClock: 60 radial ticks, a small red circle and the twelve
    ''' numerals. It then recomputes the hand vectors from mySec, myMin and myHour into form fields.
    ''' Minute and hour vectors are recomputed only when their flag is set, and each flag is cleared
    ''' afterwards.
    ''' </summary>
    Private Sub plClock_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        ' Disegna lo sfondo dell'orologio
        Dim gr As Graphics = e.Graphics
        Dim eraser As New Pen(Brushes.Red, 1)        'orologio analogico
        Dim myPen2 As New Pen(Brushes.Blue, 4)
        Dim r As Single = 0.35 * plClock.Width
        Dim rin As Single = 0.225 * plClock.Width
        Dim center As Single = plClock.Width / 2
        Dim router As Single = 0.45 * plClock.Width
        Dim blackPen As New Pen(Color.Black)
        Dim i As Integer = 0
        Dim ang As Single
        For i = 0 To 59
            ' Tick 0 sits at the top (-90°) and each step adds 6°. For i = 15, ang = 0, which is 3
            ' o'clock.
            ang = i * PI / 30 - PI / 2
            Dim x As Single, y As Single, xx As Single, yy As Single
            ' Multiples of 5 start at rin instead of r, so hour ticks are longer. With Width 400,
            ' hour ticks run from 90 to 180 px from the centre and the others from 140 to 180.
            If i = 0 Or i = 5 Or i = 10 Or i = 15 Or i = 20 Or i = 25 Or i = 30 Or i = 35 Or i = 40 Or i = 45 Or i = 50 Or i = 55 Then
                x = rin * Cos(ang) + center
                y = rin * Sin(ang) + center
            Else
                x = r * Cos(ang) + center
                y = r * Sin(ang) + center
            End If
            xx = router * Cos(ang) + center
            yy = router * Sin(ang) + center
            e.Graphics.DrawLine(blackPen, x, y, xx, yy)
        Next i
        blackPen.Dispose()
        myPen2.Dispose()
        ' The 10x10 bounding box has its top-left corner at the panel centre, computed with
        ' integer division.
        gr.DrawArc(eraser, plClock.Width \ 2, plClock.Height \ 2, 10, 10, 0, 360)
        eraser.Dispose()
        ' Numeral positions are fixed pixel offsets from the centre and do not scale with Width as
        ' the ticks do. Quarter hours are blue and the rest tomato.
        gr.DrawString("3", Label1.Font, Brushes.Blue, plClock.Width \ 2 + 170, plClock.Height \ 2 - 20)
        gr.DrawString("2", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 147, plClock.Height \ 2 - 30 - 80)
        gr.DrawString("1", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 80, plClock.Height \ 2 - 35 - 138)
        gr.DrawString("12", Label1.Font, Brushes.Blue, plClock.Width \ 2 - 20, plClock.Height \ 2 - 20 - 180)
        gr.DrawString("11", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 114, plClock.Height \ 2 - 30 - 138)
        gr.DrawString("10", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 177, plClock.Height \ 2 - 20 - 80)
        gr.DrawString("9", Label1.Font, Brushes.Blue, plClock.Width \ 2 - 190, plClock.Height \ 2 - 20)
        gr.DrawString("8", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 177, plClock.Height \ 2 - 20 + 80)
        gr.DrawString("7", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 114, plClock.Height \ 2 - 20 + 150)
        gr.DrawString("6", Label1.Font, Brushes.Blue, plClock.Width \ 2 - 20, plClock.Height \ 2 - 20 + 180)
        gr.DrawString("5", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 20 + 94, plClock.Height \ 2 - 20 + 158)
        gr.DrawString("4", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 147, plClock.Height \ 2 - 30 + 105)
        ' The angle is measured from 3 o'clock at 6° per second. For mySec = 15 the angle is 0, so
        ' the x length is 160 and the y length is 0.
        myxAngel = ((90 - 6 * mySec) * PI) / 180						'converte le coordinate polari in cartesiane
        myxLength = (Cos(myxAngel) * 160)								'lunghezza della lancetta dei sec.
        myyAngel = ((90 - 6 * mySec) * PI) / 180						'converte le coordinate polari in cartesiane
        myyLength = (Sin(myyAngel) * 160)								'lunghezza della lancetta dei sec.
        ' On the first paint the hour vector is computed whatever HourTick holds.
        If FirstDamnedTick = True Then
            ' Minutes are rounded down to a multiple of 12 and add 0.5° each, plus 30° per hour.
            ' For myHour 3 and myMin 30: 6*24/12 = 12, giving 90-(12+90) = -12°.
            myxHourAngel = ((90.0 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * PI) / 180
            myxHourLength = (Cos(myxHourAngel) * 90)
            myyHourAngel = ((90.0 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * PI) / 180
            myyHourLength = (Sin(myyHourAngel) * 90)
            FirstDamnedTick = False
        End If
        If MinTick = True Then
            ' The minute hand has length 140 and the hour hand 90.
            myxMinAngel = ((90 - 6 * myMin) * PI) / 180				'converte le coordinate polari in cartesiane
            myxMinLength = (Cos(myxMinAngel) * 140)						'lunghezza della lancetta dei min.
            myyMinAngel = ((90 - 6 * myMin) * PI) / 180				'converte le coordinate polari in cartesiane
            myyMinLength = (Sin(myyMinAngel) * 140)
            MinTick = False
        End If
        If HourTick = True Then
            myxHourAngel = ((90.0 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * PI) / 180
            myxHourLength = (Cos(myxHourAngel) * 90)
            myyHourAngel = ((90.0 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * PI) / 180
            myyHourLength = (Sin(myyHourAngel) * 90)
            HourTick = False
        End If
    End Sub

    Private Sub stampa_modello_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Forces an immediate repaint whenever the form is activated.
        plClock.Refresh()
    End Sub

    Private Sub stampa_modello_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        etiTempo.Text = "___ . ___ . ___"
    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hides both buttons so they are left out of the printed image of the form. Finally shows them
    ''' again even if Print throws.
    ''' </summary>
    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        cmdFine.Visible = False
        cmdSta.Visible = False
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        Try
            PrintForm1.Print()
        Finally
            cmdFine.Visible = True
            cmdSta.Visible = True
        End Try
    End Sub

End Class
