Public Class confronti
    Public msg As String
    Public tempo As String
    Public conta As Short

    ''' <summary>
    ''' Activated also fires when the modal Stamparepo dialog closes, so this turns the clock timer
    ''' back on after btnPrint stopped it, and hides cmdOk again once a result is shown.
    ''' </summary>
    Private Sub confronti_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If cmdNuo.Visible Then cmdOk.Visible = False
        conta = 0
        ' Timer1 keeps the default 100 ms interval, so with conta counting to 10 the clock label
        ' refreshes about once a second.
        Timer1.Enabled = True
    End Sub

    Private Sub confronti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning the pickers raises ValueChanged, which can show cmdOk; it is hidden again
        ' after both assignments.
        dtpDa.Value = Now
        dtpFine.Value = Now
        etiTempo.Text = Format(Now, "long date") + "  " + Format(Now, "long time")
        crnScegli.Visible = True
        cmdNuo.Visible = False
        cmdOk.Visible = False
    End Sub

    ''' <summary>
    ''' Splits the period into years, months and days, writes them to etiDura and appends them to
    ''' the print text. dateBefore must not be later than dateAfter.
    ''' </summary>
    Private Sub DateDiffInYMD(ByVal dateBefore As Date, _
                          ByVal dateAfter As Date, _
                          ByRef days As Long, _
                          ByRef months As Long, _
                          ByRef years As Long)
        ' This sub returns the difference of dateBefore and Dateafter ' in days, months and years. Days is always positive, and Months ' is always in the range from 0 to 11. This gives no problem except ' if the difference in months is an exact number of years, then months ' is returned as 0, and not 12. In problem cases the difference in days ' is corrected, for instance because one of the months of Feval and ' Feb1 may have less days than the other. Possible sign changes will ' never directly influence the number of days, because the days are ' always a positive number less than the number of days in a month. ' In the related problem it also holds that the day of the month has ' no influence on the days difference if feval > feb1 .
        Dim newBeforeY As Integer
        Dim newBeforeM As Integer
        Dim newBeforeDay As Integer
        Dim newAfterY As Integer
        Dim newAfterM As Integer
        Dim newAfterDay As Integer
        Dim diff As TimeSpan
        Dim feval As Date
        Dim feb1 As Date
        Dim feb1reference As Date
        Dim daysDiff As Integer
        ' Get diference in days
        diff = dateAfter.Subtract(dateBefore)
        ' Days drops partial days: the pickers carry the time of day, so a 23-hour gap gives 0. A
        ' negative value would make AddDays go below Date.MinValue and throw.
        daysDiff = diff.Days
        ' Reference day for shifts
        feb1reference = Date.MinValue
        ' The difference in days for later usage
        feb1 = feb1reference.AddDays(daysDiff)
        ' Feb1 is the day that represents the next year after reference
        ' The number of the day after reference is 1
        newBeforeDay = feb1reference.Day + 1
        ' The number of the month after the reference is 1
        newBeforeM = feb1reference.Month + 1
        ' The first year after the reference in which date Before exists
        ' is the number 1
        newBeforeY = feb1reference.Year + 1
        ' If the difference in days is 0 or 1, then feval = feb1
        Select Case daysDiff
            ' daysDiff 0 gives 0001-01-01, day 1, so days 0; daysDiff 1 gives days 1.
            Case Is < 2
                ' days difference = 0 or 1
                feval = feb1
                ' we know the difference in days
                days = feval.Day - 1
                months = 0
                years = 0
                Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text & "Durata del periodo di tempo" & Environment.NewLine & "giorni: " & days & Environment.NewLine & Environment.NewLine
                etiDura.Text = "giorni: " & days & Environment.NewLine & Environment.NewLine
            ' Example: daysDiff 5 gives 0001-01-06, one day back is 0001-01-05, so days 5;
            ' daysDiff 31 ends on 31 January, days 31.
            Case 2 To 31
                ' days difference < 31
                feval = feb1.AddDays(-feb1reference.Day)
                ' days difference
                days = feval.Day
                months = 0
                years = 0
                Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text & "Durata del periodo di tempo" & Environment.NewLine & "giorni: " & days & Environment.NewLine & Environment.NewLine
                etiDura.Text = "giorni: " & days & Environment.NewLine & Environment.NewLine
            ' Months are counted on the calendar of year 1 (31, 28, 31...), not on the months of
            ' the chosen dates. Example: 40 gives 0001-02-10, then 02-09, then 01-09: months 1,
            ' days 9. 365 and 366 are left to the next branch.
            Case 32 To 364
                ' One month or more, but less than a year ' reference = 1 year and 1 month

                ' First shift to the first day of january of the next year

                ' shift back to the first day in the next month could ' show a difference in days, because the number of days


                ' of every month is not the same.

                feval = feb1.AddDays(-feb1reference.Day).AddMonths(-feb1reference.Month)
                ' months and days difference are known

                days = feval.Day
                months = feval.Month
                years = 0
                Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text & "Durata del periodo di tempo:" & Environment.NewLine & "giorni: " & days & Environment.NewLine & Environment.NewLine & "mesi: " & months & Environment.NewLine & Environment.NewLine
                etiDura.Text = "mesi: " & months & Environment.NewLine & Environment.NewLine & "giorni: " & days
            ' Example: 400 gives 0002-02-05: years 1,
            ' months 1, days 4.
            Case Else
                'days difference > 364
                ' reference = 1 year and 1 month days
                feval = feb1

                ' we know the difference in days years --> 
                ' even the month name and the day name of every year are the same, ' we know all up to a possible coincidence of february.
                ' The month february is important, the years that we have in mind are bis year.
                ' months and days difference are known
                ' know the difference in years is known

                ' and the difference in days.

                days = feval.Day - feb1reference.Day
                months = feval.Month - feb1reference.Month
                years = feval.Year - feb1reference.Year
                Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text & "Durata del periodo di tempo" & Environment.NewLine & "giorni: " & days & Environment.NewLine & "mesi: " & months & Environment.NewLine & "anni: " & years & Environment.NewLine & Environment.NewLine
                etiDura.Text = "anni: " & years & Environment.NewLine & Environment.NewLine & "mesi: " & months & Environment.NewLine & Environment.NewLine & "giorni: " & days
        End Select
    End Sub

    Private Sub cmdFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFine.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Timer1.Enabled = False
        ' The timestamp is removed after the dialog closes; the print text is rebuilt only by cmdOk.
        Dim testo As String = Stamparepo.RichTextBoxPrintCtrl1.Text
        Stamparepo.RichTextBoxPrintCtrl1.Text = testo & Environment.NewLine & Environment.NewLine & etiTempo.Text
        Stamparepo.ShowDialog()
        Stamparepo.RichTextBoxPrintCtrl1.Text = testo
        confronti_Activated(Me, EventArgs.Empty) ' Mono raises no Activated on return from a dialog
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim toDate As Date
        Dim fromDate As Date
        Dim days As Long
        Dim months As Long
        Dim years As Long

        dataFine = dtpFine.Value
        dataInizio = dtpDa.Value

        'Controllo sulla coerenza delle date 
        'nel senso che la prima indica l'inizio del periodo, la seconda la fine
        If dtpDa.Value > dtpFine.Value Then
            MsgBox("ATTENZIONE: la prima data deve indicare l'inizio del periodo di tempo che si desidera misurare.", vbInformation, "DATE NON CORRETTE")
            ' ValueChanged from these assignments can show cmdOk, so it is hidden after them.
            dtpDa.Value = Now
            dtpFine.Value = Now
            cmdOk.Visible = False
            Exit Sub
        End If

        'Elementi grafici
        etiDaA.Text = "Da " + FormatDateTime(dataInizio, DateFormat.LongDate) + " a " + FormatDateTime(dataFine, DateFormat.LongDate)
        'Stampare
        Stamparepo.RichTextBoxPrintCtrl1.Text = "Intervallo di tempo:" + Environment.NewLine + "Da " + FormatDateTime(dataInizio, DateFormat.LongDate) + " a " + FormatDateTime(dataFine, DateFormat.LongDate) + Environment.NewLine + Environment.NewLine

        'Coinvolge un anno bisestile ?
        Dim GC As System.Globalization.Calendar = New System.Globalization.GregorianCalendar()

        ' tempo is shared by both dates and chosen by comparing the year with the current one, so
        ' it is recomputed before the end date is described.
        If dataInizio.Year < Now.Year Then
            tempo = " era "
        ElseIf dataInizio.Year = Now.Year Then
            tempo = " è "
        ElseIf dataInizio.Year > Now.Year Then
            tempo = " sarà "
        End If
        If GC.IsLeapYear(dataInizio.Year) Then
            Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + "L'anno " & dataInizio.Year & tempo & "bisestile."
            etiBise.Text = "L'anno " & dataInizio.Year & tempo & "bisestile."
        Else
            Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + "L'anno " & dataInizio.Year & " NON" & tempo & "bisestile."
            etiBise.Text = "L'anno " & dataInizio.Year & " NON" & tempo & "bisestile."
        End If
        Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + Environment.NewLine

        If dataFine.Year < Now.Year Then
            tempo = " era "
        ElseIf dataFine.Year = Now.Year Then
            tempo = " è "
        ElseIf dataFine.Year > Now.Year Then
            tempo = " sarà "
        End If
        If GC.IsLeapYear(dataFine.Year) Then
            Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + "L'anno " & dataFine.Year & tempo & "bisestile."
            etiBise.Text = etiBise.Text + Environment.NewLine + "L'anno " & dataFine.Year & tempo & "bisestile."
        Else
            Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + "L'anno " & dataFine.Year & " NON" & tempo & "bisestile."
            etiBise.Text = etiBise.Text + Environment.NewLine + "L'anno " & dataFine.Year & " NON" & tempo & "bisestile."
        End If
        GC = Nothing


        Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + Environment.NewLine + Environment.NewLine

        ' to get the difference in days, months and years.
        Dim dtBefore As Date
        Dim dtAfter As Date
        ' define which is the earliest date
        If dtpDa.Value < dtpFine.Value Then
            dtBefore = dataInizio
            dtAfter = dataFine
        Else
            dtBefore = dataFine
            dtAfter = dataInizio
        End If

        ' Appends the duration after the leap-year lines, so this call fixes its place in the
        ' printout.
        DateDiffInYMD(dtBefore, dtAfter, days, months, years)
        msg = ""
        ' DateDiff is called end-first and returns negative counts, hence Math.Abs. Year and Month
        ' count calendar boundaries crossed: 31 December to 1 January gives 1 year here but 0
        ' years in DateDiffInYMD.
        msg = msg & "anni: " & _
        Format(Math.Abs(DateDiff(DateInterval.Year, dataFine, dataInizio)), "###,###,##0") & Environment.NewLine
        msg = msg & "mesi: " & _
        Format(Math.Abs(DateDiff(DateInterval.Month, dataFine, dataInizio)), "###,###,###,##0") & Environment.NewLine
        ' DateInterval.Weekday counts whole 7-day periods.
        msg = msg & "settimane: " & _
        Format(Math.Abs(DateDiff(DateInterval.Weekday, dataFine, dataInizio)), "###,###,###,###,###,##0") & Environment.NewLine
        msg = msg & "giorni: " & _
        Format(Math.Abs(DateDiff(DateInterval.Day, dataFine, dataInizio)), "###,###,###,###,###,##0") & Environment.NewLine & Environment.NewLine
        msg = msg & "ore: " & _
        Format(Math.Abs(DateDiff(DateInterval.Hour, dataFine, dataInizio)), "###,###,###,###,###,##0") & Environment.NewLine
        msg = msg & "minuti: " & _
        Format(Math.Abs(DateDiff(DateInterval.Minute, dataFine, dataInizio)), "###,###,###,###,###,###,##0") & Environment.NewLine
        msg = msg & "secondi: " & _
        Format(Math.Abs(DateDiff(DateInterval.Second, dataFine, dataInizio)), "###,###,###,###,###,###,##0") & Environment.NewLine
        etiMisura.Text = msg
        Stamparepo.RichTextBoxPrintCtrl1.Text = Stamparepo.RichTextBoxPrintCtrl1.Text + "Tempo misurato in:" & Environment.NewLine & msg

        ' The result groups start hidden in the designer and are shown only here; cmdNuo does not
        ' hide them again.
        crnScegli.Visible = False
        crnInter.Visible = True
        crnDura.Visible = True
        crnMisura.Visible = True
        cmdNuo.Visible = True
        btnPrint.Visible = True
    End Sub

    Private Sub cmdNuo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNuo.Click
        ' As in Load, ValueChanged may show cmdOk, hence hiding it afterwards.
        dtpDa.Value = Now
        dtpFine.Value = Now
        cmdOk.Visible = False
        btnPrint.Visible = False
        crnScegli.Visible = True
        cmdNuo.Visible = False

    End Sub

    Private Sub dtpDa_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDa.ValueChanged
        ' These handlers only ever show cmdOk; hiding is left to Activated, Load, cmdNuo and the
        ' date-order check.
        If dtpDa.Value = dtpFine.Value Then
        Else
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub dtpFine_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFine.ValueChanged
        If dtpDa.Value = dtpFine.Value Then
        Else
            cmdOk.Visible = True
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        conta = conta + 1
        If conta = 10 Then
            etiTempo.Text = Format(Now, "long date") + Environment.NewLine + Format(Now, "long time")
            conta = 0
        End If
    End Sub
End Class
