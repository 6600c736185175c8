''' <summary>
''' Runs a clock-reading drill: a target time is chosen, shown as an hour word plus an expression
''' from rplEspress, and the user sets the analogue clock drawn on plClock with the hour and minute
''' buttons until cmdOk checks it. The target lives in ora and min, chosen in Load and cmdLeggi. The
''' user's time lives in myHour and myMin, which plClock_Paint reads along with the flags
''' FirstDamnedTick, MinTick and HourTick; these flags must be set before each Refresh for the hands
''' to move. Each checked reading is appended to rplRisu and, at the same index, to rplRisuNum as
''' "HH.MM", so rplRisu_SelectedIndexChanged can redraw it.
''' </summary>
Public Class orologio_aggioqua


    Dim min As Integer
    Dim sec As Integer
    Dim ora As Integer
    ''' <summary>
    ''' Index into rplEspress; it picks both the shown expression and, through the Select Case in
    ''' Load and cmdLeggi, the target minutes.
    ''' </summary>
    Dim expre As Integer
    ''' <summary>
    ''' Previous index, kept so cmdLeggi never offers the same expression twice in a row.
    ''' </summary>
    Dim oldexpre As Integer
    ''' <summary>
    ''' Count of readings; Load starts it at 1 because the first target is already on screen, so the
    ''' error-rate divisor in cmdOk is never zero.
    ''' </summary>
    Dim contaese As Short = 0
    ''' <summary>
    ''' Outcome of the last cmdOk check; Panel1_Paint picks its square colour from it.
    ''' </summary>
    Dim corretto As Boolean
    ''' <summary>
    ''' Hour words indexed by ora; Random here yields 1 to 11, so index 0 is only reached when
    ''' cmdLeggi lowers ora from 1.
    ''' </summary>
    Dim oraparo(11) As String
    Dim contaerro As Short = 0




    Private Sub plClock_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles plClock.Paint
        Dim PenRed As New Pen(Brushes.Red, 1)
        Dim PenBlue As New Pen(Brushes.Blue, 4)
        Dim g As Graphics = e.Graphics
        Dim radius1 As Single = 0.35 * plClock.Width
        Dim radius2 As Single = 0.225 * plClock.Width
        Dim cx As Single = plClock.Width / 2
        Dim rOuter As Single = 0.45 * plClock.Width
        Dim penwhite As New Pen(Color.GreenYellow)
        For i As Integer = 0 To 59
            ' i = 0 gives -90 degrees, the top of the dial, since screen y grows downward; each
            ' step adds 6 degrees clockwise.
            Dim theta As Single = i * Math.PI / 30 - Math.PI / 2
            Dim x1 As Single
            Dim y1 As Single
            ' Every fifth tick starts at the shorter radius2, so hour marks come out longer. On
            ' the 416 panel minute ticks run from 145.6 to 187.2 pixels from the centre, hour
            ' ticks from 93.6. cx is the centre on both axes.
            If i = 0 Or i = 5 Or i = 10 Or i = 15 Or i = 20 Or i = 25 Or i = 30 Or i = 35 _
            Or i = 40 Or i = 45 Or i = 50 Or i = 55 Then
                x1 = radius2 * Math.Cos(theta) + cx
                y1 = radius2 * Math.Sin(theta) + cx
            Else
                x1 = radius1 * Math.Cos(theta) + cx
                y1 = radius1 * Math.Sin(theta) + cx
            End If
            Dim x2 As Single = rOuter * Math.Cos(theta) + cx
            Dim y2 As Single = rOuter * Math.Sin(theta) + cx
            e.Graphics.DrawLine(penwhite, x1, y1, x2, y2)
        Next
        'disegno le cifre
        g.DrawString("3", Label1.Font, Brushes.Ivory, plClock.Width \ 2 + 170, plClock.Height \ 2 - 20)
        ' The digit offsets are fixed pixels laid out for the 416x416 panel.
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

        'Disgeno la lancetta dei secondi

        myxAngel = (90 - 6 * mySec) * Math.PI / 180
        myxLength = Math.Cos(myxAngel) * 160
        myyAngel = (90 - 6 * mySec) * Math.PI / 180
        myyLength = Math.Sin(myyAngel) * 160




        'Disegno l'orologio l'orologio di default!
        If FirstDamnedTick = True Then
            ' 30 degrees per hour plus 6 degrees for each full 12 minutes, since myMin - myMin Mod
            ' 12 rounds down to a multiple of 12. At 10:10 that is 90 - 300 = -210 degrees, giving
            ' x ≈ -77.9 and y = 45, toward 10. At 3:30 it is 24 minutes, 12 degrees, so -12
            ' degrees.
            myxHourAngel = (90 - (6 * (myMin - myMin Mod 12) / 12 + 30 * myHour)) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - (6 * (myMin - myMin Mod 12) / 12 + 30 * myHour)) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            ' Flags are cleared after use, so later repaints reuse the stored lengths; every
            ' handler that moves the clock must set them again before Refresh.
            FirstDamnedTick = False
        End If
        ' Handlers assign -1 but this tests True; VB converts True to -1, so both forms pass.
        If MinTick = True Then
            myxMinAngel = (90 - 6 * myMin) * Math.PI / 180
            myxMinLength = Math.Cos(myxMinAngel) * 140
            myyMinAngel = (90 - 6 * myMin) * Math.PI / 180
            myyMinLength = Math.Sin(myyMinAngel) * 140
            MinTick = False
        End If
        If HourTick = True Then
            myxHourAngel = (90 - (6 * (myMin - myMin Mod 12) / 12 + 30 * myHour)) * Math.PI / 180
            myxHourLength = Math.Cos(myxHourAngel) * 90
            myyHourAngel = (90 - (6 * (myMin - myMin Mod 12) / 12 + 30 * myHour)) * Math.PI / 180
            myyHourLength = Math.Sin(myyHourAngel) * 90
            HourTick = False
        End If
        'Disegno la lancetta dei mminuti
        g.DrawLine(PenBlue, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxMinLength), plClock.Height \ 2 - CInt(myyMinLength))


        'Disegno la lancetta delle ore
        g.DrawLine(PenBlue, plClock.Width \ 2, plClock.Height \ 2, plClock.Width \ 2 + CInt(myxHourLength), plClock.Height \ 2 - CInt(myyHourLength))
        PenRed.Dispose()
        PenBlue.Dispose()
        penwhite.Dispose()
    End Sub



    Private Sub orologio_aggioqua_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        cmin = True


    End Sub

    Private Sub orologio_aggioqua_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        aggiorna = False

        contaese = 1
        rplRisu.Visible = False
        rplRisu.Items.Clear()
        rplRisuNum.Items.Clear()
        Randomize()
        Dim rn As New Random()
        ' The upper bound of Next is exclusive, so this gives 1 to 11.
        ora = rn.Next(1, 12)
        ' Only 0 to 6 here, so Load never needs the hour decrement that cmdLeggi applies above 7.
        expre = rn.Next(0, 7)
        oldexpre = expre
        oraparo(0) = "mezzogiorno"
        oraparo(1) = "una"
        oraparo(2) = "due"
        oraparo(3) = "tre"
        oraparo(4) = "quattro"
        oraparo(5) = "cinque"
        oraparo(6) = "sei"
        oraparo(7) = "sette"
        oraparo(8) = "otto"
        oraparo(9) = "nove"
        oraparo(10) = "dieci"
        oraparo(11) = "undici"


        ' Maps the expression index to target minutes; index 3, for example, gives 20.
        Select Case expre
            Case 0
                min = 5
            Case 1
                min = 10
            Case 2
                min = 15
            Case 3
                min = 20
            Case 4
                min = 25
            Case 5
                min = 30
            Case 6
                min = 45
            Case 7
                min = 35
            Case 8
                min = 55
            Case 9
                min = 50
            Case 10
                min = 45
            Case 11
                min = 40
            Case 12
                min = 0
        End Select

        'inizializzo l'orologio!
        myMin = 10
        ' The clock starts at 10:10 for every new reading, not at the target.
        myHour = 10
        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        ' SelectedIndex is set first so SelectedItem in the label matches expre.
        rplEspress.SelectedIndex = expre
        etiOra.Text = oraparo(ora) + " " + rplEspress.SelectedItem

        etiOra.Refresh()

        plClock.Refresh()
        cmdOk.Visible = False

        cmdLeggi.Visible = False
        crnComponi.Visible = True


        rn = Nothing
    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()


    End Sub


    Private Sub cmdLeggi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLeggi.Click

        ' Counted before the new target so the score divides by readings offered.
        contaese = contaese + 1


        Randomize()
        etiOra.ForeColor = Color.White
        Dim rn As New Random()
        ora = rn.Next(1, 12)

        Do
            ' Next(0, Count - 1) returns 0 to Count - 2, so the last item is never picked; the
            ' list needs at least three items so the range holds two values to alternate between.
            expre = rn.Next(0, rplEspress.Items.Count - 1)
        Loop While expre = oldexpre
        oldexpre = expre
        rplEspress.SelectedIndex = expre
        ' The label is built with the spoken hour, before the decrement below changes ora.
        etiOra.Text = oraparo(ora) + " " + rplEspress.SelectedItem
        Select Case expre
            Case 0
                min = 5
            Case 1
                min = 10
            Case 2
                min = 15
            Case 3
                min = 20
            Case 4
                min = 25
            Case 5
                min = 30
            Case 6
                min = 45
            Case 7
                min = 35
            Case 8
                min = 55
            Case 9
                min = 50
            Case 10
                min = 45
            Case 11
                min = 40
            Case 12
                min = 0
        End Select

        'inizializzo l'orologio!
        myMin = 10
        myHour = 10
        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1

        ' For indexes above 7 the target hour is one less than the spoken one: ora 5 with expre 8
        ' shows the word for five, while the target becomes 4:55. Spoken hour 1 becomes 0, which
        ' the hour buttons can reach.
        If expre > 7 Then
            ora = ora - 1
        End If


        plClock.Refresh()
        cmdOk.Visible = False
        cmdSta.Visible = False
        cmdLeggi.Visible = False
        crnOre.Visible = True
        crnMinu.Visible = True
        rplRisu.Visible = False
        Panel1.Visible = False
        crnComponi.Enabled = True
        etiAvvi.Values.Heading = "Fai clic sulle frecce"
        etiAvvi.Values.Description = "per aggiornare"
        crnComponi.Visible = True
        rn = Nothing


    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Both hour and minutes must match for a correct answer.
        If min = myMin And ora = myHour Then
            corretto = True
            etiAvvi.Values.Heading = "Hai aggiornato bene!"
            etiOra.ForeColor = Color.Green
            My.Computer.Audio.Play("grandfat.wav")

        Else
            corretto = False
            etiAvvi.Values.Heading = "NON hai aggiornato bene!"
            etiOra.ForeColor = Color.Red
            My.Computer.Audio.Play("cuckoocl.wav")
            ' On a wrong answer the clock is moved to the target so the user sees the right
            ' position.
            myMin = min
            myHour = ora
            FirstDamnedTick = True
            MinTick = True
            HourTick = True
            plClock.Refresh()
            contaerro = contaerro + 1
        End If
        etiAvvi.Values.Description = ""
        ' Both lists grow together, so one index refers to the same reading in each.
        rplRisu.Items.Add(etiOra.Text)
        ' ora 4 and min 55 are stored as "04.55", the layout rplRisu_SelectedIndexChanged parses.
        rplRisuNum.Items.Add(Format(ora, "00") + "." + Format(min, "00"))
        rplRisu.Visible = True
        crnOre.Visible = False
        crnMinu.Visible = False
        cmdOk.Visible = False
        cmdSta.Visible = True
        cmdLeggi.Visible = True
        Panel1.Visible = True
        Panel1.Refresh()
        etiInfo.Values.Heading = "Letture: " + Format(contaese, "")
        ' 1 error in 3 readings is shown as "33.33".
        Dim coef As Double = contaerro / contaese * 100

        etiInfo.Values.Description = "Errori: " + Format(contaerro, "") + " (" + Format(coef, "##0.00") + "%)"

        ' Focus moves to cmdLeggi so the next reading is one keypress away.
        cmdLeggi.Focus()
    End Sub


    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Panel1.Paint
        Dim g As Graphics = e.Graphics
        Dim PenYellow As New Pen(Brushes.Yellow, 4)
        If corretto = True Then
            ' Alpha 120 makes the green translucent; the red below is fully opaque.
            Dim bru As New SolidBrush(Color.FromArgb(120, 0, 255, 0))
            g.FillRectangle(bru, 0, 0, 55, 55)
            bru.Dispose()
        Else
            Dim bru As New SolidBrush(Color.FromArgb(255, 255, 0, 0))
            g.FillRectangle(bru, 0, 0, 55, 55)
            bru.Dispose()
        End If
        ' The 4-pixel border is drawn last so it sits over the fill.
        g.DrawRectangle(PenYellow, 0, 0, 55, 55)
        PenYellow.Dispose()
    End Sub

    Private Sub rplRisu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rplRisu.SelectedIndexChanged
        Dim selind As Integer = rplRisu.SelectedIndex
        ' Keeps rplRisuNum on the same index so its "HH.MM" entry matches the selected text.
        rplRisuNum.SelectedIndex = selind
        Dim oraRisu As String
        oraRisu = rplRisuNum.SelectedItem
        ' Right 2 gives the minute digits, so mySec receives the minutes; Left 2 and Mid from
        ' position 4 give hour and minutes, "04.55" yielding 4 and 55 through implicit string
        ' conversion.
        mySec = Strings.Right(oraRisu, 2)
        myHour = Strings.Left(oraRisu, 2)
        myMin = Mid(oraRisu, 4, 2)
        etiOra.ForeColor = Color.White
        etiOra.Text = rplRisu.SelectedItem
        ' All flags are set so both hands are recomputed from the parsed values.
        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        plClock.Refresh()


    End Sub

    Private Sub cmdOmeno_Click(sender As System.Object, e As System.EventArgs) Handles cmdOmeno.Click
        myHour = myHour - 1
        ' Hours wrap within 0 to 11, the same range ora uses.
        If myHour < 0 Then
            myHour = 11
        End If
        My.Computer.Audio.Play("ore.wav")
        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        ' cmdOk appears only after the user has moved a hand at least once.
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub cmdOrapiu_Click(sender As System.Object, e As System.EventArgs) Handles cmdOrapiu.Click
        myHour = myHour + 1
        ' Stepping up past 11 wraps to 0, mirroring cmdOmeno.
        If myHour > 11 Then
            myHour = 0
        End If
        My.Computer.Audio.Play("ore.wav")
        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub cmdMinumeno_Click(sender As System.Object, e As System.EventArgs) Handles cmdMinumeno.Click
        myMin = myMin - 1
        ' Minutes wrap within 1 to 60; 60 draws at the same angle as 0, since 90 - 360 = -270
        ' degrees.
        If myMin < 1 Then
            myMin = 60
        End If
        ' The sound plays once, then waits until cmin is set again by Activated or by moving the
        ' mouse over crnMinu.
        If cmin = True Then
            My.Computer.Audio.Play("minuti.wav")
            cmin = False
        End If

        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub cmdMinupiu_Click(sender As System.Object, e As System.EventArgs) Handles cmdMinupiu.Click
        myMin = myMin + 1
        ' Past 60 wraps to 1, mirroring cmdMinumeno.
        If myMin > 60 Then
            myMin = 1
        End If
        If cmin = True Then
            My.Computer.Audio.Play("minuti.wav")
            cmin = False

        End If

        FirstDamnedTick = True
        MinTick = -1
        HourTick = -1
        plClock.Refresh()
        If cmdOk.Visible = False Then
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub cmdSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSta.Click
        ' Shown modally, so this form waits until that dialog closes.
        stampa_aggio.ShowDialog()
    End Sub

    Private Sub crnMinu_MouseMove(sender As Object, e As MouseEventArgs) Handles crnMinu.MouseMove
        ' Each mouse move over the minute arrows re-arms the minute sound for the next click.
        cmin = True
    End Sub
End Class
