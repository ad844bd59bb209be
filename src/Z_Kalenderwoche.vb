Module Z_Kalenderwoche
    Function MoKW(ByVal Jahr As Integer, ByVal KW As Integer) As Date
        'berechnet das Datum des Montags der angegebenen Woche
        Dim dt As Date
        Dim wd As Integer
        dt = DateSerial(Jahr, 1, 1)             '1. Januar des übergebenen Jahres
        wd = Weekday(dt, FirstDayOfWeek.Monday) 'Wochentag des 1. Januar (Montag = 1)
        ' Monday = 1. If 1 January falls on Friday to Sunday (wd 5 to 7), week 1 starts the next
        ' Monday (8 - wd days later). Otherwise it starts on the Monday on or before 1 January.
        ' For example, with a Thursday (wd 4) the date goes back 3 days into the previous year.
        If wd > 4 Then dt = DateAdd(DateInterval.Day, 8 - wd, dt) Else dt = DateAdd(DateInterval.Day, -wd + 1, dt) 'Datum des Montags der 1. Woche
        ' KW is not range-checked, so 0 or too high a value gives a Monday outside that year.
        MoKW = DateAdd(DateInterval.WeekOfYear, KW - 1, dt)
    End Function
    Function ISOWoche(ByVal Datum As Date) As Integer
        'ISOWoche - Berechnung der Kalenderwoche
        'berechnet die Kalenderwoche eines Datums gemäß ISO 8601
        Dim Woche As Integer

        'Funktion liefert bei bestimmten Datumswerten unkorrekte Ergebnisse
        Woche = DatePart(DateInterval.WeekOfYear, Datum, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
        ' DatePart can return 53 for late-December days that ISO counts as week 1 of the next
        ' year. If the date a week later is in week 2, this date is in week 1.
        If Woche > 52 AndAlso DatePart(DateInterval.WeekOfYear, Datum.Add(TimeSpan.FromDays(7)),
                                       FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays) = 2 Then Woche = 1

        Return Woche
    End Function
    Function MaxKW(ByVal Jahr As Integer) As Integer
        'MaxKW berechnet die Anzahl der Wochen im Jahr
        'verwendet ISOWoche

        Dim Datum As Date
        Datum = DateSerial(Jahr, 12, 31)
        ' If 31 December falls on Monday to Wednesday, it is already in week 1 of the next year.
        ' Stepping back 7 days lands in this year's last week, so the result is 52 or 53.
        If Weekday(Datum, FirstDayOfWeek.Monday) < 4 Then Datum = Datum.Subtract(TimeSpan.FromDays(7))
        Return ISOWoche(Datum)

    End Function
End Module
