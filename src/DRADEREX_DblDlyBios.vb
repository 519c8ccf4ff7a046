''' <summary>
''' Paints a chart of cycles 23, 28 and 33 days long, for two day counts, over 80 days on a docked
''' picture box, and shows percentage labels taken from the gap between two birth dates. Load fills
''' the labels, fixes the chart's start date in DRADEREX_BiosWIN.DRADEREX_BiosBackStep, calls
''' PEIDlyPercent, GETLIVEDAYS and GETLIVEDAYS2, and then attaches the Paint handler. Each paint
''' redraws the grid, nine date labels 80 px apart, and curves for x offsets 2 to 660 in 2 px steps:
''' firebrick from DRADEREX_SnglBios's day remainders and green from LIVEDAYS2. The curve state sits
''' in shared LAST and NOW fields, so Calc methods fill NOW y values, draw calls join LAST to NOW,
''' and Trnfr methods copy NOW into LAST, in that order. The navigation buttons set flags in
''' DRADEREX_BiosWIN and open other forms, and the back button moves the start date back by stepping
''' whole months.
''' </summary>
Public Class DRADEREX_DblDlyBios
    Private Enum PrintDestination
        Printer
        PrintPreview
    End Enum

    ''' <summary>
    ''' Picture box the whole chart is painted on; Load docks it to fill the form and
    ''' DRADEREX_DblDlyBioMain adds it to Controls.
    ''' </summary>
    Public DRADEREX_DblDlyBioPicWIN As PictureBox = New PictureBox()       'CREATE THE PICTURE BOX  
    Public DblDlyBioPEIGrphBox As PictureBox = New PictureBox()        'CREATE THE PICTURE BOX  
    Public DDChrtDay As Integer
    Public DDChrtDayx As Integer
    Public DDChrtYear As Integer
    Public D As Integer
    Public Lne As Integer
    Public WhchLne As Integer
    ''' <summary>
    ''' Scratch coordinates for the tick rows in Paint: y1 and y2 hold the segment drawn, y11 and
    ''' y21 the short tick, y12 and y22 the long tick.
    ''' </summary>
    Public x1, x11 As Integer
    Public y1, y11, y12 As Integer
    Public y22 As Integer
    Public x2 As Integer
    Public y2, y21 As Integer
    Public BiosDDMNTH As Integer
    ''' <summary>
    ''' DD10DayCountr counts 10-day label steps in Paint and is reset there; at 8 the last of nine
    ''' labels has been placed.
    ''' </summary>
    Public DD10DayCountr, DDMONTHEND As Integer
    ''' <summary>
    ''' Remainders of LIVEDAYS2 over 23, 28 and 33 days, set by CalcD2PEIDays; they shift the green
    ''' curves.
    ''' </summary>
    Public PHYSDAYS2, EMOTDAYS2, INTELDAYS2 As Integer
    Public BiodayD2 As Integer
    Public Print5Waves As Integer
    Public PrintI2Wave As Integer
    Public PrintE2Wave As Integer
    ''' <summary>
    ''' Offset in pixels of the current curve point from the chart's left edge at x 25; it is both
    ''' the loop variable in Paint and the input of the sine formulas.
    ''' </summary>
    Public PHYSXPD2 As Integer
    Public ONOFFD21E, ONOFFD21I, ONOFFD22E, ONOFFD22I, ONOFFD22PE As Integer
    ''' <summary>
    ''' Remainders of the day gap between the two birth dates over 23, 28 and 33, set by
    ''' LiveAtBirthDly2.
    ''' </summary>
    Public PHYSDblDays1, EMOTDblDays1, INTELDblDays1 As Integer
    ''' <summary>
    ''' Each remainder as a percentage of its cycle, truncated to one decimal; the labels show 100
    ''' minus these.
    ''' </summary>
    Public EDlyPrcent, IDlyPrcent, PDlyPrcent As Decimal
    ''' <summary>
    ''' LAST and NOW hold the start and end of the segment drawn next; 21 names the firebrick set
    ''' and 22 the green set.
    ''' </summary>
    Public LASTPXPD21SET, LASTPYPD21SET, LASTEXPD21SET, LASTEYPD21SET As Integer
    Public LASTIXPD21SET, LASTIYPD21SET, PHYSYPD21SETA, LASTEXPD21SETE, LASTEYPD21SETE As Integer
    Public NOWPXPD21SET, NOWPYPD21SET, NOWEXPD21SET, NOWEYPD21SET, NOWIXPD21SET, NOWIYPD21SET As Integer
    Public LASTPXPD22SET, LASTPYPD22SET, LASTEXPD22SET, LASTEYPD22SET As Integer
    Public LASTIXPD22SET, LASTIYPD22SET As Integer
    Public NOWPXPD22SET, NOWEXPD22SET, NOWIXPD22SET As Integer
    Public NOWPYPD22SET, NOWEYPD22SET, NOWIYPD22SET As Integer
    Public DDMONTHNM As String

    Public Sub DRADEREX_DblDlyBioMain()
        ' Each call attaches another Paint handler, so the chart would be painted once per call;
        ' the only call is at the end of Load.
        AddHandler DRADEREX_DblDlyBioPicWIN.Paint, AddressOf Me.DRADEREX_DblDlyBioPicWIN_Paint
        Me.Controls.Add(DRADEREX_DblDlyBioPicWIN)     'ADD THE PICTURE BOX TO THE MAIN FORM  
    End Sub

    Public Sub DRADEREX_DblDlyBioPicWIN_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics          'SEND THE GRAPHICS TO MEMBER CALLED G 
        ' Frame: horizontal lines at y 5, 64 and 128 from x 25 to 676, the left axis at x 25, and
        ' short marks across it at y 24, 44, 84 and 104.
        g.DrawLine(Pens.Green, 25, 5, 676, 5)     'DRAW THE LINE 
        g.DrawLine(Pens.Green, 25, 64, 676, 64)      'DRAW THE LINE 
        g.DrawLine(Pens.Green, 25, 128, 676, 128)     'DRAW THE LINE
        g.DrawLine(Pens.Green, 25, 5, 25, 128)      'DRAW THE LINE 
        g.DrawLine(Pens.Green, 20, 24, 30, 24)      'DRAW THE LINE 
        g.DrawLine(Pens.Green, 20, 44, 30, 44)      'DRAW THE LINE 
        g.DrawLine(Pens.Green, 20, 84, 30, 84)      'DRAW THE LINE 
        g.DrawLine(Pens.Green, 20, 104, 30, 104)

        ' Draws three rows of day ticks: top (y 5), middle (y 59 to 69) and bottom (y 123 to 133).
        For WhchLne = 1 To 3
            ' Each row draws short ticks from y11 to y21 and long ticks from y12 to y22; in the
            ' first row the long tick extends only downward, in the others both ways.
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
                    y1 = 59
                    y11 = 59
                    y12 = 54
                    y2 = 69
                    y21 = 69
                    y22 = 74
                Case 3
                    x1 = 35
                    y1 = 123
                    y11 = 123

                    y12 = 118
                    y2 = 133
                    y21 = 133
                    y22 = 138
            End Select
            g.DrawLine(Pens.Green, x1, y1, x1, y2)     ' Draw a line between startings        
            ' 81 ticks 8 px apart follow the first at x 35 and end at x 683; each Lne ending in 9
            ' gives a long tick, so long ticks fall at x 107, 187 and every 80 px after, one per
            ' 10 days at 8 px a day.
            For Lne = 1 To 81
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
                g.DrawLine(Pens.Green, x1, y1, x1, y2)     ' Draw a line between startings        
            Next Lne
        Next WhchLne

        ' Paint changes DDChrtDay, DDChrtYear, DDMONTHNM and DD10DayCountr, so each paint starts
        ' them again from the chart's start date, which Load holds in DRADEREX_BiosBackStep.
        DDChrtDayx = 25
        DDChrtDay = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Day
        DRADEREX_SnglBios.BiosSDMNTH = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Month
        DDChrtYear = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Year
        DD10DayCountr = 0

        DRADEREX_SnglBios.MNTHNAME()
        DDMONTHNM = DRADEREX_SnglBios.MONTHNM

        ' Nine labels at x 25, 105 up to 665: the day at y 138, the month name 17 px left at y 150
        ' and, for the first label only, the year at y 159. Each pass but the last adds 10 days
        ' and 80 px.
        For D = 1 To 9
            g.DrawString(DDChrtDay, New Font("Arial", 7), Brushes.Red, New PointF(DDChrtDayx, 138))

            g.DrawString(DDMONTHNM, New Font("Arial", 7), Brushes.Red, New PointF(DDChrtDayx - 17, 150))
            Select Case D
                Case 1
                    g.DrawString(DDChrtYear, New Font("Arial", 7), Brushes.Red, New PointF(DDChrtDayx - 17, 159))
            End Select

            ' Reached on the ninth pass, after eight DDInc10DayCount calls: the ninth label's date
            ' becomes DRADEREX_BiosWIN's chart date and IntrpDate1, and the loop ends.
            Select Case DD10DayCountr
                Case 8
                    DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_SnglBios.BiosSDMNTH
                    DRADEREX_BiosWIN.ChrtDay = DDChrtDay
                    DRADEREX_BiosWIN.ChrtYear = DDChrtYear
                    DRADEREX_BiosWIN.IntrpDate1 = New Date(DRADEREX_BiosWIN.ChrtYear, DRADEREX_BiosWIN.ChrtMNTH, DRADEREX_BiosWIN.ChrtDay)

                    Exit For
                Case Else
                    DDChrtDayx = DDChrtDayx + 80
                    DDChrtDay = DDChrtDay + 10
                    ' A day past MONTHEND, such as 25 plus 10 in a month whose MONTHEND is 30, is
                    ' handed with the year to DRADEREX_SnglBios, and the day, year and month name
                    ' are read back from its fields after GetChrtDay, MNTHNAME and BioMNTH13.
                    If DDChrtDay > DRADEREX_SnglBios.MONTHEND Then
                        DRADEREX_SnglBios.SDChrtDay = DDChrtDay
                        DRADEREX_SnglBios.GetChrtDay()
                        DRADEREX_SnglBios.MNTHNAME()
                        DRADEREX_SnglBios.SDChrtYear = DDChrtYear
                        DRADEREX_SnglBios.BioMNTH13()
                        DDMONTHNM = DRADEREX_SnglBios.MONTHNM
                        DDChrtDay = DRADEREX_SnglBios.SDChrtDay
                        DDChrtYear = DRADEREX_SnglBios.SDChrtYear
                    End If
                    DDInc10DayCount()
            End Select
        Next D

        ' PHYSXPD2 is set to the same first offset, 2, so the Calc calls below give the first NOW
        ' points at offset 2.
        BiodayD2 = 2

        PHYSXPD2 = 2
        ONOFFD21E = 0
        ONOFFD21I = 0
        ONOFFD22E = 0
        ONOFFD22I = 0
        ONOFFD22PE = 0

        ' Day remainders must exist before the sine formulas use them: CalcD1PEIDays for the
        ' firebrick set and CalcD2PEIDays for the green set.
        DRADEREX_SnglBios.CalcD1PEIDays()
        CalcD2PEIDays()

        ' Order matters: ZeroD2PEISets resets all points, Init1D2PEISets then replaces the LAST y
        ' values with start points, and the Calc calls give NOW y values for offset 2, so the
        ' first segment runs from x 25 to x 27.
        ZeroD2PEISets()
        CalcD2PEIPSets()
        Init1D2PEISets()

        NOWPXPD21SET = 27
        NOWEXPD21SET = 27
        NOWIXPD21SET = 27
        CalcD2PEIPSets()
        CalcPED2PEIPSets()

        ' Each pass draws the P and E segments of both sets. The green NOW x is set to the current
        ' offset here while its y came from the previous pass; the firebrick NOW x and y both came
        ' from the previous pass's TrnfrD2PEISet and Calc calls.
        For PHYSXPD2 = BiodayD2 To 660 Step 2
            g.DrawLine(Pens.Firebrick, LASTPXPD21SET, LASTPYPD21SET, NOWPXPD21SET, NOWPYPD21SET)
            g.DrawLine(Pens.Firebrick, LASTEXPD21SET, LASTEYPD21SET, NOWEXPD21SET, NOWEYPD21SET)

            NOWPXPD22SET = 25 + PHYSXPD2
            NOWEXPD22SET = 25 + PHYSXPD2
            g.DrawLine(Pens.Green, LASTPXPD22SET, LASTPYPD22SET, NOWPXPD22SET, NOWPYPD22SET)
            g.DrawLine(Pens.Green, LASTEXPD22SET, LASTEYPD22SET, NOWEXPD22SET, NOWEYPD22SET)

            ' Green P and E LAST points are copied here, before the markers, while the firebrick
            ' LAST points are copied later in TrnfrD2PEISet; moving either copy changes which
            ' segment the next pass draws.
            TrnfrDPPEISet()
            TrnfrDEPEISet()

            ONOFFD22PE = 0
