''' <summary>
''' Values shared by the forms: the time drawn on the clocks, the flags that tell the paint
''' handlers which hands to recompute, the hands' angles and lengths, the sound flags of the
''' +/- buttons and the two dates of confronti.
''' </summary>
Module variabili
    Public mySec, myMin, myHour As Integer
    Public FirstDamnedTick, MinTick, HourTick As Boolean
    Public myxAngel, myyAngel, myxLength, myyLength As Double
    Public myxMinAngel, myyMinAngel, myxMinLength, myyMinLength As Double
    Public myxHourAngel, myyHourAngel, myxHourLength, myyHourLength As Double
    Public cmin, csec, aggiorna As Boolean
    Public dataFine, dataInizio As Date
End Module
