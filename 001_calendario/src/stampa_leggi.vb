Public Class stampa_leggi
    ''' <summary>
    ''' Redraws the whole face on each paint: ticks, numerals and the seconds hand from mySec. The
    ''' minute and hour hand offsets are recomputed only when their flags are set, and are otherwise
    ''' reused from the shared fields.
    ''' </summary>
    Private Sub plClock_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        Dim g As Graphics = e.Graphics

        Dim p As New Pen(Brushes.Red, 1.0F)
        Dim penMarrone As New Pen(Brushes.Brown, 5.0F)
        Dim penBlu As New Pen(Brushes.Blue, 4.0F)

        ' Radii scale with the panel width, and centro is used as both x and y of the centre, so
        ' the ticks are centred only on a square panel; for width 400 the hour ticks run from 90
        ' to 180 and the others from 140 to 180.
        Dim rInnerSec As Single = CSng(0.35 * plClock.Width)
        Dim rInnerHour As Single = CSng(0.225 * plClock.Width)
        Dim rOuter As Single = CSng(0.45 * plClock.Width)
        Dim centro As Single = CSng(plClock.Width / 2)

        Dim myPen As New Pen(Color.Black)

        For i As Integer = 0 To 59
            ' Each step is 6 degrees, and subtracting a quarter turn puts i = 0 at the top, since
            ' screen y grows downward; i = 15 gives angle 0, pointing right.
            Dim angle As Single = CSng(i * Math.PI / 30 - Math.PI / 2)
            Dim x1 As Single
            Dim y1 As Single

            ' Multiples of five are the hour marks and start from the smaller radius, so they are
            ' drawn longer.
            If i = 0 Or i = 5 Or i = 10 Or i = 15 Or i = 20 Or i = 25 Or i = 30 Or i = 35 Or i = 40 Or i = 45 Or i = 50 _
                  Or i = 55 Then
                x1 = CSng(rInnerHour * Math.Cos(angle) + centro)
                y1 = CSng(rInnerHour * Math.Sin(angle) + centro)
            Else
                x1 = CSng(rInnerSec * Math.Cos(angle) + centro)
                y1 = CSng(rInnerSec * Math.Sin(angle) + centro)

            End If

            Dim x2 As Single = CSng(rOuter * Math.Cos(angle) + centro)
            Dim y2 As Single = CSng(rOuter * Math.Sin(angle) + centro)

            e.Graphics.DrawLine(myPen, x1, y1, x2, y2)

        Next

        ' Numerals sit at fixed pixel offsets from the panel centre and do not scale with its
        ' size; 12, 3, 6 and 9 are blue, the rest tomato.
        g.DrawString("3", Me.Label1.Font, Brushes.Blue, (plClock.Width \ 2) + 170, (plClock.Height \ 2) - 20)
        g.DrawString("2", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) + 147, (plClock.Height \ 2) - 30 - 80)
        g.DrawString("1", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) + 80, (plClock.Height \ 2) - 35 - 138)
        g.DrawString("12", Me.Label1.Font, Brushes.Blue, (plClock.Width \ 2) - 20, (plClock.Height \ 2) - 20 - 180)

        g.DrawString("11", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) - 20 - 94, (plClock.Height \ 2) - 30 - 138)
        g.DrawString("10", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) - 20 - 157, (plClock.Height \ 2) - 20 - 80)

        g.DrawString("9", Me.Label1.Font, Brushes.Blue, (plClock.Width \ 2) - 20 - 170, (plClock.Height \ 2) - 20)
        g.DrawString("8", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) - 20 - 157, (plClock.Height \ 2) - 20 + 80)

        g.DrawString("7", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) - 20 - 94, (plClock.Height \ 2) - 20 + 150)
        g.DrawString("6", Me.Label1.Font, Brushes.Blue, (plClock.Width \ 2) - 20, (plClock.Height \ 2) - 20 + 180)
        g.DrawString("5", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) - 20 + 94, (plClock.Height \ 2) - 20 + 158)

        g.DrawString("4", Me.Label1.Font, Brushes.Tomato, (plClock.Width \ 2) + 147, (plClock.Height \ 2) - 30 + 105)

        ' 90 minus 6 degrees per second, measured counterclockwise from 3 o'clock, puts 0 at the
        ' top, and the y offset is subtracted below because screen y points down; mySec = 15 gives
        ' angle 0, ending 160 pixels right of centre.
        myxAngel = (90 - (6 * mySec)) * Math.PI / 180
        myxLength = Math.Cos(myxAngel) * 160
        myyAngel = (90 - (6 * mySec)) * Math.PI / 180
        myyLength = Math.Sin(myyAngel) * 160

        g.DrawLine(p, (plClock.Width \ 2), (plClock.Height \ 2), _
                   (plClock.Width \ 2) + CInt(myxLength), (plClock.Height \ 2) - CInt(myyLength))
        If FirstDamnedTick Then
            ' Minutes are cut down to a multiple of 12 and each 12 minutes adds 6 degrees to the
            ' 30 per hour; at 3:30 this gives 90 - (12 + 90) = -12 degrees, a little past the 3.
            myxHourAngel = (90 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90

            g.DrawLine(p, (plClock.Width \ 2), (plClock.Height \ 2), _
                       (plClock.Width \ 2) + CInt(myxHourLength), _
                       (plClock.Height \ 2) - CInt(myyHourLength))

            FirstDamnedTick = False
        End If
        ' Clearing the flag after drawing means later paints reuse the stored offsets until the
        ' flag is set again.
        If MinTick = True Then
            myxMinAngel = (90 - (6 * myMin)) * Math.PI / 180
            myxMinLength = Math.Cos(myxMinAngel) * 140
            myyMinAngel = (90 - (6 * myMin)) * Math.PI / 180
            myyMinLength = Math.Sin(myyMinAngel) * 140
            g.DrawLine(p, (plClock.Width \ 2), (plClock.Height \ 2), _
                       (plClock.Width \ 2) + CInt(myxMinLength), (plClock.Height \ 2) - CInt(myyMinLength))
            MinTick = False
        End If

        If HourTick = True Then
            myxHourAngel = (90 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - (6 * (myMin - (myMin Mod 12)) / 12 + 30 * myHour)) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            g.DrawLine(p, (plClock.Width \ 2), (plClock.Height \ 2), _
                       (plClock.Width \ 2) + CInt(myxHourLength), (plClock.Height \ 2) - CInt(myyHourLength))
            HourTick = False
        End If
        ' These blue hands are drawn on every paint from the stored offsets, so a repaint between
        ' ticks still shows the minute and hour hands.
        g.DrawLine(penBlu, (plClock.Width \ 2), (plClock.Height \ 2), _
                   (plClock.Width \ 2) + CInt(myxMinLength), (plClock.Height \ 2) - CInt(myyMinLength))


        g.DrawLine(penBlu, (plClock.Width \ 2), (plClock.Height \ 2), _
                   (plClock.Width \ 2) + CInt(myxHourLength), (plClock.Height \ 2) - CInt(myyHourLength))
        p.Dispose() : penMarrone.Dispose() : penBlu.Dispose() : myPen.Dispose()
    End Sub

    ''' <summary>
    ''' -1 equals True in Visual Basic, so both flag checks pass on the next paint, and Refresh
    ''' repaints the panel at once.
    ''' </summary>
    Private Sub stampa_leggi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' disegna immediatamente le lancette
        MinTick = -1
        HourTick = -1
        FirstDamnedTick = True
        plClock.Refresh()
    End Sub

    Private Sub stampa_leggi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The long date pattern follows the current culture settings.
        etiData.Text = Format(Now, "long date")
    End Sub


    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        ' The buttons are hidden so they do not appear in the printed image of the form; Finally
        ' shows them again even when printing throws.
        Me.cmdFine.Visible = False
        Me.cmdSta.Visible = False

        Me.PrintForm1.PrintAction = Printing.PrintAction.PrintToPrinter

        Try
            Me.PrintForm1.Print()
        Finally
            Me.cmdFine.Visible = True
            Me.cmdSta.Visible = True
        End Try

    End Sub

End Class
