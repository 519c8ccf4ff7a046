''' <summary>
''' Draws a single-day biorhythm chart on a picture box and runs the navigation buttons around it.
''' Load picks a start date, stores it in DRADEREX_BiosWIN.DRADEREX_BiosBackStep and attaches the
''' paint handler. The handler draws a grid, nine date labels ten days apart, and the physical and
''' emotional curves plus intellectual markers from the days-lived count. Painting also writes the
''' ninth label's date, 80 days on, back into DRADEREX_BiosWIN as the interpretation date. State is
''' shared through public and shared fields here and in DRADEREX_BiosWIN, so the helper subs must
''' run in the order the paint handler calls them.
''' </summary>
Public Class DRADEREX_SnglBios
    ''' <summary>
    ''' The drawing surface: Load docks it to fill the form, and DRADEREX_SnglBiosMain adds it to
    ''' Controls with the paint handler attached.
    ''' </summary>
    Public SnglDayBioPicWin As PictureBox = New PictureBox
    Public SnglDayBioPEIGrphBox As PictureBox = New PictureBox
    '//'  Biorhythm Global variables to form
    Public SDChrtDay, SDChrtDayx, SDChrtYear As Integer
    Public D As Integer
    Public Lne As Integer
    Public WhchLne As Integer
    Public x1 As Integer
    Public x11 As Integer
    Public y1 As Integer
    Public y11 As Integer
    Public y12 As Integer
    Public y22 As Integer
    Public x2 As Integer
    Public y2 As Integer
    Public y21 As Integer
    ''' <summary>
    ''' Counts labels drawn; when it reaches 8, the date of the ninth label, 80 days after the
    ''' start, is stored as the chart date.
    ''' </summary>
    Public Shared SD10DayCountr As Integer
    Public Shared SDStopDate As Integer
    Public Shared BiosSDMNTH As Integer
    ''' <summary>
    ''' Last day of the current month as set by MNTHNAME; day counts are compared with it to roll
    ''' into the next or previous month.
    ''' </summary>
    Public Shared MONTHEND As String
    Public Shared MONTHNM As String
    Public Shared SIGNNme As String
    Public Shared SDFrwrdDate As Date
    Public PSET As String
    Public EMOTXPSET As Integer
    Public EMOTYPSET As Integer
    Public ICRCLXPSET As Integer
    Public ICRCLYPSET As Integer
    Public INTLXPSET As Integer
    Public INTLYPSET As Integer
    ''' <summary>
    ''' Step counters for the emotional and intellectual marker patterns; each is reset to 0 when
    ''' its marker is drawn.
    ''' </summary>
    Public Shared ONOFFS1E As Integer
    Public Shared ONOFFS1I As Integer
    ''' <summary>
    ''' Day within each cycle for the days-lived count, counted from 1; set by CalcD1PEIDays.
    ''' </summary>
    Public Shared PHYSDAYS1 As Integer
    Public Shared PHYSDAYS2 As Integer
    Public Shared EMOTDAYS1 As Integer
    Public Shared EMOTDAYS2 As Integer
    Public Shared INTELDAYS1 As Integer
    Public Shared INTELDAYS2 As Integer
    Public Shared PHYSCOLR1 As String
    Public Shared PHYSCOLR2 As String
    Public Shared EMOTCOLR1 As String
    Public Shared EMOTCOLR2 As String
    Public Shared INTLCOLOR As String
    Public Shared INTLCOLOR1 As String
    Public Shared INTLCOLOR2 As String
    ''' <summary>
    ''' End points of the current segment for each curve; the LAST fields hold the start point, and
    ''' Trnfr1PEISet copies NOW into LAST before the next point is computed.
    ''' </summary>
    Public Shared NOWPXPSET As Integer
    Public Shared NOWEXPSET As Integer
    Public Shared NOWIXPSET As Integer
    Public Shared NOWPYPSET As Integer
    Public Shared NOWEYPSET As Integer
    Public Shared NOWIYPSET As Integer
    Public LASTPXPSET As Integer
    Public LASTPYPSET As Integer
    Public LASTEXPSET As Integer
    Public LASTEYPSET As Integer
    Public LASTIXPSET As Integer
    Public LASTIYPSET As Integer
    Public PHYSYPSETA As Integer
    Private LASTEXPSETE As Integer
    Private LASTEYPSETE As Integer
    Private LIVEDAYS As Integer
    Private NOWEXPSETE As Integer
    Private NOWEYPSETE As Integer
    Public XP As Integer
    Public XE As Integer
    Public XI As Integer
    Public YP As Integer
    Public YE As Integer
    Public YI As Integer
    Public ECRCLXPSET As Integer
    Public ECRCLYPSET As Integer
    Public BiodaySD As Integer
    Public PHYSCOLR As Integer
    Public PHYSDAYS As Integer
    Public PHYSXPSETA As Integer
    Public EMOTXPSETA As Integer
    Public EMOTYPSETA As Integer
    Public EMOTCOLR As Integer
    Public EMOTDAYS As Integer
    Public INTELCOLR As Integer
    Public INTELDAYS As Integer
    Public PHYSYPSET As Integer
    Public PEICrve As Decimal
    ''' <summary>
    ''' Curve x offset in pixels from the left axis; at 2 pixels per step and 8 pixels per day, each
    ''' step is a quarter day.
    ''' </summary>
    Public PHYSXP As Decimal
    '//'  Biorhythm Global variables to form
    Public Sub DRADEREX_SnglBiosMain()
        AddHandler SnglDayBioPicWin.Paint, AddressOf DRADEREX_SnglBiosPicWIN_Paint
        Controls.Add(SnglDayBioPicWin)

    End Sub
    ''' <summary>
    ''' Redraws the whole chart on every paint from DRADEREX_BiosBackStep and the days-lived count,
    ''' so every repaint also rewrites ChrtMNTH, ChrtDay, ChrtYear and IntrpDate1 in
    ''' DRADEREX_BiosWIN.
    ''' </summary>
    Public Sub DRADEREX_SnglBiosPicWIN_Paint(sender As Object, e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        '//'  Draw graph lines horizontal for P-E-I lines
        g.DrawLine(Pens.Green, 25, 5, 676, 5)
        g.DrawLine(Pens.Green, 25, 67, 676, 67)
        g.DrawLine(Pens.Green, 25, 129, 676, 129)
        '//'  Draw graph lines for day/month/year
        g.DrawLine(Pens.Green, 25, 5, 25, 128)
        '//'  Draw percentage graph bar in
        g.DrawLine(Pens.Green, 20, 26, 30, 26)
        g.DrawLine(Pens.Green, 20, 47, 30, 47)
        g.DrawLine(Pens.Green, 20, 88, 30, 88)
        g.DrawLine(Pens.Green, 20, 108, 30, 108)
        '//'  TWIP Horizontal Line for P-E-I lines
        '//'  TWIP Vertical Lines for P-E-I lines
        For WhchLne = 1 To 3 Step 1
            Select Case WhchLne
                Case 1
                    x1 = 35
                    y1 = 5
                    y11 = 5
                    y12 = 5
                    y2 = 13
                    y21 = 13
                    y22 = 18
                Case 2
                    x1 = 35
                    y1 = 62
                    y11 = 62
                    y12 = 57
                    y2 = 71
                    y21 = 72
                    y22 = 77
                Case 3
                    x1 = 35
                    y1 = 123
                    y11 = 123
                    y12 = 118
                    y2 = 133
                    y21 = 133
                    y22 = 138
            End Select

            g.DrawLine(Pens.Green, x1, y1, x1, y2)
            ' After the first tick at x 35, draws 81 more ticks 8 pixels (one day) apart, ending
            ' at x 683; ticks 9, 19 and so on up to 79 use the long span, so every tenth tick
            ' stands out.
            For Lne = 1 To 81 Step 1
                Select Case Lne
                    Case 9, 19, 29, 39, 49, 59, 69, 79
                        x1 = x1 + 8
                        y1 = y12
                        y2 = y22
                    Case Else
                        x1 = x1 + 8
                        y1 = y11
                        y2 = y21
                End Select

                g.DrawLine(Pens.Green, x1, y1, x1, y2)
            Next
        Next
        '//'  Print day of the month as string
        SDChrtDayx = 25
        ' Each paint starts the labels again from the chart's start date, which Load holds in
        ' DRADEREX_BiosBackStep.
        SDChrtDay = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Day
        BiosSDMNTH = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Month
        SDChrtYear = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Year
        ' Reset on every paint so the 80th-day capture below fires on the ninth label each time.
        SD10DayCountr = 0
        Call MNTHNAME()
        ' Example: a start on day 1 of month 3 gives labels 1, 11, 21 and 31 of month 3, then 10,
        ' 20 and 30 of month 4, then 10 and 20 of month 5; the ninth label is 80 days after the
        ' start.
        For D = 1 To 9 Step 1
            g.DrawString(SDChrtDay, New Font("Arial", 7), Brushes.Red, New PointF(SDChrtDayx, 138))
            g.DrawString(MONTHNM, New Font("Arial", 7), Brushes.Red, New PointF(SDChrtDayx - 17, 150))
            Select Case D
                Case 1
                    ' The year is printed under the first label only.
                    g.DrawString(SDChrtYear, New Font("Arial", 7), Brushes.Red, New PointF(SDChrtDayx - 17, 160))
            End Select

            ' The counter reaches 8 only after eight labels, so this branch runs right after the
            ' ninth label is drawn and leaves the loop before the day advances again.
            Select Case SD10DayCountr
                Case 8
                    '//'  Attsch Current Date To 80th Date For Grph Interpret
                    DRADEREX_BiosWIN.ChrtMNTH = BiosSDMNTH
                    DRADEREX_BiosWIN.ChrtDay = SDChrtDay
                    DRADEREX_BiosWIN.ChrtYear = SDChrtYear
                    '//'  Use last grph day as interp day for biorhythm interp
                    DRADEREX_BiosWIN.IntrpDate1 = New Date(DRADEREX_BiosWIN.ChrtYear, DRADEREX_BiosWIN.ChrtMNTH, DRADEREX_BiosWIN.ChrtDay)
                    Exit For
                Case Else
            End Select
            '//'  Print the day of montn 9 time in lower xsets
            SDChrtDayx = (SDChrtDayx + 80)
            ' Advancing 10 days per 80 pixels matches the 8-pixel day spacing of the ticks.
            SDChrtDay = SDChrtDay + 10
            '//'  subroutine to see if new month needs to be printed
            Call GetChrtDay()
            Call MNTHNAME()
            Call BioMNTH13()
            Call Inc10DayCount()
        Next
        '// Draw D KPs for D1 PEI
        BiodaySD = 2
        PHYSXP = 2
        ONOFFS1E = 00
        ONOFFS1I = 00
        ' Order matters: the cycle days come first, then all points are zeroed, then Init1PEISets
        ' puts the start points on the axis, CalcD1BegnSets moves the NOW x to 27, and
        ' CalcD1PEIPSets computes the first NOW y values.
        Call CalcD1PEIDays()
        Call ZeroD1PEISets()
        Call Init1PEISets()
        Call CalcD1BegnSets()
        Call CalcD1PEIPSets()
        ' 330 steps of 2 pixels reach x 685. Each pass draws LAST to NOW for the physical and
        ' emotional curves, shifts NOW into LAST and computes a new NOW, so the point computed in
        ' one pass is drawn in the next.
        For PHYSXP = BiodaySD To 660 Step 2
            g.DrawLine(Pens.Firebrick, LASTPXPSET, LASTPYPSET, NOWPXPSET, NOWPYPSET)
            g.DrawLine(Pens.Firebrick, LASTEXPSET, LASTEYPSET, NOWEXPSET, NOWEYPSET)
            ' The counter is checked before it is incremented, so the first emotional marker
            ' appears on the sixth pass and later ones every fifth pass, 10 pixels apart.
            If ONOFFS1E = 5 Then
                g.DrawLine(Pens.Firebrick, NOWEXPSET - 2, NOWEYPSET + 3, NOWEXPSET + 2, NOWEYPSET + 3)
                g.DrawLine(Pens.Firebrick, NOWEXPSET - 2, NOWEYPSET - 3, NOWEXPSET + 2, NOWEYPSET - 3)
                g.DrawLine(Pens.Firebrick, NOWEXPSET + 3, NOWEYPSET - 2, NOWEXPSET + 3, NOWEYPSET - 2)
                g.DrawLine(Pens.Firebrick, NOWEXPSET - 3, NOWEYPSET - 2, NOWEXPSET - 3, NOWEYPSET + 2)
                g.DrawLine(Pens.Firebrick, NOWEXPSET + 3, NOWEYPSET - 2, NOWEXPSET + 3, NOWEYPSET + 2)
                '//'  Reset ONOFFS1E counter to start
                ONOFFS1E = 00
            End If

            ' The intellectual cycle is shown only as small crosses at its NOW point, first on the
            ' fourth pass and then every third pass, 6 pixels apart.
            If ONOFFS1I = 3 Then
                g.DrawLine(Pens.Firebrick, NOWIXPSET - 2, NOWIYPSET, NOWIXPSET + 2, NOWIYPSET)
                g.DrawLine(Pens.Firebrick, NOWIXPSET, NOWIYPSET - 2, NOWIXPSET, NOWIYPSET + 2)
                '//'  Reset ONOFFS1I counter to start
                ONOFFS1I = 00
            End If

            Call Trnfr1PEISet()
            Call CalcD1PEIPSets()
            ' The new x uses this pass's PHYSXP, matching the y values just computed.
            NOWPXPSET = 25 + PHYSXP
            NOWEXPSET = 25 + PHYSXP
            NOWIXPSET = 25 + PHYSXP
            ONOFFS1E = ONOFFS1E + 1
            ONOFFS1I = ONOFFS1I + 1
        Next

    End Sub
    ''' <summary>
    ''' Takes the fractional part of LIVEDAYS divided by each cycle length, scales it back to a
    ''' remainder and adds 1, giving a day from 1 up to the length. Example with LIVEDAYS 100: 100
    ''' mod 23 is 8, so PHYSDAYS1 is 9; 100 mod 28 gives 17 and 100 mod 33 gives 2. The Integer
    ''' assignment rounds, which absorbs small floating error in the product.
    ''' </summary>
    Public Sub CalcD1PEIDays()
        '//'  Set D +- days around the pivit sin D
        PHYSDAYS1 = (23 * (DRADEREX_BiosWIN.LIVEDAYS / 23 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 23)) + 1)
        EMOTDAYS1 = (28 * (DRADEREX_BiosWIN.LIVEDAYS / 28 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 28)) + 1)
        INTELDAYS1 = (33 * (DRADEREX_BiosWIN.LIVEDAYS / 33 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 33)) + 1)
    End Sub
    ''' <summary>
    ''' Clears point state left from an earlier paint; Init1PEISets overwrites the LAST values
    ''' again, so this must run before it, or the first segment would start at 0,0.
    ''' </summary>
    Public Sub ZeroD1PEISets()
        PHYSXPSETA = 25
        EMOTXPSETA = 25
        INTLXPSET = 25
        NOWPXPSET = 25
        NOWEXPSET = 25
        NOWIXPSET = 25
        NOWPYPSET = 0
        NOWEYPSET = 00
        NOWIYPSET = 00
        LASTPXPSET = 00
        LASTPYPSET = 00
        LASTIYPSET = 00
        LASTEXPSET = 00
        LASTEYPSET = 00
        LASTIXPSET = 00
    End Sub
    ''' <summary>
    ''' Puts the first NOW x values one step (2 pixels) right of the axis, matching the starting
    ''' PHYSXP of 2.
    ''' </summary>
    Public Sub CalcD1BegnSets()
        NOWPXPSET = 27
        NOWEXPSET = 27
        NOWIXPSET = 27
    End Sub
    ''' <summary>
    ''' Start points sit on the axis, with y placed linearly from the cycle fraction as 8 plus 118
    ''' times the fraction, so y runs from 8 to just under 126. With LIVEDAYS 100 the physical
    ''' fraction is about 0.348 and LASTPYPSET becomes 49.
    ''' </summary>
    Public Sub Init1PEISets()
        LASTPXPSET = 25
        LASTPYPSET = 8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS / 23 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 23))
        LASTEXPSET = 25
        LASTEYPSET = 8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS / 28 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 28))
        LASTIXPSET = 25
        LASTIYPSET = 8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS / 33 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 33))
    End Sub
    ''' <summary>
    ''' Copies the current end points into the start points so the next segment continues where the
    ''' last one ended; must run before CalcD1PEIPSets overwrites the NOW y values.
    ''' </summary>
    Public Sub Trnfr1PEISet()
        LASTPXPSET = NOWPXPSET
        LASTPYPSET = NOWPYPSET
        LASTEXPSET = NOWEXPSET
        LASTEYPSET = NOWEYPSET
        LASTIXPSET = NOWIXPSET
        LASTIYPSET = NOWIYPSET
    End Sub
    ''' <summary>
    ''' Each curve is 69 minus 48 times a sine, so y stays between 21 and 117. Dividing by 29.5,
    ''' 35.5 and 42.5 gives periods of about 185, 223 and 267 pixels, or about 23, 28 and 33 days at
    ''' 8 pixels per day. The constant minus the cycle day, times 8, shifts each wave. Example:
    ''' PHYSDAYS1 9 and PHYSXP 2 give sin((2-124)/29.5), about 0.84, so NOWPYPSET is 28 after Fix
    ''' truncates.
    ''' </summary>
    Public Sub CalcD1PEIPSets()
        NOWPYPSET = Fix(69 - 24 * (2 * Math.Sin((PHYSXP - (24.5 - PHYSDAYS1) * 8) / 29.5)))
        NOWEYPSET = Fix(69 - 24 * (2 * Math.Sin((PHYSXP - (29.5 - EMOTDAYS1) * 8) / 35.5)))
        NOWIYPSET = Fix(69 - 24 * (2 * Math.Sin((PHYSXP - (34.5 - INTELDAYS1) * 8) / 42.5)))
    End Sub
    ''' <summary>
    ''' Fills the shared colour-name fields with Red for the first set and Green for the second; the
    ''' paint handler draws with fixed Green and Firebrick pens instead.
    ''' </summary>
    Public Sub SetPEIColors()
        '// Values set up to use as needed if used
        PHYSCOLR1 = "Red"
        EMOTCOLR1 = "Red"
        INTLCOLOR1 = "Red"
        PHYSCOLR2 = "Green"
        EMOTCOLR2 = "Green"
        INTLCOLOR2 = "Green"
    End Sub
    Public Sub SetGrphColrs1()
        PHYSCOLR = PHYSCOLR1
        EMOTCOLR = EMOTCOLR1
        INTLCOLOR = INTLCOLOR1
    End Sub
    Public Sub SetGrphColrs2()
        PHYSCOLR = PHYSCOLR2
        EMOTCOLR = EMOTCOLR2
        INTLCOLOR = INTLCOLOR2
    End Sub
    ''' <summary>
    ''' Increments the label counter and, when it reaches 8, stores the year, month and day of the
    ''' current label in DRADEREX_BiosWIN; a day beyond MONTHEND is folded back into the month, and
    ''' a day at or below it is kept as it is.
    ''' </summary>
    Public Sub Inc10DayCount()
        SD10DayCountr = SD10DayCountr + 1
        Select Case SD10DayCountr
            Case 8
                '//'  Attach Current Date To 80th Date For Grph Interpret
                DRADEREX_BiosWIN.ChrtYear = SDChrtYear
                DRADEREX_BiosWIN.BioMonth = BiosSDMNTH
                Select Case SDChrtDay
                    Case Is < MONTHEND
                        DRADEREX_BiosWIN.ChrtDay = SDChrtDay
                    Case Is > MONTHEND
                        DRADEREX_BiosWIN.ChrtDay = SDChrtDay - MONTHEND
                    Case MONTHEND
                        DRADEREX_BiosWIN.ChrtDay = MONTHEND
                    Case Else
                End Select
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Rolls the day into the following month once it passes MONTHEND, so day 35 in a 31-day month
    ''' becomes day 4 of the next month. Only one month length is subtracted, which covers the
    ''' 10-day step of the paint loop. Month 12 becomes 13 here and is left for BioMNTH13.
    ''' </summary>
    Public Sub GetChrtDay()
        '//'  This sub sees if the last day of the month presently being printed.
        '//'  This is how the months for printing chrts are cacluated.
        '//'  If end of month is reached then increment the month to get previous
        '//'  dates for the next previous 9 months.
        Select Case SDChrtDay
            Case Is > MONTHEND
                SDChrtDay = SDChrtDay - MONTHEND
                BiosSDMNTH = BiosSDMNTH + 1

                DRADEREX_PickBios.IsLeapYear()
                MNTHNAME()
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Turns month 13 into month 1 of the next year. ChrtYear is updated before IsLeapYear runs,
    ''' and MNTHNAME runs again because the earlier call with month 13 left the previous name and
    ''' length in place.
    ''' </summary>
    Public Sub BioMNTH13()
        Select Case BiosSDMNTH
            Case 13
                '//'  Going here when New Year Cycle Began
                SDChrtYear = SDChrtYear + 1
                DRADEREX_BiosWIN.ChrtYear = SDChrtYear
                DRADEREX_PickBios.IsLeapYear()
                BiosSDMNTH = 1
                MNTHNAME()
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Sets the label text and month length for BiosSDMNTH. For February it calls IsLeapYear and
    ''' reads NOWLPYR: 1 gives 29 days, 0 gives 28, and any other value keeps the previous MONTHEND.
    ''' A month outside 1 to 12 leaves both fields unchanged.
    ''' </summary>
    Public Sub MNTHNAME()
        Select Case BiosSDMNTH
            Case 1
                MONTHNM = "JAN."
                MONTHEND = 31
            Case 2
                MONTHNM = "FEB."
                '//'  IsLeapYear - Subroutine to see if current year is leapy year or not.
                '//'  Determine last day of month FEB
                DRADEREX_PickBios.IsLeapYear()
                Select Case DRADEREX_BiosWIN.NOWLPYR
                    Case = 1
                        MONTHEND = 29
                    Case = 0
                        MONTHEND = 28
                End Select
            Case 3
                MONTHNM = "MARCH"
                MONTHEND = 31
            Case 4
                MONTHNM = "APRIL"
                MONTHEND = 30
            Case 5
                MONTHNM = "MAY"
                MONTHEND = 31
            Case 6
                MONTHNM = "JUNE"
                MONTHEND = 30
            Case 7
                MONTHNM = "JULY"
                MONTHEND = 31
            Case 8
                MONTHNM = "AUG."
                MONTHEND = 31
            Case 9
                MONTHNM = "SEPT."
                MONTHEND = 30
            Case 10
                MONTHNM = "OCT."
                MONTHEND = 31
            Case 11
                MONTHNM = "NOV."
                MONTHEND = 30
            Case 12
                MONTHNM = "DEC."
                MONTHEND = 31
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Maps MONTH1 and DAY1 to a zodiac sign name. Days before each month's cutoff take the earlier
    ''' sign and the rest take the later one, so month 1 day 19 gives CAPRICORN and day 20 gives
    ''' AQUARIUS. A month outside 1 to 12 returns an empty string, which is also left in SIGNNme.
    ''' </summary>
    Public Function GETSIGNNME()
        SIGNNme = ""
        Select Case DRADEREX_BiosWIN.MONTH1
            Case 1
                If DRADEREX_BiosWIN.DAY1 < 20 Then
                    SIGNNme = "CAPRICORN"
                Else
                    SIGNNme = "AQUARIUS"
                End If
            Case 2
                If DRADEREX_BiosWIN.DAY1 < 19 Then
                    SIGNNme = "AQUARIUS"
                Else
                    SIGNNme = "PISCES"
                End If
            Case 3
                If DRADEREX_BiosWIN.DAY1 < 21 Then
                    SIGNNme = "PISCES"
                Else
                    SIGNNme = "ARIES"
                End If
            Case 4
                If DRADEREX_BiosWIN.DAY1 < 21 Then
                    SIGNNme = "ARIES"
                Else
                    SIGNNme = "TAURUS"
                End If
            Case 5
                If DRADEREX_BiosWIN.DAY1 < 21 Then
                    SIGNNme = "TAURUS"
                Else
                    SIGNNme = "GEMINI"
                End If
            Case 6
                If DRADEREX_BiosWIN.DAY1 < 22 Then
                    SIGNNme = "GEMINI"
                Else
                    SIGNNme = "CANCER"
                End If
            Case 7
                If DRADEREX_BiosWIN.DAY1 < 23 Then
                    SIGNNme = "CANCER"
                Else
                    SIGNNme = "LEO"
                End If
            Case 8
                If DRADEREX_BiosWIN.DAY1 < 24 Then
                    SIGNNme = "LEO"
                Else
                    SIGNNme = "VIRGO"
                End If
            Case 9
                If DRADEREX_BiosWIN.DAY1 < 23 Then
                    SIGNNme = "VIRGO"
                Else
                    SIGNNme = "LIBRA"
                End If
            Case 10
                If DRADEREX_BiosWIN.DAY1 < 24 Then
                    SIGNNme = "LIBRA"
                Else
                    SIGNNme = "SCORPIO"
                End If
            Case 11
                If DRADEREX_BiosWIN.DAY1 < 23 Then
                    SIGNNme = "SCORPIO"
                Else
                    SIGNNme = "SAGITTARIUS"
                End If
            Case 12
                If DRADEREX_BiosWIN.DAY1 < 22 Then
                    SIGNNme = "SAGITTARIUS"
                Else
                    SIGNNme = "CAPRICORN"
                End If
        End Select

        Return SIGNNme
    End Function
    ''' <summary>
    ''' Shows the interpretation date set by the paint step, clears the forward flag and returns to
    ''' DRADEREX_PickBios.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_SnglBiosOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        '//'  Interp of CURRENT biorhythm, with option to REINPUT DOB and Interp
        DRADEREX_BiosWIN.Bios2Type = 1
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        BiosIntrpSDDate.Text = DRADEREX_BiosWIN.IntrpDate1.ToShortDateString
        '//'  Re-input of new date for interp
        '//'  Clear date reference for start/stop of interp
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' When the displayed name matches BiosEntrNme1, both forward flags are cleared, so only the
    ''' message path runs. Otherwise BiosFrwrdYN as it already stands decides: 1 opens
    ''' DRADEREX_BiosFrwrd with the forward flag set, 0 shows the message, and any other value does
    ''' nothing.
    ''' </summary>
    Private Sub FrwrdBtnSnglDay_Click(sender As Object, e As EventArgs) Handles FrwrdBtnSnglDay.Click
        If DRADEREX_SDBiosIntrpNme1.Text = DRADEREX_BiosWIN.BiosEntrNme1 Then
            DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
            DRADEREX_BiosWIN.BiosFrwrdYN = 0
        End If
        Select Case DRADEREX_BiosWIN.BiosFrwrdYN
            Case 0
                '//'  Tell the User the bio is in the past.
                DRADEREX_BiosWIN.BiosFrwrdYNMssge()
            Case 1
                DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 1
                DRADEREX_BiosFrwrd.Show()
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Closes with DialogResult Yes and opens DRADEREX_BiosIntrpDateFrm with BiosIntrpDateYN set to
    ''' 1.
    ''' </summary>
    Private Sub DRADEREX_SDBioOthrDateBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_SDBioOthrDateBtn.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Yes
        DRADEREX_BiosWIN.Bios2Type = 1
        '//'  Set forward other date flag
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        '//'  Set yes/no interp button for user to select interp start date.
        DRADEREX_BiosWIN.BiosIntrpDateYN = 1
        DRADEREX_BiosIntrpDateFrm.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Steps the chart start back 80 days from DRADEREX_BiosBackStep one month at a time, leaves
    ''' the result in IntrpDate1 and the backstep date, then opens DRADEREX_BiosFrwrd with the
    ''' forward flag set.
    ''' </summary>
    Private Sub BackBtnSnglDay_Click(sender As Object, e As EventArgs) Handles BackBtnSnglDay.Click

        '//'  GRAPH INTERP - Backwards
        '//'  Get last grph date from FRWRD backstep date
        '//'  Get begin starting Date To Start the Graph From
        DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Month
        DRADEREX_BiosWIN.ChrtDay = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Day
        DRADEREX_BiosWIN.ChrtYear = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Year
        '//'  Set day count reference for backwards steps
        DRADEREX_BiosWIN.GrphDayCount = 80 - DRADEREX_BiosWIN.ChrtDay
        ' Each pass moves to the previous month, wrapping month 0 to month 12 of the prior year,
        ' and subtracts that month's length. Continuing the example with a 28-day February: 79
        ' minus 28 leaves 51 and sets no date; 51 minus 31 leaves 20, giving day 20 of month 1; 20
        ' minus 31 leaves -11, giving day 11 of month 12 of the year before, and the loop ends 80
        ' days before the start.
        Do While (DRADEREX_BiosWIN.GrphDayCount > 00)
            DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_BiosWIN.ChrtMNTH - 1
            BiosSDMNTH = DRADEREX_BiosWIN.ChrtMNTH
            Select Case DRADEREX_BiosWIN.ChrtMNTH
                Case Is <= 00
                    DRADEREX_BiosWIN.ChrtYear = DRADEREX_BiosWIN.ChrtYear - 1
                    DRADEREX_BiosWIN.ChrtMNTH = 12
            End Select
            BiosSDMNTH = DRADEREX_BiosWIN.ChrtMNTH
            Call MNTHNAME()
            '//'  Get check point in month for day count
            DRADEREX_BiosWIN.GrphDayCount = DRADEREX_BiosWIN.GrphDayCount - MONTHEND
            Select Case DRADEREX_BiosWIN.GrphDayCount
                Case Is < MONTHEND
                    DRADEREX_BiosWIN.ChrtMNTH = BiosSDMNTH
                    DRADEREX_BiosWIN.ChrtDay = MONTHEND - DRADEREX_BiosWIN.GrphDayCount
                    ' Together with the line before, this sets ChrtDay to GrphDayCount; a negative
                    ' count is then flipped to its absolute value, and 0 becomes day 1.
                    DRADEREX_BiosWIN.ChrtDay = MONTHEND - DRADEREX_BiosWIN.ChrtDay
                    Select Case DRADEREX_BiosWIN.ChrtDay
                        Case Is < 0
                            DRADEREX_BiosWIN.ChrtDay = DRADEREX_BiosWIN.ChrtDay + 2 * (-DRADEREX_BiosWIN.ChrtDay)
                        Case 0
                            DRADEREX_BiosWIN.ChrtDay = 01
                    End Select
                    '//'  Use last grph day as interp day for biorhythm interp
                    DRADEREX_BiosWIN.IntrpDate1 = New Date(DRADEREX_BiosWIN.ChrtYear, DRADEREX_BiosWIN.ChrtMNTH, DRADEREX_BiosWIN.ChrtDay)
            End Select
            ' Moves the backstep date along with each date found; the paint handler reads this
            ' field for its first label.
            DRADEREX_BiosWIN.DRADEREX_BiosBackStep = DRADEREX_BiosWIN.IntrpDate1.ToShortDateString
        Loop
        '//'  Flag to move forward code
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 1
        '//'  Set interp date to last date of 80th graph day
        DRADEREX_BiosFrwrd.Show()
    End Sub
    ''' <summary>
    ''' Same as OK_Button_Click, except it returns DialogResult Cancel and leaves the date text
    ''' unchanged.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_SnglBiosClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        '//'  Re-input of new date for interp
        '//'  Set interp for single was done
        DRADEREX_BiosWIN.Bios2Type = 1
        '//'  Clear date reference for start/stop of interp
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Chooses the start date from the forward flag and stores it as IntrpDate1 and the backstep
    ''' date. It then calls GETLIVEDAYS and IsLeapYear before DRADEREX_SnglBiosMain attaches the
    ''' paint handler, because painting reads the results.
    ''' </summary>
    Private Sub DRADEREX_SnglBios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DRADEREX_BiosWIN.PEIInterpMssge()
        '//'  Dock the biorhythm panel to the biorhythm window
        SnglDayBioPicWin.Dock = DockStyle.Fill
        '//'  Print name of owner and person of the bio interp
        DRADEREX_SDBiosOwnerLbl.Text = DRADEREX_BiosWIN.DRADEREX_BiosOwner
        DRADEREX_SDBiosIntrpNme1.Text = DRADEREX_BiosWIN.IntrpName1
        DRADEREX_BiosSDDOB1.Text = DRADEREX_BiosWIN.BiosDOB1.ToShortDateString
        ' Flag 0 starts from Intrpstrtdate and its YEARA, MONTHA and DAYA parts; flag 1 keeps
        ' IntrpDate1 as a forward or back step left it. Any other value leaves the date fields as
        ' they were.
        Select Case DRADEREX_BiosWIN.DRADEREX_BiosFrwrd
            Case 00
                '//'  User write selected to print start  of next A-P-I biorhythms
                DRADEREX_BiosWIN.IntrpDate1 = DRADEREX_BiosWIN.Intrpstrtdate.ToShortDateString
                BiosIntrpSDDate.Text = DRADEREX_BiosWIN.Intrpstrtdate.ToShortDateString
                SDChrtYear = DRADEREX_BiosWIN.YEARA
                BiosSDMNTH = DRADEREX_BiosWIN.MONTHA
                SDChrtDay = DRADEREX_BiosWIN.DAYA
            Case 1
                '//'  Forward interp user writes date to print
                BiosSDMNTH = DRADEREX_BiosWIN.IntrpDate1.Month
                SDChrtDay = DRADEREX_BiosWIN.IntrpDate1.Day
                SDChrtYear = DRADEREX_BiosWIN.IntrpDate1.Year
                ' Builds the text as month/day/year by hand rather than through the short date
                ' format used in the other branch.
                BiosIntrpSDDate.Text = BiosSDMNTH.ToString & "/" & SDChrtDay.ToString & "/" & SDChrtYear.ToString
        End Select
        ' The paint handler reads this for its first label, so it must be set before
        ' DRADEREX_SnglBiosMain runs.
        DRADEREX_BiosWIN.DRADEREX_BiosBackStep = DRADEREX_BiosWIN.IntrpDate1.ToShortDateString
        '//'  Get number days from birth to this date for A-P-I sets
        DRADEREX_BiosIntrpDateFrm.GETLIVEDAYS()
        DRADEREX_PickBios.IsLeapYear()

        DRADEREX_SnglBiosMain()

    End Sub
    ''' <summary>
    ''' This handler and the next have no Handles clause, and every handler from here to the end of
    ''' the class has an empty body.
    ''' </summary>
    Private Sub DRADEREX_ProdctLbl_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub SnglDlyPatent_TextChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub PEI_RedImage_Click(sender As Object, e As EventArgs) Handles PEI_RedImage.Click

    End Sub
    Private Sub ForLbl_Click(sender As Object, e As EventArgs) Handles ForLbl.Click

    End Sub
    Private Sub DOB_Lbl1_Click(sender As Object, e As EventArgs) Handles DOB_Lbl1.Click

    End Sub
    Private Sub DRADEREX_BiosSDDOB1_TextChanged(sender As Object, e As EventArgs) Handles DRADEREX_BiosSDDOB1.TextChanged

    End Sub
    Private Sub IntrpDateLbl_Click(sender As Object, e As EventArgs) Handles IntrpDateLbl.Click

    End Sub
    Private Sub DRADEREX_SDBiosIntrpNme1_TextChanged(sender As Object, e As EventArgs) Handles DRADEREX_SDBiosIntrpNme1.TextChanged

    End Sub

End Class
