''' <summary>
''' Runs a clock-reading exercise: a random time is drawn as an analog clock on plClock, the learner
''' sets hours, minutes and seconds with the ore, minu and seco controls, and cmdOk compares that
''' entry with the hidden time. leggi_Load and cmdLeggi_Click put the target time into mySec, myMin
''' and myHour, raise FirstDamnedTick, MinTick and HourTick, and refresh the panel so plClock_Paint
''' recomputes every hand. Each check adds the true time to rplRisu as "HH.MM.SS", updates the
''' reading and error tallies, and repaints Panel1 as a green or red marker chosen by corretto.
''' Picking an entry in rplRisu parses that text back into the target fields and redraws the clock
''' for that time.
''' </summary>
Public Class leggi

    ''' <summary>
    ''' Hours, minutes and seconds the learner has entered, kept in step with the three value
    ''' controls and formatted into etiOra.
    ''' </summary>
    Private min As Integer
    Private sec As Integer
    Private ora As Integer

    ''' <summary>
    ''' Number of readings started: Load sets it to 1 and each cmdLeggi click adds one, so at a
    ''' check it also counts the current reading.
    ''' </summary>
    Private contaese As Short = 0
    ''' <summary>
    ''' Outcome of the latest check; Panel1_Paint reads it to choose the marker colour.
    ''' </summary>
    Private corretto As Boolean
    ''' <summary>
    ''' Wrong answers so far; only cmdOk_Click raises it.
    ''' </summary>
    Private contaerro As Short = 0

    Private Sub plClock_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        Dim MyJ As Integer
        'Redraw Clock when Sub is called

        Dim redPen As New Pen(Brushes.Red, 1)
        Dim bluePen As New Pen(Brushes.Blue, 4)

        Dim g As Graphics = e.Graphics

        ' Radii scale with the panel width: with a width of 400 the centre is 200, minute ticks
        ' run from 140 to 180 pixels out and five-minute ticks from 90 to 180.
        Dim nRadius As Single = 0.35 * plClock.Width
        Dim nHourRadius As Single = 0.225 * plClock.Width
        Dim center As Single = plClock.Width / 2
        Dim nLinesLength As Single = 0.45 * plClock.Width


        'draw some lines
        Dim myLines As New Pen(Color.GreenYellow)

        Dim myAngle As Single
        Dim myX0, myY0, myX1, myY1 As Single

        For MyJ = 0 To 59
            ' Subtracting pi/2 puts tick 0 at the top, and because screen y grows downward, rising
            ' angles run clockwise; tick 15 gets angle 0 and lands at the 3 position.
            myAngle = MyJ * Math.PI / 30 - Math.PI / 2
            ' Every fifth tick starts at the shorter hour radius, so the twelve hour marks come
            ' out longer than the others.
            If (MyJ = 0) Or (MyJ = 5) Or (MyJ = 10) Or (MyJ = 15) Or (MyJ = 20) Or (MyJ = 25) Or (MyJ = 30) Or (MyJ = 35) Or (MyJ = 40) Or (MyJ = 45) Or (MyJ = 50) Or (MyJ = 55) Then
                myX0 = nHourRadius * Math.Cos(myAngle) + center
                myY0 = nHourRadius * Math.Sin(myAngle) + center

            Else
                myX0 = nRadius * Math.Cos(myAngle) + center
                myY0 = nRadius * Math.Sin(myAngle) + center
            End If
            myX1 = nLinesLength * Math.Cos(myAngle) + center
            myY1 = nLinesLength * Math.Sin(myAngle) + center
            e.Graphics.DrawLine(myLines, myX0, myY0, myX1, myY1)
        Next

        ' Numeral positions are fixed pixel offsets from the centre and do not scale with the
        ' panel as the ticks do; the four quarter numerals are ivory and the rest tomato.
        g.DrawString("3", Label1.Font, Brushes.Ivory, plClock.Width \ 2 + 170, plClock.Height \ 2 - 20)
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


        'Calculate position for seconds pointer
        myxAngel = ((90 - 6 * mySec) * Math.PI) / 180
        ' Angles are measured in degrees counterclockwise from 3 o'clock and turned into radians,
        ' and the y offset is subtracted when drawing because screen y grows downward. With mySec
        ' 15 the angle is 0 and the 160-pixel hand points right; with 0 it points straight up.
        myxLength = Math.Cos(myxAngel) * 160
        myyAngel = ((90 - 6 * mySec) * Math.PI) / 180
        myyLength = Math.Sin(myyAngel) * 160

        g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxLength), plClock.Height \ 2 - CInt(myyLength))

        ' FirstDamnedTick makes the first paint after a new target time compute the hour hand; the
        ' thin red line is then covered by the wider blue hand drawn later to the same end point.
        If FirstDamnedTick = True Then

            'Calculate position for hour pointer
            myxHourAngel = ((90 - (6 * ((myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI) / 180
            ' The hour hand moves 30 degrees per hour plus 6 degrees per full 12 minutes. For hour
            ' 3 and minute 30, 30 Mod 12 is 6 and (30 - 6) / 12 is 2, so 90 - (12 + 90) gives -12
            ' degrees, just past the 3.
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = ((90 - (6 * ((myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI) / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90

            g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))
            FirstDamnedTick = False
        End If

        ' MinTick and HourTick are set to -1, which is True as a Boolean, so each hand is
        ' recomputed once and its flag then cleared.
        If MinTick = True Then

            'calculate position for minutes pointer
            myxMinAngel = ((90 - (6 * myMin)) * Math.PI) / 180
            ' Six degrees per minute at a length of 140 pixels; the results stay in fields so
            ' later paints can reuse them.
            myxMinLength = Math.Cos(myxMinAngel) * 140
            myyMinAngel = ((90 - (6 * myMin)) * Math.PI) / 180
            myyMinLength = Math.Sin(myyMinAngel) * 140

            g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), plClock.Height \ 2 - CInt(myyMinLength))

            MinTick = False 'This will ensure that the minutes pointer is only refreshed when move is necessary
        End If

        If HourTick = True Then
            'Calculate position for hour pointer
            myxHourAngel = ((90 - (6 * ((myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI) / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = ((90 - (6 * ((myMin - (myMin Mod 12)) / 12) + (30 * myHour))) * Math.PI) / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90

            g.DrawLine(redPen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))

            HourTick = False 'This will ensure that the hour pointer is only refreshed when animation is necessary
        End If

        ' The blue hands are drawn on every paint from the last stored end points, so a repaint
        ' with no flag raised still shows the minute and hour hands.
        g.DrawLine(bluePen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), plClock.Height \ 2 - CInt(myyMinLength))

        g.DrawLine(bluePen, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))
        ' The pens are created on each paint and released here.
        redPen.Dispose()
        bluePen.Dispose()
        myLines.Dispose()


    End Sub

    Private Sub leggi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub leggi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        etiOra.Text = "00.00.00"
        contaese = 1
        rplRisu.Visible = False
        rplRisu.Items.Clear()
        Randomize()
        Dim myRnd As New Random


        ' The upper bound of Next is exclusive, so seconds and minutes fall in 0 to 59 and the
        ' hour in 0 to 11.
        mySec = myRnd.Next(0, 60)
        myMin = myRnd.Next(0, 60)
        myHour = myRnd.Next(0, 12)

        sec = 0
        min = 0
        ora = 0

        ' Resetting the controls can fire their ValueChanged handlers, which show cmdOk; hiding
        ' cmdOk further down undoes that, so the button appears only once the learner edits a
        ' value.
        ore.Value = 0
        minu.Value = 0
        seco.Value = 0

        myRnd = Nothing

        ' Raising the three flags before Refresh makes plClock_Paint compute all hands for the new
        ' time.
        FirstDamnedTick = True 'Must be set for initial call to Clock sub
        MinTick = -1
        HourTick = -1

        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")
        etiAvvi.Values.Heading = "Scrivi o fai scorrere i valori"
        plClock.Refresh()
        crnOre.Visible = True
        crnMinu.Visible = True
        crnSeco.Visible = True
        cmdOk.Visible = False
        crnComponi.Visible = True

    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Starts another reading with the same reset as leggi_Load, adds one to contaese, and hides
    ''' the result list, marker panel and buttons until the next check.
    ''' </summary>
    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click

        contaese += 1
        Randomize()
        etiOra.ForeColor = Color.White

        Dim myRnd As New Random


        mySec = myRnd.Next(0, 60)
        myMin = myRnd.Next(0, 60)
        myHour = myRnd.Next(0, 12)

        sec = 0
        min = 0
        ora = 0

        ore.Value = 0
        minu.Value = 0
        seco.Value = 0

        myRnd = Nothing

        FirstDamnedTick = True 'Must be set for initial call to Clock sub
        MinTick = -1
        HourTick = -1

        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")

        plClock.Refresh()
        cmdOk.Visible = False
        cmdLeggi.Visible = False
        cmdSta.Visible = False
        crnOre.Visible = True
        crnMinu.Visible = True
        crnSeco.Visible = True
        rplRisu.Visible = False
        Panel1.Visible = False
        crnComponi.Enabled = True
        etiAvvi.Values.Heading = "Scrivi o fai scorrere i valori"
        crnComponi.Visible = True
    End Sub

    Private Sub ore_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ore.ValueChanged
        ' Values above 12 wrap down, so 13 becomes 1; the check uses ora Mod 12, so an entered 12
        ' matches a target hour of 0.
        If ore.Value > 12 Then
            ore.Value -= 12
        End If
        ora = Convert.ToInt32(ore.Value)

        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If

    End Sub

    Private Sub minu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minu.ValueChanged
        min = Convert.ToInt32(minu.Value)
        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub seco_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seco.ValueChanged
        sec = Convert.ToInt32(seco.Value)
        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        Dim perce As Double
        Dim rigaRi As String
        etiOra.Text = Format(ora, "00") & "." & Format(min, "00") & "." & Format(sec, "00")

        ' The hour is compared modulo 12 because targets range from 0 to 11 while the control can
        ' show 12.
        If (sec = mySec) And (min = myMin) And (ora Mod 12 = myHour) Then
            etiOra.ForeColor = Color.Green
            corretto = True
            etiAvvi.Values.Heading = "Hai letto bene!"
            My.Computer.Audio.Play("grandfat.wav")
        Else
            etiOra.ForeColor = Color.Red
            corretto = False
            etiAvvi.Values.Heading = "NON hai letto bene!"
            contaerro += 1
            My.Computer.Audio.Play("cuckoocl.wav")
        End If

        ' Stores the true time as "HH.MM.SS", for example "03.07.45"; rplRisu_SelectedIndexChanged
        ' depends on this exact layout to parse it back.
        rigaRi = Format(myHour, "00") & "." & Format(myMin, "00") & "." & Format(mySec, "00")
        rplRisu.Items.Add(rigaRi)
        rplRisu.Visible = True

        ' Hiding the inputs and cmdOk lets each reading be checked only once; cmdLeggi starts the
        ' next one.
        crnOre.Visible = False
        crnMinu.Visible = False
        crnSeco.Visible = False
        cmdOk.Visible = False
        cmdLeggi.Visible = True
        cmdSta.Visible = True
        Panel1.Visible = True
        ' Refresh repaints the marker with the new corretto value.
        Panel1.Refresh()

        etiInfo.Values.Heading = "Letture: " & Format(contaese, "")

        ' The result is stored in a Double, so the fraction keeps its decimals. One error
        ' in 3 readings gives 33.33, shown as "33.33%". Two errors give 66.67, shown as "66.67%".
        perce = contaerro / contaese * 100
        etiInfo.Values.Description = "Errori: " & Format(contaerro, "") & " (" & Format(perce, "##0.00") & "%)"
        cmdLeggi.Focus()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim g As Graphics = e.Graphics
        Dim yellowPen As New Pen(Brushes.Yellow, 4)
        ' A correct reading gets a partly transparent green square (alpha &H78) and a wrong one an
        ' opaque red square; both get a 4-pixel yellow border.
        If corretto = True Then
            Dim transGreen As New SolidBrush(Color.FromArgb(&H78, 0, &HFF, 0))
            g.FillRectangle(transGreen, 0, 0, 55, 55)
            transGreen.Dispose()
        Else
            Dim transRed As New SolidBrush(Color.FromArgb(&HFF, &HFF, 0, 0))
            g.FillRectangle(transRed, 0, 0, 55, 55)
            transRed.Dispose()
        End If

        g.DrawRectangle(yellowPen, 0, 0, 55, 55)
        yellowPen.Dispose()
    End Sub

    Private Sub rplRisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rplRisu.SelectedIndexChanged
        Dim rispo As String

        rispo = rplRisu.SelectedItem
        ' Splits "HH.MM.SS" by position: the two rightmost characters are seconds, the two
        ' leftmost hours and characters 4 and 5 minutes, each converted implicitly to a number.
        ' "03.07.45" yields hour 3, minute 7, second 45.
        mySec = Microsoft.VisualBasic.Right(rispo, 2)
        myHour = Microsoft.VisualBasic.Left(rispo, 2)
        myMin = Mid(rispo, 4, 2)

        etiOra.ForeColor = Color.White
        etiOra.Text = rispo
        ' Raising all flags makes the next paint recompute every hand for the chosen past time.
        FirstDamnedTick = True 'Must be set for initial call to Clock sub
        MinTick = -1
        HourTick = -1
        plClock.Refresh()

    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        ' Opens stampa_leggi modally, so this handler waits until that form closes.
        stampa_leggi.ShowDialog()

    End Sub
End Class