D21ESet:

            ' The counter gains one per pass and is reset to 0 here, so E markers appear on the
            ' 6th pass and every 5th pass after, every 10 px; the marker is a small outline about
            ' 6 px across at the firebrick E point.
            If ONOFFD21E = 5 Then
                g.DrawLine(Pens.Firebrick, NOWEXPD21SET - 2, NOWEYPD21SET + 3, NOWEXPD21SET + 2, NOWEYPD21SET + 3)
                g.DrawLine(Pens.Firebrick, NOWEXPD21SET - 2, NOWEYPD21SET - 3, NOWEXPD21SET + 2, NOWEYPD21SET - 3)

                g.DrawLine(Pens.Firebrick, NOWEXPD21SET + 3, NOWEYPD21SET - 2, NOWEXPD21SET + 3, NOWEYPD21SET - 2)
                g.DrawLine(Pens.Firebrick, NOWEXPD21SET - 3, NOWEYPD21SET - 2, NOWEXPD21SET - 3, NOWEYPD21SET + 2)
                g.DrawLine(Pens.Firebrick, NOWEXPD21SET + 3, NOWEYPD21SET - 2, NOWEXPD21SET + 3, NOWEYPD21SET + 2)
                ONOFFD21E = 0
            End If
D21ISet:
            If ONOFFD21I = 3 Then
                g.DrawLine(Pens.Firebrick, NOWIXPD21SET - 2, NOWIYPD21SET, NOWIXPD21SET + 2, NOWIYPD21SET)
                g.DrawLine(Pens.Firebrick, NOWIXPD21SET, NOWIYPD21SET - 2, NOWIXPD21SET, NOWIYPD21SET + 2)
                ONOFFD21I = 0
            End If

