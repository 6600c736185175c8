' Draws an analog clock on the plClock panel and keeps it in step with the system time, and also
' launches several modal dialogs. The one-second tmrSec handler copies the current second, minute
' and hour into form fields, sets three flags and forces a repaint. The Paint handler then draws
' notches, numerals and hands from those fields. On the exact hour the tick plays chimes, blocking
' the UI thread while it waits. Each button stops the timer, shows its dialog, and then re-runs
' the Activated handler to resynchronise the clock and restart the timer.
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class avvio
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Angles follow screen coordinates, where Y grows downward, so hand endpoints subtract their Y
    ''' offset from the centre. With this, 0 seconds points up and 15 seconds points right.
    ''' </summary>
    Private Sub plClock_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        Dim g As Graphics
        g = e.Graphics
        Dim pnRed As New Pen(System.Drawing.Brushes.Red, 1)
        Dim pnBrw As New Pen(System.Drawing.Brushes.Brown, 5)
        Dim hourHand As New Pen(System.Drawing.Brushes.Blue, 4)
        ' Radii are fractions of the panel width, and the centre uses the width for both X and Y,
        ' so the face is laid out as if the panel were square. With a 416-pixel panel the centre
        ' is 208, hour notches start at 93.6, minute notches at 145.6, and all notches end at
        ' 187.2.
        Dim intMinNotchStartRadio As Single = 0.35 * plClock.Width
        Dim intHourNotchStartRadius As Single = 0.225 * plClock.Width
        Dim intCenterCoordinate As Single = plClock.Width / 2
        Dim intEndOfNotchesRadius As Single = 0.45 * plClock.Width
        Dim clockNotchPen As New Pen(Color.GreenYellow)
        Dim clockNotchStart As New PointF
        Dim clockNotchEnd As New PointF

        Dim intnotchesCounter As Integer = 0
        ' Makes 60 notches 6 degrees (PI/30) apart. Subtracting PI/2 puts counter 0 at the top,
        ' and rising counters move clockwise; counter 15 gives angle 0, which is the 3 o'clock
        ' position.
        Do Until intnotchesCounter = 60
            Dim intAngleAlongCircleCircumference As Single = intnotchesCounter * Math.PI / 30 - Math.PI / 2
            ' Multiples of 5 mark the hour positions and start from the smaller radius, so they
            ' are drawn longer than minute notches.
            If intnotchesCounter = 0 Or intnotchesCounter = 5 Or intnotchesCounter = 10 Or intnotchesCounter = 15 Or intnotchesCounter = 20 Or intnotchesCounter = 25 Or intnotchesCounter = 30 Or intnotchesCounter = 35 Or intnotchesCounter = 40 Or intnotchesCounter = 45 Or intnotchesCounter = 50 Or intnotchesCounter = 55 Then
                clockNotchStart.X = intHourNotchStartRadius * System.Math.Cos(intAngleAlongCircleCircumference) + intCenterCoordinate
                clockNotchStart.Y = intHourNotchStartRadius * System.Math.Sin(intAngleAlongCircleCircumference) + intCenterCoordinate
            Else
                clockNotchStart.X = intMinNotchStartRadio * System.Math.Cos(intAngleAlongCircleCircumference) + intCenterCoordinate
                clockNotchStart.Y = intMinNotchStartRadio * System.Math.Sin(intAngleAlongCircleCircumference) + intCenterCoordinate
            End If
            clockNotchEnd.X = intEndOfNotchesRadius * System.Math.Cos(intAngleAlongCircleCircumference) + intCenterCoordinate
            clockNotchEnd.Y = intEndOfNotchesRadius * System.Math.Sin(intAngleAlongCircleCircumference) + intCenterCoordinate
            e.Graphics.DrawLine(clockNotchPen, clockNotchStart, clockNotchEnd)
            intnotchesCounter += 1
        Loop

        ' Numeral positions are fixed pixel offsets from the centre, fitted to the 416-pixel panel
        ' and to Label1's font. Label1 stays hidden and only lends its font.
        g.DrawString("3", Me.Label1.Font, System.Drawing.Brushes.Ivory, Me.plClock.Width \ 2 + 170, Me.plClock.Height \ 2 - 20)
        g.DrawString("2", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 + 147, Me.plClock.Height \ 2 - 30 - (60 + 20))
        g.DrawString("1", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 + 80, Me.plClock.Height \ 2 - 35 - (80 + 60 - 2))
        g.DrawString("12", Me.Label1.Font, System.Drawing.Brushes.Ivory, Me.plClock.Width \ 2 - 20, Me.plClock.Height \ 2 - 20 - (80 + 100))
        g.DrawString("11", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 - 114, Me.plClock.Height \ 2 - 30 - (80 + 60 - 2))
        g.DrawString("10", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 - 177, Me.plClock.Height \ 2 - 20 - (60 + 20))
        g.DrawString("9", Me.Label1.Font, System.Drawing.Brushes.Ivory, Me.plClock.Width \ 2 - 190, Me.plClock.Height \ 2 - 20)
        g.DrawString("8", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 - 177, Me.plClock.Height \ 2 - 20 + (60 + 20))
        g.DrawString("7", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 - 114, Me.plClock.Height \ 2 - 20 + 150)
        g.DrawString("6", Me.Label1.Font, System.Drawing.Brushes.Ivory, Me.plClock.Width \ 2 - 20, Me.plClock.Height \ 2 - 20 + (80 + 100))
        g.DrawString("5", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 - 20 + 94, Me.plClock.Height \ 2 - 20 + 158)
        g.DrawString("4", Me.Label1.Font, System.Drawing.Brushes.Tomato, Me.plClock.Width \ 2 + 147, Me.plClock.Height \ 2 - 30 + 105)

        ' Second hand of length 160 at (90 - 6*sec) degrees. For sec = 0 that is 90 degrees,
        ' giving x = 0 and y = 160, so the hand points straight up. It is drawn only in red and is
        ' never overdrawn.
        myxAngel = (90 - (6 * mySec)) * System.Math.PI / 180
        myxLength = Math.Cos(myxAngel) * 160
        myyAngel = (90 - (6 * mySec)) * System.Math.PI / 180
        myyLength = Math.Sin(myyAngel) * 160
        g.DrawLine(pnRed, Me.plClock.Width \ 2, Me.plClock.Height \ 2, Me.plClock.Width \ 2 + CInt(myxLength), Me.plClock.Height \ 2 - CInt(myyLength))

        ' The hand lengths are form fields and keep their values between paints. Each flag is
        ' cleared after use, so a repaint not preceded by a tick or by Activated redraws the blue
        ' hands from the stored lengths.
        If FirstDamnedTick = True Then
            ' Hour angle is 30 degrees per hour plus 6 degrees per whole 12 minutes. At 15:40, 40
            ' Mod 12 = 4, giving 36 minutes and 6*36/12 = 18, so 450 + 18 = 468 degrees. Then 90 -
            ' 468 = -378 degrees, which the trigonometry treats like 3 o'clock plus 18 degrees.
            myxHourAngel = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * System.Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * System.Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            g.DrawLine(pnRed, Me.plClock.Width \ 2, Me.plClock.Height \ 2, Me.plClock.Width \ 2 + CInt(myxHourLength), Me.plClock.Height \ 2 - CInt(myyHourLength))
            FirstDamnedTick = False
        End If
        If MinTick = True Then
            ' Minute hand of length 140 at 6 degrees per minute, with no share from the seconds.
            myxMinAngel = (90 - (6 * myMin)) * System.Math.PI / 180
            myxMinLength = Math.Cos(myxMinAngel) * 140
            myyMinAngel = (90 - (6 * myMin)) * System.Math.PI / 180
            myyMinLength = Math.Sin(myyMinAngel) * 140
            g.DrawLine(pnRed, Me.plClock.Width \ 2, Me.plClock.Height \ 2, Me.plClock.Width \ 2 + CInt(myxMinLength), Me.plClock.Height \ 2 - CInt(myyMinLength))
            MinTick = False
        End If
        If HourTick = True Then
            myxHourAngel = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * System.Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - ((6 * (myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * System.Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            g.DrawLine(pnRed, Me.plClock.Width \ 2, Me.plClock.Height \ 2, Me.plClock.Width \ 2 + CInt(myxHourLength), Me.plClock.Height \ 2 - CInt(myyHourLength))
            HourTick = False
        End If

        ' The blue minute and hour hands are drawn last, along the same vectors as the red lines
        ' above, so they lie on top of the notches and numerals.
        g.DrawLine(hourHand, Me.plClock.Width \ 2, Me.plClock.Height \ 2, Me.plClock.Width \ 2 + CInt(myxMinLength), Me.plClock.Height \ 2 - CInt(myyMinLength))
        g.DrawLine(hourHand, Me.plClock.Width \ 2, Me.plClock.Height \ 2, Me.plClock.Width \ 2 + CInt(myxHourLength), Me.plClock.Height \ 2 - CInt(myyHourLength))
        ' The pens are created anew on every paint and released here.
        pnRed.Dispose()
        pnBrw.Dispose()
        hourHand.Dispose()
        clockNotchPen.Dispose()
    End Sub

    Private Sub tmrSec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSec.Tick
        Dim C As Short
        Dim A As Integer

        ' Now is read separately for each field.
        mySec = Now.Second
        etiLink.Values.Text = Format(Now, "long time")
        myMin = Now.Minute
        myHour = Now.Hour
        FirstDamnedTick = True
        MinTick = True
        HourTick = True

        ' Runs only at minute 0, second 0. The 24-hour value becomes a stroke count: 15 gives 3,
        ' 12 gives 12, and 0 gives 0, so For 1 To 0 plays nothing.
        If myMin = 0 And mySec = 0 Then

            If myHour > 12 Then
                C = myHour - 12
            Else
                C = myHour
            End If

            If myHour = 12 Then
                ' Audio.Play returns at once in its default background mode, so the sleeps are
                ' what space the sounds. They block this handler, and the repaint below waits
                ' until the chimes end.
                My.Computer.Audio.Play("bigben1.wav")
                System.Threading.Thread.Sleep(17000)
            End If
            For A = 1 To C
                My.Computer.Audio.Play("don.wav")
                System.Threading.Thread.Sleep(2500)
                ' Lets pending window messages run between strokes while the thread is otherwise
                ' asleep.
                System.Windows.Forms.Application.DoEvents()
            Next A
        End If

        ' Refresh repaints at once, so Paint sees the fields just set.
        plClock.Refresh()
    End Sub

    ''' <summary>
    ''' Enables the timer, re-reads the time and sets every flag. The hands are therefore correct
    ''' right away, without waiting for the next tick.
    ''' </summary>
    Private Sub avvio_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        tmrSec.Enabled = True
        FirstDamnedTick = True
        MinTick = True
        HourTick = True
        mySec = Now.Second
        etiLink.Values.Text = Format(Now, "long time")
        myMin = Now.Minute
        myHour = Now.Hour

        plClock.Refresh()
    End Sub

    Private Sub avvio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The working area must hold the borderless 800 x 600 form.
        Dim intScreenWidth As Integer = My.Computer.Screen.WorkingArea.Size.Width
        Dim intScreenHeight As Integer = My.Computer.Screen.WorkingArea.Size.Height
        ' The long date is set only at load, while the time text is updated on every tick.
        etiLink.Values.ExtraText = Format(Now, "long date")
        FirstDamnedTick = True
        MinTick = True
        HourTick = True
        ' On a smaller working area, the message box shows the actual size as its caption. Then
        ' End stops the whole process, so nothing after it runs.
        If intScreenWidth < 800 Or intScreenHeight < 600 Then
            MsgBox("Le dimensioni dello schermo non permettono di avviare correttamente il programma." & vbNewLine & _
                   "La risoluzione minima richiesta corrisponde a: 800 x 600 punti", vbCritical, Format(intScreenWidth, "") & " x " & Format(intScreenHeight, ""))
            Me.Close()
            End
        End If

        ' Plays a chime once at startup.
        My.Computer.Audio.Play("bigben1.wav")
    End Sub

    ''' <summary>
    ''' End stops the process immediately, after the form has been asked to close.
    ''' </summary>
    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
        End
    End Sub

    ''' <summary>
    ''' The timer is stopped so no ticks or hourly chimes run while the modal dialog is open. The
    ''' Activated call after the dialog restarts it.
    ''' </summary>
    Private Sub cmdDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDate.Click
        Me.tmrSec.Enabled = False
        confronti.ShowDialog()
        avvio_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        Me.tmrSec.Enabled = False
        leggi.ShowDialog()
        avvio_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdRego_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRego.Click
        Me.tmrSec.Enabled = False
        orologio_aggiorna.ShowDialog()
        avvio_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        Me.tmrSec.Enabled = False
        stampa_modello.ShowDialog()
        avvio_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdAggqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAggqua.Click
        Me.tmrSec.Enabled = False
        orologio_aggioqua.ShowDialog()
        avvio_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

End Class
