''' <summary>
''' Draws a clock face on the panel plClock and works out hand vectors from the shared values mySec,
''' myMin and myHour. Paint always recomputes the second vector. It recomputes the minute and hour
''' vectors only when the flags FirstDamnedTick, MinTick or HourTick are True, and clears each flag
''' once used, so other code must set them to trigger an update. On load the form shows the long
''' date and copies the time text from one of two forms chosen by aggiorna. The print button sends
''' the form image to the printer.
''' </summary>
Public Class stampa_aggio

    Private Sub plClock_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint

        Dim g As Graphics = e.Graphics

        Dim SecPen As New Pen(Brushes.Red, 1) 'secondi
        Dim hourPen As New Pen(Brushes.Blue, 4) 'ore

        ' Radii scale with the panel width. With width 400, hour ticks run from radius 90 to 180
        ' and the other ticks from 140 to 180.
        Dim rInnerSec As Single = 0.35 * plClock.Width
        Dim rInnerHour As Single = 0.225 * plClock.Width
        Dim rOuter As Single = CSng(0.45 * plClock.Width)
        ' pcx is used as the centre on both axes.
        Dim pcx As Single = CSng(plClock.Width / 2)
        Dim bPen As New Pen(Color.Black)

        Dim i As Integer
        For i = 0 To 59

            ' Each step is 6 degrees, and the minus quarter turn puts i=0 at the top. For example,
            ' i=15 gives alpha=0, which points right at 3 o'clock, since screen y grows downward.
            Dim alpha As Single = i * Math.PI / 30 - Math.PI / 2
            Dim x1, y1, x2, y2 As Single

            If i Mod 5 = 0 Then 'Ore
                x1 = CSng(rInnerHour * Math.Cos(alpha) + pcx)
                y1 = CSng(rInnerHour * Math.Sin(alpha) + pcx)
            Else
                x1 = CSng(rInnerSec * Math.Cos(alpha) + pcx)
                y1 = CSng(rInnerSec * Math.Sin(alpha) + pcx)
            End If
            x2 = CSng(rOuter * Math.Cos(alpha) + pcx)
            y2 = CSng(rOuter * Math.Sin(alpha) + pcx)
            e.Graphics.DrawLine(bPen, x1, y1, x2, y2)
        Next i
        ' The rectangle's top-left corner is the centre, so this 10-pixel circle sits below and to
        ' the right of it.
        g.DrawArc(SecPen, plClock.Width \ 2, plClock.Height \ 2, 10, 10, 0, 360)

        ' Numeral positions are fixed pixel offsets that do not scale with the panel width. The
        ' quarter hours are blue and the rest tomato.
        g.DrawString("3", Label1.Font, Brushes.Blue, plClock.Width \ 2 + 170, plClock.Height \ 2 - 20)
        g.DrawString("2", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 147, plClock.Height \ 2 - 30 - 80)
        g.DrawString("1", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 80, plClock.Height \ 2 - 35 - 138)
        g.DrawString("12", Label1.Font, Brushes.Blue, plClock.Width \ 2 - 20, plClock.Height \ 2 - 20 - 180)
        g.DrawString("11", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 114, plClock.Height \ 2 - 30 - 138)
        g.DrawString("10", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 177, plClock.Height \ 2 - 20 - 80)
        g.DrawString("9", Label1.Font, Brushes.Blue, plClock.Width \ 2 - 190, plClock.Height \ 2 - 20)
        g.DrawString("8", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 177, plClock.Height \ 2 - 20 + 80)
        g.DrawString("7", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 114, plClock.Height \ 2 - 20 + 150)
        g.DrawString("6", Label1.Font, Brushes.Blue, plClock.Width \ 2 - 20, plClock.Height \ 2 - 20 + 180)
        g.DrawString("5", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 20 + 94, plClock.Height \ 2 - 20 + 158)
        g.DrawString("4", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 147, plClock.Height \ 2 - 30 + 105)

        ' Alpha
        myxAngel = (90 - (6 * mySec)) * Math.PI / 180
        ' The angle counts counterclockwise from 3 o'clock. For example, mySec=15 gives 0 degrees,
        ' so the x length is 160 and the y length is 0.
        myxLength = System.Math.Cos(myxAngel) * 160
        myyAngel = (90 - (6 * mySec)) * Math.PI / 180
        myyLength = System.Math.Sin(myyAngel) * 160

        If FirstDamnedTick = True Then

            ' The minute is rounded down to a multiple of 12, so the hour angle moves 6 degrees
            ' per 12 minutes. For example, hour 3 and minute 30 give -12 degrees, so x is about
            ' 88.0 and y about -18.7.
            myxHourAngel = (90 - ((6 * ((myMin) - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - ((6 * ((myMin) - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            FirstDamnedTick = False

        End If

        If MinTick = True Then
            ' For example, myMin=0 gives 90 degrees, so the x length is 0 and the y length is 140.
            myxMinAngel = (90 - (6 * myMin)) * Math.PI / 180
            myxMinLength = System.Math.Cos(myxMinAngel) * 140
            myyMinAngel = (90 - (6 * myMin)) * Math.PI / 180
            myyMinLength = System.Math.Sin(myyMinAngel) * 140
            MinTick = False


        End If

        If HourTick = True Then

            myxHourAngel = (90 - ((6 * ((myMin) - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - ((6 * ((myMin) - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            HourTick = False

        End If

        ' The pens are created on every paint, so they are released here.
        SecPen.Dispose()
        hourPen.Dispose()
        bPen.Dispose()

    End Sub

    Private Sub stampa_aggio_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Refresh repaints at once instead of waiting for a queued invalidate.
        plClock.Refresh()

    End Sub

    Private Sub stampa_aggio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        etiData.Text = Format(Now, "long date")
        ' CInt turns True into -1, so any other value takes the time from orologio_aggioqua.
        If CInt(aggiorna) = -1 Then
            etiTempo.Text = (orologio_aggiorna.etiOra.Text)
        Else
            etiTempo.Text = (orologio_aggioqua.etiOra.Text)
        End If


    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        ' Buttons are hidden so the printed image omits them, and shown again even if Print throws.
        cmdFine.Visible = False
        cmdSta.Visible = False
        ' PrintToPrinter prints directly with no preview.
        PrintForm1.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        Try
            PrintForm1.Print()
        Finally
            cmdFine.Visible = True
            cmdSta.Visible = True
        End Try

    End Sub
End Class