D22ESet:

            ' Same outline and timing as the firebrick E marker, drawn in green at the second
            ' set's E point.
            If ONOFFD22E = 5 Then
                g.DrawLine(Pens.Green, NOWEXPD22SET - 2, NOWEYPD22SET + 3, NOWEXPD22SET + 2, NOWEYPD22SET + 3)
                g.DrawLine(Pens.Green, NOWEXPD22SET - 2, NOWEYPD22SET - 3, NOWEXPD22SET + 2, NOWEYPD22SET - 3)

                g.DrawLine(Pens.Green, NOWEXPD22SET + 3, NOWEYPD22SET - 2, NOWEXPD22SET + 3, NOWEYPD22SET - 2)
                g.DrawLine(Pens.Green, NOWEXPD22SET - 3, NOWEYPD22SET - 2, NOWEXPD22SET - 3, NOWEYPD22SET + 2)
                g.DrawLine(Pens.Green, NOWEXPD22SET + 3, NOWEYPD22SET - 2, NOWEXPD22SET + 3, NOWEYPD22SET + 2)

                ONOFFD22E = 0
            End If

D22ISet:
            If ONOFFD22I = 3 Then
                g.DrawLine(Pens.Green, NOWIXPD22SET - 2, NOWIYPD22SET, NOWIXPD22SET + 2, NOWIYPD22SET)
                g.DrawLine(Pens.Green, NOWIXPD22SET, NOWIYPD22SET - 2, NOWIXPD22SET, NOWIYPD22SET + 2)
                ONOFFD22I = 0
            End If
            ' TrnfrD2PEISet moves the firebrick NOW points to LAST and sets NOW x to 25 plus this
            ' offset; the Calc calls then give the y values for this offset, which the next pass
            ' draws.
            TrnfrD2PEISet()
            CalcD2PEIPSets()
            CalcPED2PEIPSets()
        Next PHYSXPD2

    End Sub

    Public Sub CalcD2PEIDays()
        ' Remainder of LIVEDAYS2 modulo each cycle: 23 times the fractional part of the quotient,
        ' rounded on assignment to Integer. For 100, 100/23 is 4.3478, and 0.3478 × 23 gives 8,
        ' which is 100 − 4 × 23. A negative count gives zero or a negative remainder, since Fix
        ' truncates toward zero.
        PHYSDAYS2 = 23 * (DRADEREX_BiosWIN.LIVEDAYS2 / 23 - Fix(DRADEREX_BiosWIN.LIVEDAYS2 / 23))
        EMOTDAYS2 = 28 * (DRADEREX_BiosWIN.LIVEDAYS2 / 28 - Fix(DRADEREX_BiosWIN.LIVEDAYS2 / 28))
        INTELDAYS2 = 33 * (DRADEREX_BiosWIN.LIVEDAYS2 / 33 - Fix(DRADEREX_BiosWIN.LIVEDAYS2 / 33))
    End Sub

    Public Sub ZeroD2PEISets()
        ' Puts every LAST point at x 25 and every NOW point at x 27, all with y 0, before
        ' Init1D2PEISets replaces the LAST y values.
        NOWPXPD21SET = 27
        NOWEXPD21SET = 27
        NOWIXPD21SET = 27

        NOWPYPD21SET = 0
        NOWEYPD21SET = 0
        NOWIYPD21SET = 0

        LASTPXPD21SET = 25
        LASTPYPD21SET = 0
        LASTIYPD21SET = 0
        LASTEXPD21SET = 25
        LASTEYPD21SET = 0
        LASTIXPD21SET = 25

        NOWPXPD22SET = 27
        NOWEXPD22SET = 27
        NOWIXPD22SET = 27

        NOWPYPD22SET = 0
        NOWEYPD22SET = 0
        NOWIYPD22SET = 0

        LASTPXPD22SET = 25
        LASTPYPD22SET = 0
        LASTEXPD22SET = 25
        LASTEYPD22SET = 0
        LASTIXPD22SET = 25
        LASTIYPD22SET = 0
    End Sub

    Public Sub LiveAtBirthDly2()
        ' Day gap between the two birth dates; the sign is dropped below, so the order of BiosDOB1
        ' and BiosDOB2 does not matter.
        DRADEREX_BiosWIN.LIVEDaysAtBirth2 = 0
        DRADEREX_BiosWIN.LIVEDaysAtBirth2 = DateDiff(DateInterval.Day, DRADEREX_BiosWIN.BiosDOB1, DRADEREX_BiosWIN.BiosDOB2)
        'NEGATIVE TO POSITIVE
        If DRADEREX_BiosWIN.LIVEDaysAtBirth2 < 0 Then DRADEREX_BiosWIN.LIVEDaysAtBirth2 = -DRADEREX_BiosWIN.LIVEDaysAtBirth2
        ' Remainders of the gap modulo 23, 28 and 33, computed the same way as in CalcD2PEIDays; a
        ' gap of 365 days gives 20, 1 and 2.
        PHYSDblDays1 = 23 * (DRADEREX_BiosWIN.LIVEDaysAtBirth2 / 23 - Fix(DRADEREX_BiosWIN.LIVEDaysAtBirth2 / 23))
        EMOTDblDays1 = 28 * (DRADEREX_BiosWIN.LIVEDaysAtBirth2 / 28 - Fix(DRADEREX_BiosWIN.LIVEDaysAtBirth2 / 28))
        INTELDblDays1 = 33 * (DRADEREX_BiosWIN.LIVEDaysAtBirth2 / 33 - Fix(DRADEREX_BiosWIN.LIVEDaysAtBirth2 / 33))
    End Sub

    Public Sub PEIDlyPercent()
        ' Each percentage is the remainder over its cycle times 1000, truncated, then times 0.1 to
        ' keep one decimal: a remainder of 20 of 23 gives 869.56, which is truncated to 869 and
        ' becomes 86.9.
        LiveAtBirthDly2()
        PDlyPrcent = Fix(PHYSDblDays1 / 23 * 1000)
        PDlyPrcent = PDlyPrcent * 0.1
        EDlyPrcent = Fix(EMOTDblDays1 / 28 * 1000)
        EDlyPrcent = EDlyPrcent * 0.1
        IDlyPrcent = Fix(INTELDblDays1 / 33 * 1000)
        IDlyPrcent = IDlyPrcent * 0.1

        ' Each label shows 100 minus its percentage, so 86.9 is shown as 13.1%.
        PDlyComboRate.Text = (100 - PDlyPrcent).ToString & "%"
        EDlyComboRate.Text = (100 - EDlyPrcent).ToString & "%"
        IDlyComboRate.Text = (100 - IDlyPrcent).ToString & "%"
        ' The total is the mean of the three shown values, truncated to one decimal; with 13.1,
        ' 96.5 and 94 the mean 67.87 becomes about 67.8.
        PEIDlyTotalRate.Text = (Fix(((100 - PDlyPrcent) + (100 - EDlyPrcent) + (100 - IDlyPrcent)) / 3 * 10) * 0.1).ToString & "%"

    End Sub

    Public Sub CalcD2PEIPSets()
        'Offs shifted to lower xvalue by physxpd2 value down to 24 D2Offs +1
        NOWPYPD21SET = Fix(69 - 25 * (2 * Math.Sin((PHYSXPD2 - (24 - DRADEREX_SnglBios.PHYSDAYS1) * 8) / 29.5))) + 1
        NOWEYPD21SET = Fix(69 - 25 * (2 * Math.Sin((PHYSXPD2 - (29 - DRADEREX_SnglBios.EMOTDAYS1) * 8) / 35.5))) + 1
        NOWIYPD21SET = Fix(69 - 25 * (2 * Math.Sin((PHYSXPD2 - (34 - DRADEREX_SnglBios.INTELDAYS1) * 8) / 42.5))) + 1
        NOWIYPD22SET = Fix(69 - 25 * (2 * Math.Sin((PHYSXPD2 - (34 - INTELDAYS2) * 8) / 42.5))) + 1
    End Sub

    ''' <summary>
    ''' Start points at x 25 on a straight scale rather than the sine: y = 8 + 118 × the completed
    ''' fraction of the cycle, so LIVEDAYS of 100 gives 8 + 118 × 0.3478 + 1, about 50, for P. The
    ''' firebrick values include the +1 and are rounded on assignment; the green ones are truncated
    ''' by Fix and have no +1.
    ''' </summary>
    Public Sub Init1D2PEISets()
        LASTPXPD21SET = 25
        LASTPYPD21SET = 8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS / 23 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 23)) + 1
        LASTEXPD21SET = 25
        LASTEYPD21SET = 8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS / 28 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 28)) + 1
        LASTIXPD21SET = 25
        LASTIYPD21SET = 8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS / 33 - Fix(DRADEREX_BiosWIN.LIVEDAYS / 33)) + 1
        LASTIXPD22SET = 25
        LASTIYPD22SET = Fix(8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS2 / 33 - Fix(DRADEREX_BiosWIN.LIVEDAYS2 / 33)))
        LASTPYPD22SET = Fix(8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS2 / 23 - Fix(DRADEREX_BiosWIN.LIVEDAYS2 / 23)))
        LASTEYPD22SET = Fix(8 + 118 * (DRADEREX_BiosWIN.LIVEDAYS2 / 28 - Fix(DRADEREX_BiosWIN.LIVEDAYS2 / 28)))
    End Sub

    ''' <summary>
    ''' Green P and E y values by the CalcD2PEIPSets formula, shifted by PHYSDAYS2 and EMOTDAYS2;
    ''' Paint copies the green P and E LAST points at a different step from the other points.
    ''' </summary>
    Public Sub CalcPED2PEIPSets()
        'Offs shifted to lower xvalue by physxpd2 value down to 24 D2Offs +1
        NOWPYPD22SET = Fix(69 - 25 * (2 * Math.Sin((PHYSXPD2 - (24 - PHYSDAYS2) * 8) / 29.5))) + 1
        NOWEYPD22SET = Fix(69 - 25 * (2 * Math.Sin((PHYSXPD2 - (29 - EMOTDAYS2) * 8) / 35.5))) + 1
    End Sub

    Public Sub TrnfrD2PEISet()
        'NOW LINE BECOMES PREVIOUS LINE, AND NEW NOW LINE JOINS PREVIOUS LINE
        LASTPXPD21SET = NOWPXPD21SET
        LASTPYPD21SET = NOWPYPD21SET
        LASTEXPD21SET = NOWEXPD21SET
        LASTEYPD21SET = NOWEYPD21SET
        LASTIXPD21SET = NOWIXPD21SET
        LASTIYPD21SET = NOWIYPD21SET
        NOWPXPD21SET = 25 + PHYSXPD2
        NOWEXPD21SET = 25 + PHYSXPD2
        NOWIXPD21SET = 25 + PHYSXPD2
        ONOFFD21E = ONOFFD21E + 1
        ONOFFD21I = ONOFFD21I + 1

        NOWIXPD22SET = 25 + PHYSXPD2
        ONOFFD22E = ONOFFD22E + 1
        ONOFFD22I = ONOFFD22I + 1

        ONOFFD22PE = ONOFFD22PE + 1
    End Sub

    ''' <summary>
    ''' Paint calls this right after drawing the green P segment and before the NOW y is recomputed
    ''' at the end of the pass.
    ''' </summary>
    Public Sub TrnfrDPPEISet()
        LASTPXPD22SET = NOWPXPD22SET
        LASTPYPD22SET = NOWPYPD22SET
    End Sub

    ''' <summary>
    ''' Works the same way as TrnfrDPPEISet, for the green E point.
    ''' </summary>
    Public Sub TrnfrDEPEISet()
        LASTEXPD22SET = NOWEXPD22SET
        LASTEYPD22SET = NOWEYPD22SET
    End Sub

    ''' <summary>
    ''' At the eighth call, stores the chart year, month and day in DRADEREX_BiosWIN. A day past the
    ''' month end has one month length subtracted.
    ''' </summary>
    Public Sub DDInc10DayCount()

        ' With DDChrtDay 33 and MONTHEND 31 at the eighth call, ChrtDay becomes 2; calls after the
        ' eighth store nothing.
        DD10DayCountr = DD10DayCountr + 1
        Select Case DD10DayCountr
            Case 8
                DRADEREX_BiosWIN.ChrtYear = DDChrtYear
                ' BioMonth takes BiosDDMNTH, which only Load and the back button set, not the
                ' month reached in Paint.
                DRADEREX_BiosWIN.BioMonth = BiosDDMNTH
                Select Case DDChrtDay
                    Case Is < DRADEREX_SnglBios.MONTHEND
                        DRADEREX_BiosWIN.ChrtDay = DDChrtDay
                    Case Is > DRADEREX_SnglBios.MONTHEND
                        DRADEREX_BiosWIN.ChrtDay = DDChrtDay - DRADEREX_SnglBios.MONTHEND
                    Case Is = DRADEREX_SnglBios.MONTHEND
                        DRADEREX_BiosWIN.ChrtDay = DRADEREX_SnglBios.MONTHEND
                End Select
        End Select

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DblDlyBiosOK.Click
        ' Setting DRADEREX_BiosFrwrd to 0 makes this form's Load start from Intrpstrtdate the next
        ' time it loads.
        DialogResult = System.Windows.Forms.DialogResult.OK
        DRADEREX_BiosWIN.Bios2Type = 2
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_BiosFrwrd.Show()
        Me.Close()
    End Sub

    Private Sub FrwrdBtn_DblDlyBios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrwrdBtn_DblDlyBios.Click
        ' Only BiosFrwrdYN 1 opens the forward form, with the flag at 1 so this form's Load starts
        ' from IntrpDate1; 0 shows DRADEREX_BiosWIN's message, other values do nothing, and this
        ' form stays open.
        Select Case DRADEREX_BiosWIN.BiosFrwrdYN
            Case 0
                'DO SOMETHING BECAUSE IF="0" THEN SHOW THE MESSAGE 
                DRADEREX_BiosWIN.BiosFrwrdYNMssge()
            Case 1
                DRADEREX_BiosWIN.Bios2Type = 2
                DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 1
                DRADEREX_BiosFrwrd.Show()
        End Select
    End Sub

    Private Sub DRADEREX_DDBioOthrDateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DDBioOthrDateBtn.Click
        ' DialogResult is set to Yes before the check, so it changes even when only the message is
        ' shown.
        DialogResult = System.Windows.Forms.DialogResult.Yes

        Select Case DRADEREX_BiosWIN.BiosFrwrdYN
            Case 0
                'DO SOMETHING BECAUSE IF="0" THEN SHOW THE MESSAGE
                DRADEREX_BiosWIN.BiosFrwrdYNMssge()
            Case 1
                ' Clears LIVEDAYS2 and sets BiosIntrpDateYN before opening the date form and
                ' closing this one.
                DRADEREX_BiosWIN.Bios2Type = 2
                DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
                DRADEREX_BiosWIN.BiosIntrpDateYN = 1
                DRADEREX_BiosWIN.LIVEDAYS2 = 0
                DRADEREX_BiosIntrpDateFrm.Show()
                Me.Close()
        End Select
    End Sub

    Private Sub BackBtn_DblDlyBios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackBtn_DblDlyBios.Click
        ' Starts from the current chart start date; GrphDayCount, 80 minus its day, is the number
        ' of days still to step back once the current month's days are used.
        DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Month
        DRADEREX_BiosWIN.ChrtDay = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Day
        DRADEREX_BiosWIN.ChrtYear = DRADEREX_BiosWIN.DRADEREX_BiosBackStep.Year
        DRADEREX_BiosWIN.GrphDayCount = 80 - DRADEREX_BiosWIN.ChrtDay 'DAYS NEEDED TO COUNTDOWN TO END OF GRAPH WINDOW IN ORDER TO START AT END OF CURRENT BIO AND DRAW BACKWARD A FULL BIO AGAIN
        Do While DRADEREX_BiosWIN.GrphDayCount > 0 'KEEP STEPPING BACK A MONTH UNTIL GrphDayCount IS NO LONGER ABOVE 0
            DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_BiosWIN.ChrtMNTH - 1 'NOW TAKES MONTH BACK TO PREVIOUS MONTH
            BiosDDMNTH = DRADEREX_BiosWIN.ChrtMNTH
            Select Case DRADEREX_BiosWIN.ChrtMNTH
                Case Is <= 0 ' then for month= 1 ", subtract 1 from year, make =12
                    DRADEREX_BiosWIN.ChrtYear = DRADEREX_BiosWIN.ChrtYear - 1
                    DRADEREX_BiosWIN.ChrtMNTH = 12

            End Select

            DRADEREX_SnglBios.BiosSDMNTH = DRADEREX_BiosWIN.ChrtMNTH
            DRADEREX_SnglBios.MNTHNAME()
            DRADEREX_BiosWIN.GrphDayCount = DRADEREX_BiosWIN.GrphDayCount - DRADEREX_SnglBios.MONTHEND
            'IDENTIFIES DAYS DIFFERENCE TO BE "0" AND SEE IF ON PREVIOUS MONTH HAS YET BEEN ESTABLISHED
            Select Case DRADEREX_BiosWIN.GrphDayCount
                ' ChrtDay works out to the absolute value of GrphDayCount, with 0 becoming 1,
                ' since MONTHEND − (MONTHEND − n) is n. From March 10 with MONTHEND 28, 31 and 31
                ' the count goes 70, 42 with no date set, 11 giving January 11, then −20 giving
                ' December 20 of the prior year, 80 days earlier.
                Case Is < DRADEREX_SnglBios.MONTHEND
                    DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_SnglBios.BiosSDMNTH
                    DRADEREX_BiosWIN.ChrtDay = DRADEREX_SnglBios.MONTHEND - DRADEREX_BiosWIN.GrphDayCount
                    DRADEREX_BiosWIN.ChrtDay = DRADEREX_SnglBios.MONTHEND - DRADEREX_BiosWIN.ChrtDay
                    Select Case DRADEREX_BiosWIN.ChrtDay
                        Case Is < 0
                            ' x + 2(0 − x) is −x, which turns a negative day into its absolute
                            ' value.
                            DRADEREX_BiosWIN.ChrtDay = DRADEREX_BiosWIN.ChrtDay + 2 * (0 - DRADEREX_BiosWIN.ChrtDay)
                    End Select
                    Select Case DRADEREX_BiosWIN.ChrtDay
                        Case 0
                            DRADEREX_BiosWIN.ChrtDay = 1
                    End Select
                    DRADEREX_BiosWIN.IntrpDate1 = New Date(DRADEREX_BiosWIN.ChrtYear, DRADEREX_BiosWIN.ChrtMNTH, DRADEREX_BiosWIN.ChrtDay)

            End Select
            ' BackStep follows IntrpDate1 after every month stepped, including months where no new
            ' date was set, so the loop leaves the last date it computed.
            DRADEREX_BiosWIN.DRADEREX_BiosBackStep = CDate(DRADEREX_BiosWIN.IntrpDate1.ToShortDateString)
        Loop
        ' Flag 1 makes this form's Load take IntrpDate1, the new start, the next time it loads.
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 1
        DRADEREX_BiosFrwrd.Show()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DblDlyBiosClose.Click
        ' Returns to DRADEREX_PickBios with the flag reset to 0, as the OK button does.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        DRADEREX_BiosWIN.Bios2Type = 2
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Paint runs after Load returns, so the live-day values below are in place before the first
    ''' paint, which starts its dates and counter from DRADEREX_BiosBackStep.
    ''' </summary>
    Private Sub DRADEREX_DblDlyBiosWndw_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DRADEREX_BiosWIN.PEIInterpMssge()
        DRADEREX_DDBiosOwnerLbl.Text = DRADEREX_BiosWIN.DRADEREX_BiosOwner
        DRADEREX_DD1BiosIntrpNme.Text = DRADEREX_BiosWIN.IntrpName1
        DRADEREX_DDBiosDOB1.Text = DRADEREX_BiosWIN.BiosDOB1.ToShortDateString
        DRADEREX_DD2BiosIntrpNme.Text = DRADEREX_BiosWIN.IntrpName2
        DRADEREX_DBLDLYBiosDOB2.Text = DRADEREX_BiosWIN.BiosDOB2.ToShortDateString
        ' With 0 the chart starts from Intrpstrtdate, with month MONTHA and year YEARA; with 1 it
        ' starts from IntrpDate1 as already set.
        Select Case DRADEREX_BiosWIN.DRADEREX_BiosFrwrd
            Case 0
                ' The round trip through ToShortDateString and CDate drops the time of day.
                DRADEREX_BiosWIN.IntrpDate1 = CDate(DRADEREX_BiosWIN.Intrpstrtdate.ToShortDateString)
                DDBiosIntrpDate.Text = DRADEREX_BiosWIN.Intrpstrtdate.ToShortDateString
                ' BiosDDMNTH takes ChrtMNTH before the next lines replace it with MONTHA.
                BiosDDMNTH = DRADEREX_BiosWIN.ChrtMNTH
                DRADEREX_SnglBios.BiosSDMNTH = DRADEREX_BiosWIN.MONTHA
                DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_BiosWIN.MONTHA
                DRADEREX_BiosWIN.ChrtYear = DRADEREX_BiosWIN.YEARA
                DRADEREX_PickBios.IsLeapYear()
                DRADEREX_SnglBios.MNTHNAME()
                DDMONTHEND = DRADEREX_SnglBios.MONTHEND
            Case 1
                DRADEREX_BiosIntrpDateFrm.SDStartDate = CDate(DRADEREX_BiosWIN.IntrpDate1.ToShortDateString)
                DDBiosIntrpDate.Text = DRADEREX_BiosWIN.IntrpDate1.ToShortDateString
                BiosDDMNTH = DRADEREX_BiosWIN.IntrpDate1.Month
        End Select
        ' BackStep is the date that Paint and the back button start from; it is set after either
        ' branch.
        DRADEREX_BiosWIN.DRADEREX_BiosBackStep = CDate(DRADEREX_BiosWIN.IntrpDate1.ToShortDateString)
        'GETS THE PERCENT PEI SPAN AND FIXES IT TO TIC MARK
        PEIDlyPercent()

        DRADEREX_BiosIntrpDateFrm.GETLIVEDAYS()

        DRADEREX_BiosNameEnter2.GETLIVEDAYS2()
        ' Docked before DRADEREX_DblDlyBioMain adds it to the form, so the picture box fills the
        ' form from the start.
        DRADEREX_DblDlyBioPicWIN.Dock = DockStyle.Fill
        DRADEREX_DblDlyBioMain()
    End Sub

    Private Sub DRADEREX_PrintDblDlyGrph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_PrintDblDlyGrph.Click
        MsgBox(" #1 ---THIS DblDly print BUTTON IS NOT YET PROGRAMMED!!! ")
    End Sub

    Private Sub DRADEREX_DD2BiosIntrpNme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DD2BiosIntrpNme.TextChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub StartDateDD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DRADEREX_WhoOwner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_WhoOwner.Click

    End Sub

    Private Sub DblDlyPatent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DOB_Lbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DOB_Lbl1.Click

    End Sub

    Private Sub PEI_GreenImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DOB_Lbl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DOB_Lbl2.Click
    End Sub

    Private Sub DRADEREX_DDBiosOwnerLbl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DDBiosOwnerLbl.TextChanged
    End Sub

    Private Sub DRADEREX_DBLDLYBiosDOB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DBLDLYBiosDOB2.TextChanged

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub DRADEREX_DD1BiosIntrpNme_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DD1BiosIntrpNme.TextChanged

    End Sub

    Private Sub EDlyComboRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EDlyComboRate.TextChanged
    End Sub
End Class
