''' <summary>
''' Dialog that draws both people's three cycles month by month over eight years and shows their
''' rates. It reads and writes shared state on DRADEREX_BiosWIN.
''' </summary>
Public Class DRADEREX_DblYrlyBios
    ''' <summary>
    ''' The chart surface; Load sizes it to the client area, docks it to fill and adds it to the
    ''' form through DRADEREX_DblYrlyBioMain.
    ''' </summary>
    Public DRADEREX_DblYrlyBioPicWIN As New PictureBox
    ''' <summary>
    ''' X position of the next year label; Paint starts it at 20 and moves it 96 px per year, which
    ''' is twelve 8 px month ticks.
    ''' </summary>
    Public DYChrtDayx As Integer
    Public D As Integer
    Public Lne As Integer
    Public WhchLne As Integer
    ''' <summary>
    ''' Tick geometry for one row: y11 to y21 is a short month tick and y12 to y22 is the longer
    ''' tick drawn at every twelfth step.
    ''' </summary>
    Public x1, x11, y1, y11, y12, y22, x2, y2, y21 As Integer
    Public DYYear1, DYYear2, BiosDYMNTH As Integer
    Public DYChrtDay, DYChrtYear As Integer
    Public EYrPrcent, IYrPrcent, PYrPrcent As Decimal
    ''' <summary>
    ''' NOW* holds the current point and LAST* the previous point of each curve, with SET1 for
    ''' person 1 and SET2 for person 2. Each segment is drawn from LAST to NOW, and then LAST takes
    ''' NOW.
    ''' </summary>
    Public NOWPXPDYSET1, NOWEXPDYSET1, NOWIXPDYSET1, NOWPYPDYSET1, NOWEYPDYSET1, NOWIYPDYSET1 As Integer
    Public LASTPXPDYSET1, LASTEXPDYSET1, LASTIXPDYSET1, LASTPYPDYSET1, LASTEYPDYSET1, LASTIYPDYSET1 As Integer
    Public NOWPXPDYSET2, NOWEXPDYSET2, NOWIXPDYSET2, NOWPYPDYSET2, NOWEYPDYSET2, NOWIYPDYSET2 As Integer
    Public LASTPXPDYSET2, LASTEXPDYSET2, LASTIXPDYSET2, LASTPYPDYSET2, LASTEYPDYSET2, LASTIYPDYSET2 As Integer
    ''' <summary>
    ''' Months counts reduced into each cycle, plus one. For nonnegative input they run 1 to 23, 28
    ''' or 33. CalcDYPEIPSets2 uses them as phase shifts.
    ''' </summary>
    Public PHYSMnths2, EMOTMnths2, INTELMnths2, PHYSDYMnths1, EMOTDYMnths1, INTELDYMnths1 As Integer
    ''' <summary>
    ''' PHYSXPDY is the horizontal pixel offset shared by every curve. PntAddDY1 and PntAddDY2 shift
    ''' each person's points inside a month by the day of birth.
    ''' </summary>
    Public BiodayDY, PHYSXPDY, PntAddDY1, PntAddDY2 As Integer
    ''' <summary>
    ''' Step counters that place a marker on the EMOT and INTEL curves when they reach 5.
    ''' </summary>
    Public ONOFFDYE1, ONOFFDYI1, ONOFFDYE2, ONOFFDYI2 As Integer

    ''' <summary>
    ''' Subscribes the paint handler and puts the box on the form. Load calls it once, after the box
    ''' is sized.
    ''' </summary>
    Public Sub DRADEREX_DblYrlyBioMain()
        AddHandler DRADEREX_DblYrlyBioPicWIN.Paint, AddressOf Me.DRADEREX_DblYrlyBioPicWIN_Paint
        Me.Controls.Add(DRADEREX_DblYrlyBioPicWIN)
    End Sub
    Public Sub DRADEREX_DblYrlyBioPicWIN_Paint(sender As Object, e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        ' Frame: three horizontal lines at y 5, 64 and 128, so 64 is the midline, plus a vertical
        ' axis at x 25 with short marks at y 24, 44, 84 and 104.
        g.DrawLine(Pens.Green, 25, 5, 700, 5)
        g.DrawLine(Pens.Green, 25, 64, 700, 64)
        g.DrawLine(Pens.Green, 25, 128, 700, 128)
        g.DrawLine(Pens.Green, 25, 5, 25, 128)
        g.DrawLine(Pens.Green, 20, 24, 30, 24)
        g.DrawLine(Pens.Green, 20, 44, 30, 44)
        g.DrawLine(Pens.Green, 20, 84, 30, 84)
        g.DrawLine(Pens.Green, 20, 104, 30, 104)
        DYChrtDayx = 20
        ' Paint can run many times, so the label year starts again from DYYear1 each time.
        DYChrtYear = DYYear1
        ' Draws one row of month ticks along the top line, one along the midline and one along the
        ' bottom line. Each row starts at x 35.
        For WhchLne = 1 To 3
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
            g.DrawLine(Pens.Green, x1, y1, x1, y2)
            ' Draws 83 more ticks 8 px apart after the first, so x runs 35 to 699 in 84 ticks, one
            ' per month over about seven years.
            For Lne = 1 To 83
                Select Case Lne

                    ' Every twelfth tick uses the long y12 to y22 span. For example, Lne 11 lands
                    ' at x 35 + 88 = 123.
                    Case 11, 23, 35, 47, 59, 71, 83, 95
                        x1 = x1 + 8
                        y1 = y12
                        y2 = y22
                    Case Else
                        x1 = x1 + 8
                        y1 = y11
                        y2 = y21
                End Select
                g.DrawLine(Pens.Green, x1, y1, x1, y2)
            Next Lne
        Next WhchLne
        ' Writes 8 year labels at x 20, 116, 212 and so on, counting up from DYYear1.
        For D = 1 To 8
            g.DrawString(DYChrtYear, New Font("Arial", 8), Brushes.Red, New PointF(DYChrtDayx, 138))
            DYChrtDayx = DYChrtDayx + 96
            DYChrtYear = DYChrtYear + 1
        Next D
        ' Stores the last labelled year on the shared form. For DYYear1 = 2020 the labels run 2020
        ' to 2027, DYChrtYear ends at 2028, and ChrtYear becomes 2027.
        DRADEREX_BiosWIN.ChrtYear = DYChrtYear - 1
        ' Resets the walk state on every paint so that a repaint draws the same curves. PntAddDY
        ' values are zero until SetPntAdds runs inside Init1DYPEISets.
        BiodayDY = 2
        PHYSXPDY = 2
        PntAddDY1 = 0
        PntAddDY2 = 0
        ONOFFDYE1 = 0
        ONOFFDYI1 = 0
        ONOFFDYE2 = 0
        ONOFFDYI2 = 0
        ' Order matters here. The months counts must exist before ZeroDYPEISets2 and
        ' CalcDYPEIPSets2 read them. Init1DYPEISets then replaces the x start points but keeps the
        ' LAST y of 68, so the first segment starts on the midline.
        CalcDYPEIMnths2()
        ZeroDYPEISets2()
        CalcDYPEIPSets2()
        Init1DYPEISets()
        CalcDYPEIPSets2()
        PHYSXPDY = BiodayDY
        ' PHYSXPDY steps by 2 from 2 to 684, giving 342 segments per curve. Each point's x is 25 +
        ' PHYSXPDY + the day offset.
        While PHYSXPDY <= 685
            ' Person 1 is drawn in Firebrick. Only the PHYS and EMOT curves are joined by lines;
            ' INTEL appears as crosses alone.
            g.DrawLine(Pens.Firebrick, LASTPXPDYSET1, LASTPYPDYSET1, NOWPXPDYSET1, NOWPYPDYSET1)
            g.DrawLine(Pens.Firebrick, LASTEXPDYSET1, LASTEYPDYSET1, NOWEXPDYSET1, NOWEYPDYSET1)

            ' The counter starts at 0 and rises after this check, so the first box appears on the
            ' sixth step and then every fifth step, which is every 10 px of x.
            If ONOFFDYE1 = 5 Then
                g.DrawLine(Pens.Firebrick, NOWEXPDYSET1 - 2, NOWEYPDYSET1 + 3, NOWEXPDYSET1 + 2, NOWEYPDYSET1 + 3)
                g.DrawLine(Pens.Firebrick, NOWEXPDYSET1 - 2, NOWEYPDYSET1 - 3, NOWEXPDYSET1 + 2, NOWEYPDYSET1 - 3)
                g.DrawLine(Pens.Firebrick, NOWEXPDYSET1 + 3, NOWEYPDYSET1 - 2, NOWEXPDYSET1 + 3, NOWEYPDYSET1 - 2)
                g.DrawLine(Pens.Firebrick, NOWEXPDYSET1 - 3, NOWEYPDYSET1 - 2, NOWEXPDYSET1 - 3, NOWEYPDYSET1 + 2)
                g.DrawLine(Pens.Firebrick, NOWEXPDYSET1 + 3, NOWEYPDYSET1 - 2, NOWEXPDYSET1 + 3, NOWEYPDYSET1 + 2)
                ONOFFDYE1 = 0
            End If

            ' A small plus sign marks the INTEL point on the same five-step rhythm.
            If ONOFFDYI1 = 5 Then
                g.DrawLine(Pens.Firebrick, NOWIXPDYSET1 - 2, NOWIYPDYSET1, NOWIXPDYSET1 + 2, NOWIYPDYSET1)
                g.DrawLine(Pens.Firebrick, NOWIXPDYSET1, NOWIYPDYSET1 - 2, NOWIXPDYSET1, NOWIYPDYSET1 + 2)
                ONOFFDYI1 = 0
            End If

            LASTPXPDYSET1 = NOWPXPDYSET1
            LASTPYPDYSET1 = NOWPYPDYSET1
            LASTEXPDYSET1 = NOWEXPDYSET1
            LASTEYPDYSET1 = NOWEYPDYSET1
            LASTIXPDYSET1 = NOWIXPDYSET1
            LASTIYPDYSET1 = NOWIYPDYSET1

            ' Person 2 is drawn the same way in green, and its y values sit 1 px lower so that
            ' matching curves stay visible.
            g.DrawLine(Pens.Green, LASTPXPDYSET2, LASTPYPDYSET2, NOWPXPDYSET2, NOWPYPDYSET2)
            g.DrawLine(Pens.Green, LASTEXPDYSET2, LASTEYPDYSET2, NOWEXPDYSET2, NOWEYPDYSET2)

            If ONOFFDYE2 = 5 Then
                g.DrawLine(Pens.Green, NOWEXPDYSET2 - 2, NOWEYPDYSET2 + 3, NOWEXPDYSET2 + 2, NOWEYPDYSET2 + 3)
                g.DrawLine(Pens.Green, NOWEXPDYSET2 - 2, NOWEYPDYSET2 - 3, NOWEXPDYSET2 + 2, NOWEYPDYSET2 - 3)
                g.DrawLine(Pens.Green, NOWEXPDYSET2 + 3, NOWEYPDYSET2 - 2, NOWEXPDYSET2 + 3, NOWEYPDYSET2 - 2)
                g.DrawLine(Pens.Green, NOWEXPDYSET2 - 3, NOWEYPDYSET2 - 2, NOWEXPDYSET2 - 3, NOWEYPDYSET2 + 2)
                g.DrawLine(Pens.Green, NOWEXPDYSET2 + 3, NOWEYPDYSET2 - 2, NOWEXPDYSET2 + 3, NOWEYPDYSET2 + 2)
                ONOFFDYE2 = 0
            End If

            If ONOFFDYI2 = 5 Then
                g.DrawLine(Pens.Green, NOWIXPDYSET2 - 2, NOWIYPDYSET2, NOWIXPDYSET2 + 2, NOWIYPDYSET2)
                g.DrawLine(Pens.Green, NOWIXPDYSET2, NOWIYPDYSET2 - 2, NOWIXPDYSET2, NOWIYPDYSET2 + 2)
                ONOFFDYI2 = 0
            End If

            LASTPXPDYSET2 = NOWPXPDYSET2
            LASTPYPDYSET2 = NOWPYPDYSET2
            LASTEXPDYSET2 = NOWEXPDYSET2
            LASTEYPDYSET2 = NOWEYPDYSET2
            LASTIXPDYSET2 = NOWIXPDYSET2
            LASTIYPDYSET2 = NOWIYPDYSET2
            ' Y values come from the current PHYSXPDY before it advances by 2, so each point's x
            ' and y belong together. All three curves take the day offset.
            CalcDYPEIPSets2()

            ' The y values above were just computed from this same PHYSXPDY, and x is set before
            ' PHYSXPDY advances, so both describe one point.
            NOWPXPDYSET1 = 25 + PHYSXPDY + PntAddDY1
            NOWEXPDYSET1 = 25 + PHYSXPDY + PntAddDY1
            NOWIXPDYSET1 = 25 + PHYSXPDY + PntAddDY1
            ONOFFDYE1 = ONOFFDYE1 + 1
            ONOFFDYI1 = ONOFFDYI1 + 1
            NOWPXPDYSET2 = 25 + PHYSXPDY + PntAddDY2
            NOWEXPDYSET2 = 25 + PHYSXPDY + PntAddDY2
            NOWIXPDYSET2 = 25 + PHYSXPDY + PntAddDY2
            ONOFFDYE2 = ONOFFDYE2 + 1
            ONOFFDYI2 = ONOFFDYI2 + 1
            PHYSXPDY = PHYSXPDY + 2
        End While
    End Sub
    ''' <summary>
    ''' Sine curves centred on y 68 with amplitude 48, so y stays between 20 and 116. The divisors
    ''' set the period: 2π × 29.3 ≈ 184 px, which is 23 months at 8 px; 35.7 gives about 224 px for
    ''' 28 months, and 42.3 gives about 266 px against 264 for 33.
    ''' </summary>
    Public Sub CalcDYPEIPSets2()
        ' The phase moves the curve 8 px per month. With PHYSDYMnths1 = 10 the shift is (22 − 10)
        ' × 8 = 96 px.
        NOWPYPDYSET1 = 68 - Fix(24 * (2 * Math.Sin((PHYSXPDY - (22 - PHYSDYMnths1) * 8) / 29.3)))
        NOWEYPDYSET1 = 68 - Fix(24 * (2 * Math.Sin((PHYSXPDY - (27 - EMOTDYMnths1) * 8) / 35.7)))
        NOWIYPDYSET1 = 68 - Fix(24 * (2 * Math.Sin((PHYSXPDY - (33 - INTELDYMnths1) * 8) / 42.3)))
        NOWPYPDYSET2 = 68 - Fix(24 * (2 * Math.Sin((PHYSXPDY - (22 - PHYSMnths2) * 8) / 29.3))) + 1
        NOWEYPDYSET2 = 68 - Fix(24 * (2 * Math.Sin((PHYSXPDY - (27 - EMOTMnths2) * 8) / 35.7))) + 1
        NOWIYPDYSET2 = 68 - Fix(24 * (2 * Math.Sin((PHYSXPDY - (33 - INTELMnths2) * 8) / 42.3))) + 1
    End Sub
    ''' <summary>
    ''' Sets each person's starting points. The LAST x is the left edge at 25.
    ''' </summary>
    Public Sub Init1DYPEISets()
        SetPntAdds()
        LASTPXPDYSET1 = 25
        LASTEXPDYSET1 = 25
        LASTIXPDYSET1 = 25

        ' When YEAR1 equals YEARA, the first point starts at that month's tick plus the day
        ' offset. For MONTH1 = 4 and DAY1 = 10 that gives 27 + 24 + 4 = 55; otherwise the point
        ' starts at 25.
        If DRADEREX_BiosWIN.YEAR1 = DRADEREX_BiosWIN.YEARA Then
            NOWPXPDYSET1 = 27 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 + PntAddDY1
            NOWEXPDYSET1 = 27 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 + PntAddDY1
            NOWIXPDYSET1 = 27 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 + PntAddDY1
        Else
            NOWPXPDYSET1 = 25
            NOWEXPDYSET1 = 25
            NOWIXPDYSET1 = 25
        End If

        LASTPXPDYSET2 = 25
        LASTEXPDYSET2 = 25
        LASTIXPDYSET2 = 25

        If DRADEREX_BiosWIN.YEAR2 = DRADEREX_BiosWIN.YEARA Then
            NOWPXPDYSET2 = 27 + (DRADEREX_BiosWIN.MONTH2 - 1) * 8 + PntAddDY2
            NOWEXPDYSET2 = 27 + (DRADEREX_BiosWIN.MONTH2 - 1) * 8 + PntAddDY2
            NOWIXPDYSET2 = 27 + (DRADEREX_BiosWIN.MONTH2 - 1) * 8 + PntAddDY2
        Else
            NOWPXPDYSET2 = 25
            NOWEXPDYSET2 = 25
            NOWIXPDYSET2 = 25
        End If
    End Sub
    ''' <summary>
    ''' Writes the shared LIVEMnths1, which CalcDYPEIMnths2 reads. Load calls this before any paint,
    ''' while DYChrtYear still equals the first chart year; after a paint it is 8 higher.
    ''' </summary>
    Public Function GETLIVEDYMnths1() As Integer 'Pt A of Persl Yr
        DRADEREX_BiosWIN.LIVEMnths1 = 0
        ' For example, DYChrtYear 2020, YEAR1 1990 and MONTH1 5 give 12 × 30 − 6 = 354.
        DRADEREX_BiosWIN.LIVEMnths1 = 12 * (DYChrtYear - DRADEREX_BiosWIN.YEAR1) - (DRADEREX_BiosWIN.MONTH1 + 1)
        Return DRADEREX_BiosWIN.LIVEMnths1
    End Function
    Public Function GETLIVEDYMnths2() As Integer 'Pt B of Persl Yr
        DRADEREX_BiosWIN.LIVEMnths2 = 0
        DRADEREX_BiosWIN.LIVEMnths2 = 12 * (DYChrtYear - DRADEREX_BiosWIN.YEAR2) - (DRADEREX_BiosWIN.MONTH2 + 1)
        Return DRADEREX_BiosWIN.LIVEMnths2
    End Function
    ''' <summary>
    ''' Measures the gap in whole months between the two birth dates, made positive, and reduces it
    ''' into the person-1 cycle fields for PEIYRPercent.
    ''' </summary>
    Public Sub LiveAtBirth2()
        DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 = 0
        DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 = DateDiff(DateInterval.Month, DRADEREX_BiosWIN.BiosDOB1, DRADEREX_BiosWIN.BiosDOB2)
        If DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 < 0 Then DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 = -DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2
        ' Fractional part times the cycle length gives the remainder, and the Integer assignment
        ' rounds away floating error. A 50-month gap gives 50 mod 23 = 4, so the result is 5.
        PHYSDYMnths1 = 23 * ((DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 / 23) - Fix(DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 / 23)) + 1
        EMOTDYMnths1 = 28 * ((DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 / 28) - Fix(DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 / 28)) + 1
        INTELDYMnths1 = 33 * ((DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 / 33) - Fix(DRADEREX_BiosWIN.LIVEMnthsAtBirthYr2 / 33)) + 1
    End Sub
    ''' <summary>
    ''' Because it calls LiveAtBirth2, this overwrites the person-1 months fields. Load therefore
    ''' runs CalcDYPEIMnths2 afterwards to restore the chart values.
    ''' </summary>
    Public Sub PEIYRPercent()
        LiveAtBirth2()
        ' Truncates to tenths of a percent. A value of 5 gives 5 / 23 × 1000 = 217.39, which
        ' becomes 217 and then 21.7, so the label shows 78.3%.
        PYrPrcent = Fix(PHYSDYMnths1 / 23 * 1000)
        PYrPrcent = PYrPrcent * 0.1
        EYrPrcent = Fix(EMOTDYMnths1 / 28 * 1000)
        EYrPrcent = EYrPrcent * 0.1
        IYrPrcent = Fix(INTELDYMnths1 / 33 * 1000)
        IYrPrcent = IYrPrcent * 0.1
        PYrComboRate.Text = (100 - PYrPrcent).ToString & "%"
        EYrComboRate.Text = (100 - EYrPrcent).ToString & "%"
        IYrComboRate.Text = (100 - IYrPrcent).ToString & "%"
        ' The average of the three displayed rates. The × 10 × 0.1 factor leaves the value
        ' unchanged.
        PEIYrTotalRate.Text = (((100 - PYrPrcent) + (100 - EYrPrcent) + (100 - IYrPrcent)) / 3 * 10 * 0.1).ToString & "%"
    End Sub
    ''' <summary>
    ''' Applies the same remainder-plus-one reduction to each person's months count. A count of 354
    ''' gives 10, 19 and 25 for the 23, 28 and 33 cycles. A negative count gives values of 1 or
    ''' less, because Fix truncates toward zero.
    ''' </summary>
    Public Sub CalcDYPEIMnths2()
        PHYSDYMnths1 = 23 * ((DRADEREX_BiosWIN.LIVEMnths1 / 23) - Fix(DRADEREX_BiosWIN.LIVEMnths1 / 23)) + 1
        EMOTDYMnths1 = 28 * ((DRADEREX_BiosWIN.LIVEMnths1 / 28) - Fix(DRADEREX_BiosWIN.LIVEMnths1 / 28)) + 1
        INTELDYMnths1 = 33 * ((DRADEREX_BiosWIN.LIVEMnths1 / 33) - Fix(DRADEREX_BiosWIN.LIVEMnths1 / 33)) + 1
        PHYSMnths2 = 23 * ((DRADEREX_BiosWIN.LIVEMnths2 / 23) - Fix(DRADEREX_BiosWIN.LIVEMnths2 / 23)) + 1
        EMOTMnths2 = 28 * ((DRADEREX_BiosWIN.LIVEMnths2 / 28) - Fix(DRADEREX_BiosWIN.LIVEMnths2 / 28)) + 1
        INTELMnths2 = 33 * ((DRADEREX_BiosWIN.LIVEMnths2 / 33) - Fix(DRADEREX_BiosWIN.LIVEMnths2 / 33)) + 1
    End Sub
    ''' <summary>
    ''' Maps the day of birth to a pixel inside the 8 px month: days 2–7 give 2, 8–15 give 4, 16–24
    ''' give 6 and 25–31 give 7. Day 1 matches no case and keeps the prior value, which is 0 during
    ''' Paint.
    ''' </summary>
    Public Sub SetPntAdds()
        Select Case DRADEREX_BiosWIN.DAY1
            Case 2, 3, 4, 5, 6, 7
                PntAddDY1 = 2
            Case 8, 9, 10, 11, 12, 13, 14, 15
                PntAddDY1 = 4
            Case 16, 17, 18, 19, 20, 21, 22, 23, 24
                PntAddDY1 = 6
            Case 25, 26, 27, 28, 29, 30, 31
                PntAddDY1 = 7
        End Select
        Select Case DRADEREX_BiosWIN.DAY2
            Case 2, 3, 4, 5, 6, 7
                PntAddDY2 = 2
            Case 8, 9, 10, 11, 12, 13, 14, 15
                PntAddDY2 = 4
            Case 16, 17, 18, 19, 20, 21, 22, 23, 24
                PntAddDY2 = 6
            Case 25, 26, 27, 28, 29, 30, 31
                PntAddDY2 = 7
        End Select
    End Sub
    ''' <summary>
    ''' Puts every NOW point at x 25 with y 0, and every LAST point on the midline at y 68.
    ''' </summary>
    Public Sub ZeroDYPEISets2()
        NOWPXPDYSET1 = 25
        NOWEXPDYSET1 = 25
        NOWIXPDYSET1 = 25
        NOWPYPDYSET1 = 0
        NOWEYPDYSET1 = 0
        NOWIYPDYSET1 = 0
        LASTPXPDYSET1 = 25 + PHYSDYMnths1 + PntAddDY1
        LASTEXPDYSET1 = 25 + EMOTDYMnths1 + PntAddDY1
        LASTIXPDYSET1 = 25 + INTELDYMnths1 + PntAddDY1
        LASTPYPDYSET1 = 68
        LASTEYPDYSET1 = 68
        LASTIYPDYSET1 = 68
        NOWPXPDYSET2 = 25
        NOWEXPDYSET2 = 25
        NOWIXPDYSET2 = 25
        NOWPYPDYSET2 = 0
        NOWEYPDYSET2 = 0
        NOWIYPDYSET2 = 0
        LASTPXPDYSET2 = 25 + PHYSMnths2 + PntAddDY2
        LASTEXPDYSET2 = 25 + EMOTMnths2 + PntAddDY2
        LASTIXPDYSET2 = 25 + INTELMnths2 + PntAddDY2
        LASTPYPDYSET2 = 68
        LASTEYPDYSET2 = 68
        LASTIYPDYSET2 = 68
    End Sub
    ''' <summary>
    ''' OK and Close both reset the forward mode to 0, show DRADEREX_PickBios and close this dialog.
    ''' </summary>
    Private Sub DRADEREX_DblYrlyOKbTN_Click(sender As Object, e As EventArgs) Handles DRADEREX_DblYrlyOKbTN.Click
        DialogResult = Windows.Forms.DialogResult.OK
        DRADEREX_BiosWIN.Bios2Type = 4
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Does nothing unless BiosFrwrdYN is 1, in which case it shows a message. This dialog stays
    ''' open while DRADEREX_BiosFrwrd is shown.
    ''' </summary>
    Private Sub FrwrdBtnDblYr_Click(sender As Object, e As EventArgs) Handles FrwrdBtnDblYr.Click
        DialogResult = Windows.Forms.DialogResult.Yes
        Select Case DRADEREX_BiosWIN.BiosFrwrdYN
            Case 0
                DRADEREX_BiosWIN.BiosFrwrdYNMssge()
            Case 1
                DRADEREX_BiosWIN.Bios2Type = 4
                DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 3
                DRADEREX_BiosFrwrd.Show()
        End Select
    End Sub
    ''' <summary>
    ''' Mode 4 makes the next Load start 14 years before ChrtYear. If ChrtYear still holds 2027 from
    ''' a 2020 chart, the new chart starts at 2013.
    ''' </summary>
    Private Sub BackBtnDblYr_Click(sender As Object, e As EventArgs) Handles BackBtnDblYr.Click
        DialogResult = Windows.Forms.DialogResult.Yes
        DRADEREX_BiosWIN.Bios2Type = 4
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 4
        DRADEREX_BiosFrwrd.Show()
    End Sub
    ''' <summary>
    ''' Flags BiosIntrpDateYN before opening the date form, then closes this dialog.
    ''' </summary>
    Private Sub DRADEREX_DYBioOthrDateBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_DYBioOthrDateBtn.Click
        DialogResult = Windows.Forms.DialogResult.Yes
        DRADEREX_BiosWIN.Bios2Type = 4
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_BiosWIN.BiosIntrpDateYN = 1
        DRADEREX_BiosIntrpDateFrm.Show()
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_DblYrlyCloseBtn.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        DRADEREX_BiosWIN.Bios2Type = 4
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub
    Private Sub DRADEREX_DblYrlyBios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DRADEREX_BiosWIN.PEIInterpMssge()
        DRADEREX_DYBiosOwnerLbl.Text = DRADEREX_BiosWIN.DRADEREX_BiosOwner
        DRADEREX_DYBiosIntrpNme1.Text = DRADEREX_BiosWIN.IntrpName1
        DRADEREX_DYBiosDOB1.Text = DRADEREX_BiosWIN.BiosDOB1.ToShortDateString
        DRADEREX_DYBiosIntrpNme2.Text = DRADEREX_BiosWIN.IntrpName2
        DRADEREX_DYBiosDOB2.Text = DRADEREX_BiosWIN.BiosDOB2.ToShortDateString
        ' The label shows the interpretation year minus 3, matching the default chart start in
        ' mode 0.
        DRADEREX_BiosDYIntrpDate.Text = DRADEREX_BiosWIN.IntrpDate1.Year - 3
        ' Chooses the first chart year from the shared mode. In mode 3 it continues from ChrtYear,
        ' so a chart ending at 2027 is followed by one starting at 2027.
        Select Case DRADEREX_BiosWIN.DRADEREX_BiosFrwrd
            Case 0
                DYChrtYear = DRADEREX_BiosWIN.YEARA - 3
            Case 3
                DYChrtYear = DRADEREX_BiosWIN.ChrtYear
            Case 4
                DYChrtYear = DRADEREX_BiosWIN.ChrtYear - 14
        End Select
        ' Paint restarts its labels from DYYear1, so the start year is fixed here once.
        DYYear1 = DYChrtYear
        ' Must run before GETLIVEDYMnths1 and CalcDYPEIMnths2, because it leaves the person-1
        ' fields holding the birth-gap values. The later calls replace them with chart values.
        PEIYRPercent()
        GETLIVEDYMnths1()
        GETLIVEDYMnths2()
        CalcDYPEIMnths2()
        ' Mono docks nothing to Fill on an AutoSize form, so the box starts at the window's size.
        DRADEREX_DblYrlyBioPicWIN.Size = ClientSize
        DRADEREX_DblYrlyBioPicWIN.Dock = DockStyle.Fill
        DRADEREX_DblYrlyBioMain()
    End Sub

    Private Sub DRADEREX_WhoOwner_Click(sender As Object, e As EventArgs) Handles DRADEREX_WhoOwner.Click

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PYrComboRate_TextChanged(sender As Object, e As EventArgs) Handles PYrComboRate.TextChanged

    End Sub

    Private Sub DRADEREX_DYBiosOwnerLbl_TextChanged(sender As Object, e As EventArgs) Handles DRADEREX_DYBiosOwnerLbl.TextChanged

    End Sub

    Private Sub ForLbl2_Click(sender As Object, e As EventArgs) Handles ForLbl2.Click

    End Sub

    Private Sub YrlyLabl_Click(sender As Object, e As EventArgs) Handles YrlyLabl.Click

    End Sub
End Class
