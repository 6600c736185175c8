''' <summary>
''' Runs a clock-reading exercise: a random target time appears as text in etiOra, and the user
''' moves the drawn hands with hour, minute and second buttons until they match it, then checks with
''' cmdOk. The button handlers change only the shared values mySec, myMin and myHour and the drawing
''' flags, then call plClock.Refresh, so all hand geometry is computed inside plClock_Paint.
''' cmdOk_Click compares the hands with the target, counts readings and errors, logs the target in
''' rplRisu and repaints Panel1 green or red through corretto. cmdLeggi_Click starts the next
''' reading, and picking a logged item redraws that time.
''' </summary>
Public Class orologio_aggiorna
    ''' <summary>
    ''' Target time of the current reading, shown in etiOra and compared with myHour, myMin and
    ''' mySec in cmdOk_Click.
    ''' </summary>
    Dim min, sec, ora As Integer
    ''' <summary>
    ''' Number of readings: set to 1 on load, raised by each cmdLeggi click, and used as the divisor
    ''' of the error rate.
    ''' </summary>
    Dim contaese As Short = 0
    ''' <summary>
    ''' Result of the last check, read by Panel1_Paint to choose the square's colour.
    ''' </summary>
    Dim corretto As Boolean
    ''' <summary>
    ''' Wrong answers so far; the shown code only ever increments it.
    ''' </summary>
    Dim contaerro As Short = 0

    Private Sub plClock_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        'disegna l'orologio

        Dim redPen As Pen = New Pen(Brushes.Red, 1) 'penna di colore rosso dello spessore 1
        Dim bluePen As Pen = New Pen(Brushes.Blue, 4) 'penna di colore blu dello spessore 4

        Dim g As Graphics = e.Graphics
        'Facciamo il disegno del quadrante
        'definiamo le variabili nec. al disegno
        Dim rGraf, ctrX As Single

        ' Each tick runs from an inner radius out to rGraf, and five-minute ticks start nearer the
        ' centre. At width 400 they span 90 to 180 pixels, while the others span 140 to 180.
        Dim smallLineLen As Single = 0.35 * plClock.Width
        Dim bigLineLen As Single = 0.225 * plClock.Width
        ctrX = plClock.Width / 2
        rGraf = 0.45 * plClock.Width

        'disegna le linee del quadrante
        Dim myPen As New Pen(Color.GreenYellow)
        Dim ind As Integer = 0

        For ind = 0 To 59 ' Creazione del quadrante
            ' Tick ind sits ind*6 degrees clockwise from 12. Subtracting PI/2 moves angle 0 from 3
            ' o'clock up to 12, and because screen y grows downward, rising angles turn clockwise.
            Dim rPosAng As Single = ind * Math.PI / 30 - Math.PI / 2
            Dim xStart As Single, yStart As Single
            If ind = 0 Or ind = 5 Or ind = 10 Or ind = 15 Or ind = 20 Or ind = 25 Or ind = 30 Or ind = 35 Or ind = 40 Or ind = 45 Or ind = 50 Or ind = 55 Then
                xStart = bigLineLen * Math.Cos(rPosAng) + ctrX
                ' The y centre also uses ctrX, so the ticks are centred only on a panel as tall as
                ' it is wide.
                yStart = bigLineLen * Math.Sin(rPosAng) + ctrX
            Else
                xStart = smallLineLen * Math.Cos(rPosAng) + ctrX
                yStart = smallLineLen * Math.Sin(rPosAng) + ctrX
            End If
            Dim xEnd As Single = rGraf * Math.Cos(rPosAng) + ctrX
            Dim yEnd As Single = rGraf * Math.Sin(rPosAng) + ctrX
            e.Graphics.DrawLine(myPen, xStart, yStart, xEnd, yEnd)
        Next

        ' draw the numbers of the dial
        g.DrawString("3", Label1.Font, Brushes.Ivory, plClock.Width \ 2 + 170, plClock.Height \ 2 - 20)
        ' Like the "3" above, each digit sits at a fixed pixel offset from the centre and is not
        ' scaled with the width like the ticks, so the digits match the dial only at the size they
        ' were laid out for.
        g.DrawString("2", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 147, plClock.Height \ 2 - 30 - 80)
        g.DrawString("1", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 80, plClock.Height \ 2 - 35 - 138)
        g.DrawString("12", Label1.Font, Brushes.Ivory, plClock.Width \ 2 - 20, plClock.Height \ 2 - 20 - 180)
        g.DrawString("11", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 114, plClock.Height \ 2 - 30 - 138)
        g.DrawString("10", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 177, plClock.Height \ 2 - 20 - 80)
        g.DrawString("9", Label1.Font, Brushes.Ivory, plClock.Width \ 2 - 190, plClock.Height \ 2 - 20)
        g.DrawString("8", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 177, plClock.Height \ 2 - 20 + 80)
        g.DrawString("7", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 114, plClock.Height \ 2 - 20 + 150)
        g.DrawString("6", Label1.Font, Brushes.Ivory, plClock.Width \ 2 - 20, plClock.Height \ 2 - 20 + 180)
        g.DrawString("5", Label1.Font, Brushes.Tomato, plClock.Width \ 2 - 20 + 94, plClock.Height \ 2 - 20 + 158)
        g.DrawString("4", Label1.Font, Brushes.Tomato, plClock.Width \ 2 + 147, plClock.Height \ 2 - 30 + 105)


        'Rappresentazione dei secondi

        myxAngel = (90 - 6 * mySec) * Math.PI / 180
        ' The angle is counter-clockwise from 3 o'clock, hence 90 minus 6 degrees per second. The
        ' end y is subtracted from the centre below because screen y grows downward. mySec 15
        ' gives 0 degrees, a 160-pixel hand pointing right.
        myxLength = Math.Cos(myxAngel) * 160
        myyAngel = (90 - 6 * mySec) * Math.PI / 180
        myyLength = Math.Sin(myyAngel) * 160

        ' Rappresentazione dei secondi 
        g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxLength), _
         plClock.Height \ 2 - CInt(myyLength))

        ' Rappresentazione delle ore
        If FirstDamnedTick = True Then
            ' The hour hand moves 30 degrees per hour plus 6 degrees per full 12 minutes. For
            ' 10:10, (10 - 10)/12 = 0, giving 90 - 300 = -210 degrees, which points up and left
            ' toward 10. At 10:30, 30 Mod 12 = 6, so (30 - 6)/12 = 2 adds 12 degrees.
            myxHourAngel = (90 - (6 * ((myMin - (myMin Mod 12)) / 12) + 30 * myHour)) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - (6 * ((myMin - (myMin Mod 12)) / 12) + 30 * myHour)) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90

            ' Rappresentazione delle ore
            g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), _
             plClock.Height \ 2 - CInt(myyHourLength))
            ' Clearing the flag makes the next repaint skip this step unless a handler sets it
            ' again. The stored lengths stay in place for the blue hands below.
            FirstDamnedTick = False
        End If
        ' Rappresentazione dei minuti
        If MinTick = True Then
            ' Handlers assign -1, which passes this True test just as True does in cmdOk_Click.
            myxMinAngel = (90 - 6 * myMin) * Math.PI / 180
            myxMinLength = Math.Cos(myxMinAngel) * 140
            myyMinAngel = (90 - 6 * myMin) * Math.PI / 180
            myyMinLength = Math.Sin(myyMinAngel) * 140

            ' Rappresentazione dei minuti
            g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), _
             plClock.Height \ 2 - CInt(myyMinLength))
            MinTick = False
        End If

        ' Rappresentazione delle ore
        If HourTick = True Then
            ' This repeats the computation under FirstDamnedTick, so with both flags set the red
            ' hour line is drawn twice from the same values.
            myxHourAngel = (90 - (6 * ((myMin - (myMin Mod 12)) / 12) + 30 * myHour)) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - (6 * ((myMin - (myMin Mod 12)) / 12) + 30 * myHour)) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90

            ' Rappresentazione delle ore
            g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), _
             plClock.Height \ 2 - CInt(myyHourLength))
            HourTick = False
        End If
        ' The thicker blue minute and hour hands are drawn last on every paint, over the thin red
        ' lines. They use whatever lengths were last stored, so a repaint with no flag set redraws
        ' the same hands.
        g.DrawLine(bluePen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), _
        plClock.Height \ 2 - CInt(myyMinLength))
        g.DrawLine(bluePen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), _
        plClock.Height \ 2 - CInt(myyHourLength))
        ' These pens are created on each paint, so they are released here.
        redPen.Dispose()
        bluePen.Dispose()
        myPen.Dispose()
    End Sub

    Private Sub orologio_aggiorna_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Re-arms both one-shot sounds, so the next minute or second click plays its clip.
        csec = True
        cmin = True
    End Sub

    Private Sub orologio_aggiorna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        aggiorna = True
        contaese = 1
        rplRisu.Visible = False
        rplRisu.Items.Clear()
        Randomize()
        Dim Ran As New System.Random
        ' Random.Next excludes its upper bound, so seconds and minutes fall in 0 to 59 and the
        ' hour in 0 to 11. The hour range matches the 0 to 11 wrap of the hour buttons.
        sec = Ran.Next(0, 60)
        min = Ran.Next(0, 60)
        ora = Ran.Next(0, 12)
        ' The hands always start at 10:10:30 whatever the target. A target that happens to equal
        ' this still counts as correct if checked.
        mySec = 30
        myMin = 10
        myHour = 10
        Ran = Nothing
        FirstDamnedTick = True
        ' Assigning -1 sets the flag the same way True would, so the paint recomputes the minute
        ' hand.
        MinTick = -1
        HourTick = -1
        ' Format pads each part to two digits, so every target text is eight characters long.
        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")
        Me.etiOra.Refresh()
        Me.plClock.Refresh()
        cmdOk.Visible = False
        crnComponi.Visible = True
    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click
        ' Counts the new reading before it is answered, so the rate in cmdOk_Click includes it.
        contaese = contaese + 1
        Randomize()
        ' Clears the green or red left by the previous check.
        etiOra.ForeColor = Color.White
        Dim Ran As New System.Random
        sec = Ran.Next(0, 60)
        min = Ran.Next(0, 60)
        ora = Ran.Next(0, 12)
        mySec = 30
        myMin = 10
        myHour = 10
        Ran = Nothing
        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")
        Me.plClock.Refresh()
        cmdOk.Visible = False
        cmdSta.Visible = False
        ' Only the arrow controls stay usable. cmdOk remains hidden until a hand button reveals
        ' it, so a reading can't be checked before any change.
        cmdLeggi.Visible = False
        crnOre.Visible = True
        crnMinu.Visible = True
        crnSeco.Visible = True
        rplRisu.Visible = False
        Panel1.Visible = False
        crnComponi.Enabled = True
        etiAvvi.Values.Heading = "Fai clic sulle frecce"
        etiAvvi.Values.Description = "per aggiornare"
        crnComponi.Visible = True
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' All three parts must match exactly, and a single second off counts as wrong.
        If sec = mySec And min = myMin And ora = myHour Then
            Me.etiOra.ForeColor = Color.Green
            corretto = True
            Me.etiAvvi.Values.Heading = "Hai aggiornato bene!"
            My.Computer.Audio.Play("grandfat.wav")
        Else
            corretto = False
            Me.etiAvvi.Values.Heading = "NON hai aggiornato bene!"
            My.Computer.Audio.Play("cuckoocl.wav")
            ' Moves the hands to the target and sets all three flags, so the repaint recomputes
            ' the minute and hour hands and shows the right answer.
            mySec = sec
            myMin = min
            myHour = ora
            FirstDamnedTick = True
            MinTick = True
            HourTick = True
            Me.plClock.Refresh()
            Me.etiOra.ForeColor = Color.Red
            ' Counted only on a wrong answer, with contaese as the total.
            contaerro = contaerro + 1
        End If
        etiAvvi.Values.Description = ""
        ' The list receives the target text, not the user's answer, so a selected item later
        ' redraws the correct time.
        rplRisu.Items.Add(etiOra.Text)
        Me.rplRisu.Visible = True
        crnOre.Visible = False
        crnMinu.Visible = False
        crnSeco.Visible = False
        cmdOk.Visible = False
        cmdSta.Visible = True
        cmdLeggi.Visible = True
        Me.Panel1.Visible = True
        Me.Panel1.Refresh()
        ' An empty format string gives the plain number.
        Me.etiInfo.Values.Heading = "Letture: " & Format(contaese, "")
        ' contaese starts at 1 and only grows, so the division never divides by zero. 1 error in
        ' 3 readings is shown as "33.33%".
        Dim vali As Double = (contaerro / contaese) * 100
        Me.etiInfo.Values.Description = "Errori: " & Format(contaerro, "") & " (" & Format(vali, "##0.00") & "%)"
        cmdLeggi.Focus()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim g As Graphics = e.Graphics
        Dim myPen As New Pen(Brushes.Yellow, 4)
        If corretto = True Then
            ' An alpha of 120 makes the green square translucent, while the red one below uses
            ' alpha 255 and is opaque.
            Dim semiverde As New SolidBrush(Color.FromArgb(120, 0, 255, 0))
            g.FillRectangle(semiverde, 0, 0, 55, 55)
            semiverde.Dispose()
        Else
            Dim semirosso As New SolidBrush(Color.FromArgb(255, 255, 0, 0))
            g.FillRectangle(semirosso, 0, 0, 55, 55)
            semirosso.Dispose()
        End If
        ' The yellow border is drawn after either fill, so it is never covered.
        g.DrawRectangle(myPen, 0, 0, 55, 55)
        myPen.Dispose()
    End Sub

    Private Sub rplRisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplRisu.SelectedIndexChanged
        Dim testo As String = rplRisu.SelectedItem
        ' This parsing depends on the "00.00.00" format built in orologio_aggiorna_Load. "07.05.42" gives hour
        ' 7, minute 5 and second 42.
        mySec = CInt(Microsoft.VisualBasic.Right(testo, 2))
        ' The positions read here assume the eight-character target layout, with dots at positions
        ' 3 and 6.
        myHour = CInt(Microsoft.VisualBasic.Left(testo, 2))
        myMin = CInt(Mid(testo, 4, 2))
        etiOra.ForeColor = Color.White
        etiOra.Text = testo
        FirstDamnedTick = True ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
    End Sub


    Private Sub cmdOmeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOmeno.Click
        ' Going below 0 wraps to 11, matching the 0 to 11 target hours. Hours and minutes change
        ' independently, with no carry between them.
        myHour -= 1
        If myHour < 0 Then myHour = 11
        cmin = True
        ' An hour click always plays its clip and re-arms both other sounds.
        csec = True
        My.Computer.Audio.Play("ore.wav")
        FirstDamnedTick = True  ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        ' The first change of any hand reveals cmdOk for checking.
        If cmdOk.Visible = False Then cmdOk.Visible = True
    End Sub

    Private Sub cmdOrapiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrapiu.Click
        myHour += 1
        If myHour > 11 Then myHour = 0
        cmin = True
        csec = True
        My.Computer.Audio.Play("ore.wav")
        FirstDamnedTick = True  ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then cmdOk.Visible = True
    End Sub

    Private Sub cmdMinumeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMinumeno.Click
        myMin -= 1
        If myMin < 0 Then myMin = 59
        ' Plays the minute clip only on the first minute click in a run. For example, after an
        ' hour click, the first minute click plays it and clears cmin, later minute clicks are
        ' silent, and a second click sets cmin again. Minutes wrap 59 to 0 without touching the
        ' hour.
        If cmin = True Then
            My.Computer.Audio.Play("minuti.wav")
            cmin = False
            csec = True
        End If
        FirstDamnedTick = True  ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then cmdOk.Visible = True
    End Sub

    Private Sub cmdMinupiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMinupiu.Click
        myMin += 1
        If myMin > 59 Then myMin = 0
        ' Same one-shot rule as the decrement button, sharing the cmin flag.
        If cmin = True Then
            My.Computer.Audio.Play("minuti.wav")
            cmin = False
            csec = True
        End If
        FirstDamnedTick = True  ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then cmdOk.Visible = True
    End Sub

    Private Sub cmdSmeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSmeno.Click
        mySec -= 1
        If mySec < 0 Then mySec = 59
        ' Plays the second clip only on the first second click in a run. It re-arms cmin, so
        ' switching back to minutes plays that clip again.
        If csec = True Then
            My.Computer.Audio.Play("secondi.wav")
            cmin = True
            csec = False
        End If
        FirstDamnedTick = True  ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then cmdOk.Visible = True
    End Sub

    Private Sub cmdSpiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpiu.Click
        mySec += 1
        ' Wraps from 59 to 0 without changing the minute.
        If mySec > 59 Then mySec = 0


        If csec = True Then
            My.Computer.Audio.Play("secondi.wav")
            cmin = True
            csec = False
        End If
        FirstDamnedTick = True  ' tick element changed
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then cmdOk.Visible = True
    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        ' Opens stampa_aggio modally, so this form waits until that dialog closes.
        stampa_aggio.ShowDialog()
    End Sub

    Private Sub crnMinu_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles crnMinu.MouseMove
        ' Moving the pointer over the minute or second controls re-arms both sounds, so the next
        ' click there plays its clip even mid-run.
        csec = True
        cmin = True
    End Sub

    Private Sub crnSeco_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles crnSeco.MouseMove
        csec = True
        cmin = True
    End Sub
End Class
