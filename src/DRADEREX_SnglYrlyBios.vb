''' <summary>
''' Plots three sine curves, with periods of 23, 28 and 33 months, across an eight-year chart that
''' starts at a year chosen on load. The Load handler takes the first year from the shared
''' DRADEREX_BiosWIN state and stores it in SYYear1. It then docks a picture box and hooks its Paint
''' handler, which redraws the grid, year labels and curves from SYYear1 on every paint. Paint needs
''' a fixed order of calls: the month count first, then the phase months for each curve, then the
''' starting points, then one y value per step. The buttons write a mode into DRADEREX_BiosWIN
''' before opening another form, and the next Load reads that mode to pick the chart's first year.
''' </summary>
Public Class DRADEREX_SnglYrlyBios
    Public DRADEREX_SnglYrlyBiosPicWIN As New PictureBox

    ''' <summary>
    ''' Left x of the next year label; it starts at 20 and moves 96 pixels per year, which is twelve
    ''' 8-pixel month steps.
    ''' </summary>
    Dim SYChrtDayx As Integer
    Dim D As Integer
    Dim Lne As Integer
    Dim WhchLne As Integer

    Dim x1, x11 As Integer
    Dim y1, y11, y12 As Integer
    Dim y22 As Integer

    Dim x2 As Integer
    Dim y2 As Integer
    Dim y21 As Integer
    ''' <summary>
    ''' First chart year, set once in Load; Paint restarts the labels from it, so repeated paints
    ''' draw the same chart.
    ''' </summary>
    Dim SYYear1 As Integer

    Public EMOTMnths1 As Integer
    Public INTELMnths1 As Integer
    ''' <summary>
    ''' Pixel offset of the birth day within its 8-pixel month slot, taken from
    ''' DRADEREX_BiosWIN.DAY1 in Paint.
    ''' </summary>
    Public PntAdd1 As Integer
    Public PHYSMnths1 As Integer
    Public LIVEYRS1 As Integer
    Public SYChrtYear As Integer
    Public BiodayY1 As Integer
    Public PHYSXPY1 As Integer
    ''' <summary>
    ''' Step counters for the emotional and intellectual marks; a mark is drawn when its counter
    ''' reaches 5, and the counter is then reset.
    ''' </summary>
    Public ONOFFY1E As Integer
    Public ONOFFY1I As Integer
    Public ONOFFY2E As Integer
    Public ONOFFY2I As Integer
    ''' <summary>
    ''' LAST* hold the previous point of each curve and NOW* the current one, so each plotting step
    ''' draws a segment from LAST to NOW and then moves NOW into LAST.
    ''' </summary>
    Public LASTPXPY1SET As Integer
    Public LASTPYPY1SET As Integer
    Public LASTEXPY1SET As Integer
    Public LASTEYPY1SET As Integer
    Public LASTIXPY1SET As Integer
    Public LASTIYPY1SET As Integer
    Public PHYSYPY1SETA As Integer
    Public LASTEXPY1SETE As Integer
    Public LASTEYPY1SETE As Integer
    Public NOWPXPY1SET As Integer
    Public NOWPYPY1SET As Integer
    Public NOWEXPY1SET As Integer
    Public NOWEYPY1SET As Integer
    Public NOWIXPY1SET As Integer
    Public NOWIYPY1SET As Integer

    Public Sub DRADEREX_SnglYrlyBiosMain()

        AddHandler DRADEREX_SnglYrlyBiosPicWIN.Paint, AddressOf DRADEREX_SnglYrlyBiosPicWIN_Paint
        Controls.Add(DRADEREX_SnglYrlyBiosPicWIN)

    End Sub

    Public Sub DRADEREX_SnglYrlyBiosPicWIN_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics

        'Draw the three lines (Top, Middle, and Bottom)
        'This is the frame for the entire graph
        g.DrawLine(Pens.Green, 25, 5, 700, 5) : g.DrawLine(Pens.Green, 25, 64, 700, 64) : g.DrawLine(Pens.Green, 25, 128, 700, 128)
        g.DrawLine(Pens.Green, 25, 5, 25, 128) 'draw left side line

        'All of these numbers below are statistically based --- they come from the rudimentary outer shell of the graphic
        g.DrawLine(Pens.Green, 20, 24, 30, 24) : g.DrawLine(Pens.Green, 20, 44, 30, 44)  'These are fillers for the main graph readings
        g.DrawLine(Pens.Green, 20, 84, 30, 84) : g.DrawLine(Pens.Green, 20, 104, 30, 104)   'These are fillers for the main graph readings

        ' SYChrtYear is reset from SYYear1 here because the label loop below advances it.
        SYChrtDayx = 20
        SYChrtYear = SYYear1

        ' Each of the three rows gets a tick at x=35 and 83 more at 8-pixel steps, ending at 35 +
        ' 83*8 = 699, one tick per month; row 1 hangs from the top line, row 2 straddles the
        ' middle line and row 3 the bottom one.
        WhchLne = 1
        Do
            Select Case WhchLne
                Case Is = 1
                    x1 = 35 : y1 = 5 : y11 = 5 : y12 = 5 : y2 = 13 : y21 = 13 : y22 = 18
                Case Is = 2
                    x1 = 35 : y1 = 59 : y11 = 59 : y12 = 54 : y2 = 69 : y21 = 69 : y22 = 74
                Case Is = 3
                    x1 = 35 : y1 = 123 : y11 = 123 : y12 = 118 : y2 = 133 : y21 = 133 : y22 = 138
            End Select
            g.DrawLine(Pens.Green, x1, y1, x1, y2)
            Lne = 1

            Do
                Select Case Lne
                    ' Every twelfth tick from the eleventh uses y12/y22 and is longer; for
                    ' example, Lne 11 puts a long tick at x = 35 + 11*8 = 123.
                    Case 11, 23, 35, 47, 59, 71, 83, 95
                        x1 = x1 + 8 : y1 = y12 : y2 = y22
                    Case Else
                        x1 = x1 + 8 : y1 = y11 : y2 = y21
                End Select
                g.DrawLine(Pens.Green, x1, y1, x1, y2)
                Lne = Lne + 1
            Loop Until Lne > 83
            WhchLne = WhchLne + 1
        Loop Until WhchLne > 3

        ' Eight labels go at x = 20, 116, and so on up to 692; with SYYear1 = 2000 they read 2000
        ' to 2007.
        D = 1
        Do
            g.DrawString(SYChrtYear, New Font("Arial", 8), Brushes.Red, New PointF(SYChrtDayx, 138))
            SYChrtDayx = SYChrtDayx + 96
            SYChrtYear = SYChrtYear + 1

            D = D + 1

        Loop Until D > 8

        ' The loop leaves SYChrtYear one past the last label, so ChrtYear gets the last year
        ' shown, 2007 in the example; Load uses it in modes 3 and 4.
        DRADEREX_BiosWIN.ChrtYear = SYChrtYear - 1
        'Now we go to a segment which continues right down the line with the start of the PDirection1 plots.

        BiodayY1 = 2
        PHYSXPY1 = 2
        PntAdd1 = 0
        ONOFFY1E = 0 : ONOFFY1I = 0 'this resets ONOFFY1I with every program rerun

        'This is the first time I will use the PEI "subs"
        GETLIVEMnths()
        ' LIVEMnths1 must be set before the phase months are derived from it, and ZeroY1PEISets
        ' reads those months.
        CalcY1PEIMnths() : ZeroY1PEISets() : CalcY1PEIPSets()

        ' The x values set by ZeroY1PEISets are replaced here with 25, the left frame edge, while
        ' the LAST y values stay at 68.
        LASTPXPY1SET = 25 : LASTEXPY1SET = 25 : LASTIXPY1SET = 25
        ' Day 1 is not listed, so PntAdd1 stays 0 for it; days 2-7 give 2, days 8-15 give 4, days
        ' 16-24 give 6 and days 25-31 give 7.
        Select Case DRADEREX_BiosWIN.DAY1
            Case 2, 3, 4, 5, 6, 7
                PntAdd1 = 2
            Case 8, 9, 10, 11, 12, 13, 14, 15
                PntAdd1 = 4
            Case 16, 17, 18, 19, 20, 21, 22, 23, 24
                PntAdd1 = 6
            Case 25, 26, 27, 28, 29, 30, 31
                PntAdd1 = 7
        End Select

        ' When the birth year is the first chart year, plotting starts at the birth month instead
        ' of the left edge; for month 3, day 10, PntAdd1 = 4, x = 27 + 16 + 4 = 47 and BiodayY1 =
        ' 18, which matches the loop's 25 + PHYSXPY1 + PntAdd1.
        If DRADEREX_BiosWIN.YEAR1 = SYYear1 Then
            NOWPXPY1SET = 27 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 + PntAdd1
            NOWEXPY1SET = 27 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 + PntAdd1
            NOWIXPY1SET = 27 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 + PntAdd1
            ' The first segment and the loop start there too, so no line runs back to the left.
            LASTPXPY1SET = NOWPXPY1SET : LASTEXPY1SET = NOWEXPY1SET : LASTIXPY1SET = NOWIXPY1SET
            BiodayY1 = 2 + (DRADEREX_BiosWIN.MONTH1 - 1) * 8 : PHYSXPY1 = BiodayY1
        Else
            ' Otherwise the first point sits at x = 25 with the y value for PHYSXPY1 = 2, so the
            ' first segment runs from (25, 68) straight to it.
            NOWPXPY1SET = 25 : NOWEXPY1SET = 25 : NOWIXPY1SET = 25
        End If
        CalcY1PEIPSets()

        ' Each pass moves 2 pixels, a quarter of a month; the segment ending at NOW is drawn
        ' first, then NOW becomes LAST and a new NOW is computed for the current PHYSXPY1.
        For PHYSXPY1 = BiodayY1 To 685 Step 2

            'lets now draw up the line between the dots
            g.DrawLine(Pens.Firebrick, LASTPXPY1SET, LASTPYPY1SET, NOWPXPY1SET, NOWPYPY1SET)
            g.DrawLine(Pens.Firebrick, LASTEXPY1SET, LASTEYPY1SET, NOWEXPY1SET, NOWEYPY1SET)

            ' The counters start at 0 and are raised at the end of each pass, so the first mark
            ' falls on the sixth pass and after that on every fifth pass, 10 pixels apart.
            If ONOFFY1E = 5 Then

                g.DrawLine(Pens.Firebrick, NOWEXPY1SET - 2, NOWEYPY1SET + 3, NOWEXPY1SET + 2, NOWEYPY1SET + 3)
                g.DrawLine(Pens.Firebrick, NOWEXPY1SET - 2, NOWEYPY1SET - 3, NOWEXPY1SET + 2, NOWEYPY1SET - 3)
                g.DrawLine(Pens.Firebrick, NOWEXPY1SET + 3, NOWEYPY1SET - 2, NOWEXPY1SET + 3, NOWEYPY1SET - 2)
                g.DrawLine(Pens.Firebrick, NOWEXPY1SET - 3, NOWEYPY1SET - 2, NOWEXPY1SET - 3, NOWEYPY1SET + 2)
                g.DrawLine(Pens.Firebrick, NOWEXPY1SET + 3, NOWEYPY1SET - 2, NOWEXPY1SET + 3, NOWEYPY1SET + 2)
                ONOFFY1E = 0
            End If

            ' The intellectual curve gets no connecting line and shows only as these small plus
            ' marks.
            If ONOFFY1I = 5 Then
                g.DrawLine(Pens.Firebrick, NOWIXPY1SET - 2, NOWIYPY1SET, NOWIXPY1SET + 2, NOWIYPY1SET)
                g.DrawLine(Pens.Firebrick, NOWIXPY1SET, NOWIYPY1SET - 2, NOWIXPY1SET, NOWIYPY1SET + 2)
                ONOFFY1I = 0
            End If

            LASTPXPY1SET = NOWPXPY1SET : LASTPYPY1SET = NOWPYPY1SET
            LASTEXPY1SET = NOWEXPY1SET : LASTEYPY1SET = NOWEYPY1SET
            LASTIXPY1SET = NOWIXPY1SET : LASTIYPY1SET = NOWIYPY1SET

            CalcY1PEIPSets()

            NOWPXPY1SET = 25 + PHYSXPY1 + PntAdd1
            NOWEXPY1SET = 25 + PHYSXPY1 + PntAdd1
            NOWIXPY1SET = 25 + PHYSXPY1 + PntAdd1
            ONOFFY1E = ONOFFY1E + 1 : ONOFFY1I = ONOFFY1I + 1
        Next

    End Sub


    ''' <summary>
    ''' Each y is 68 - Fix(48 * sin(...)), so it runs from 20 to 116 around 68; the divisors 29.3,
    ''' 35.7 and 42.3 give periods of about 184, 224 and 266 pixels, which are 23, 28 and 33 months
    ''' at 8 pixels per month. The (N - months) * 8 term shifts each wave; with PHYSMnths1 = 1 the
    ''' physical curve crosses 68 at PHYSXPY1 = 168 and heads toward the top.
    ''' </summary>
    Public Sub CalcY1PEIPSets()
        NOWPYPY1SET = 68 - Fix(24 * (2 * Math.Sin((PHYSXPY1 - (22 - PHYSMnths1) * 8) / 29.3)))
        NOWEYPY1SET = 68 - Fix(24 * (2 * Math.Sin((PHYSXPY1 - (27 - EMOTMnths1) * 8) / 35.7)))
        NOWIYPY1SET = 68 - Fix(24 * (2 * Math.Sin((PHYSXPY1 - (33 - INTELMnths1) * 8) / 42.3)))
    End Sub

    ''' <summary>
    ''' Fills the two colour sets on DRADEREX_SnglBios, red for set 1 and green for set 2;
    ''' SetGrphColrs1 and SetGrphColrs2 copy one of these sets into the active colours.
    ''' </summary>
    Public Sub SetPEIColors()

        DRADEREX_SnglBios.PHYSCOLR1 = "Red" : DRADEREX_SnglBios.EMOTCOLR1 = "Red" : DRADEREX_SnglBios.INTLCOLOR1 = "Red"
        DRADEREX_SnglBios.PHYSCOLR2 = "Green" : DRADEREX_SnglBios.EMOTCOLR2 = "Green" : DRADEREX_SnglBios.INTLCOLOR2 = "Green"

    End Sub

    ''' <summary>
    ''' Copies set 1 into the active colours, so SetPEIColors must run first for them to be red.
    ''' </summary>
    Public Sub SetGrphColrs1()
        'THIS SETS THE PEI COLORS FOR LOADING UP THE PEI PLOTTING PROGRAM.

        DRADEREX_SnglBios.PHYSCOLR = DRADEREX_SnglBios.PHYSCOLR1
        DRADEREX_SnglBios.EMOTCOLR = DRADEREX_SnglBios.EMOTCOLR1
        DRADEREX_SnglBios.INTLCOLOR = DRADEREX_SnglBios.INTLCOLOR1

    End Sub

    Public Sub SetGrphColrs2()
        'THIS SETS THE PEI COLORS FOR LOADING UP THE PEI PLOTTING PROGRAM.

        DRADEREX_SnglBios.PHYSCOLR = DRADEREX_SnglBios.PHYSCOLR2
        DRADEREX_SnglBios.EMOTCOLR = DRADEREX_SnglBios.EMOTCOLR2
        DRADEREX_SnglBios.INTLCOLOR = DRADEREX_SnglBios.INTLCOLOR2

    End Sub

    ''' <summary>
    ''' Counts twelve months per year between SYYear1 and DRADEREX_BiosWIN.YEAR1, less MONTH1 + 1;
    ''' SYYear1 = 2000, YEAR1 = 1990 and MONTH1 = 4 give 120 - 5 = 115. If the chart starts in the
    ''' birth year, the result is negative. Paint reads only the copy stored in LIVEMnths1.
    ''' </summary>
    Public Function GETLIVEMnths() As Integer

        'This routine figures out the number of months someone has lived

        DRADEREX_BiosWIN.LIVEMnths1 = 0
        DRADEREX_BiosWIN.LIVEMnths1 = (12 * (SYYear1 - DRADEREX_BiosWIN.YEAR1)) - (DRADEREX_BiosWIN.MONTH1 + 1)

        Return DRADEREX_BiosWIN.LIVEMnths1

    End Function

    ''' <summary>
    ''' Each value is the remainder of LIVEMnths1 by the period plus 1, found from the fractional
    ''' part of the division and rounded when assigned to Integer; for 115 months this gives 1, 4
    ''' and 17. Fix truncates toward zero, so a negative count gives a negative result, for example
    ''' -5 gives PHYSMnths1 = -4.
    ''' </summary>
    Public Sub CalcY1PEIMnths()

        PHYSMnths1 = 23 * ((DRADEREX_BiosWIN.LIVEMnths1 / 23) - Fix(DRADEREX_BiosWIN.LIVEMnths1 / 23)) + 1
        EMOTMnths1 = 28 * ((DRADEREX_BiosWIN.LIVEMnths1 / 28) - Fix(DRADEREX_BiosWIN.LIVEMnths1 / 28)) + 1
        INTELMnths1 = 33 * ((DRADEREX_BiosWIN.LIVEMnths1 / 33) - Fix(DRADEREX_BiosWIN.LIVEMnths1 / 33)) + 1

    End Sub

    ''' <summary>
    ''' Puts every curve's NOW point at the left edge with y = 0 and its LAST y on the centre value
    ''' 68.
    ''' </summary>
    Public Sub ZeroY1PEISets()
        NOWPXPY1SET = 25 : NOWEXPY1SET = 25 : NOWIXPY1SET = 25
        NOWPYPY1SET = 0 : NOWEYPY1SET = 0 : NOWIYPY1SET = 0
        LASTPXPY1SET = 25 + PHYSMnths1 + PntAdd1 : LASTEXPY1SET = 25 + EMOTMnths1 : LASTIXPY1SET = 25 + INTELMnths1
        LASTPYPY1SET = 68 : LASTEYPY1SET = 68 : LASTIYPY1SET = 68
    End Sub

    ''' <summary>
    ''' Mode 4 makes the next Load start the chart at ChrtYear - 14, which is seven years before the
    ''' first year now shown.
    ''' </summary>
    Private Sub BackBtnSnglYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackBtnSnglYr.Click

        'Single Yearly
        DRADEREX_BiosWIN.Bios2Type = 3

        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 4

        DRADEREX_BiosFrwrd.Show()

    End Sub

    Private Sub FrwrdBtnSnglYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrwrdBtnSnglYr.Click

        ' A value of 0 only shows a message, and 1 sets mode 3 so that the next Load starts at
        ' ChrtYear, the last year now shown; any other value does nothing.
        Select Case DRADEREX_BiosWIN.BiosFrwrdYN
            Case Is = 0
                DRADEREX_BiosWIN.BiosFrwrdYNMssge()
            Case Is = 1
                DRADEREX_BiosWIN.Bios2Type = 3
                DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 3
                DRADEREX_BiosFrwrd.Show()
        End Select

    End Sub

    ''' <summary>
    ''' Mode 0 makes the next Load start the chart at YEARA - 3.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_SnglYrlyOK.Click
        DialogResult = Windows.Forms.DialogResult.OK
        DRADEREX_BiosWIN.Bios2Type = 3 : DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_SnglYrlyClose.Click
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0 : DRADEREX_BiosWIN.Bios2Type = 3
        DRADEREX_PickBios.Show()
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DRADEREX_SYrBioOthrDateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_SYrBioOthrDateBtn.Click

        DialogResult = Windows.Forms.DialogResult.Yes
        DRADEREX_BiosWIN.Bios2Type = 3 : DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        ' The flag is set before the date form opens and this form closes.
        DRADEREX_BiosWIN.BiosIntrpDateYN = 1
        DRADEREX_BiosIntrpDateFrm.Show()
        Me.Close()
    End Sub

    Private Sub DRADEREX_SnglYrlyBios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DRADEREX_BiosWIN.PEIInterpMssge()

        DRADEREX_SYBiosOwnrLbl.Text = DRADEREX_BiosWIN.DRADEREX_BiosOwner

        DRADEREX_SYBiosIntrpNme.Text = DRADEREX_BiosWIN.IntrpName1

        DRADEREX_SYBiosDOB1.Text = DRADEREX_BiosWIN.BiosDOB1.ToShortDateString
        ' This label always shows YEARA - 3, even when mode 3 or 4 moves the chart.
        DRADEREX_SYBiosIntrpDate.Text = (DRADEREX_BiosWIN.YEARA - 3).ToString
        ' Any mode other than 0, 3 or 4 leaves SYChrtYear as it was.
        Select Case DRADEREX_BiosWIN.DRADEREX_BiosFrwrd
            Case Is = 0
                SYChrtYear = DRADEREX_BiosWIN.YEARA - 3
            Case Is = 3
                SYChrtYear = DRADEREX_BiosWIN.ChrtYear
            Case Is = 4
                SYChrtYear = DRADEREX_BiosWIN.ChrtYear - 14
        End Select

        SYYear1 = SYChrtYear

        ' The picture box is added after the designer controls, so it lies behind them while
        ' filling the form.
        ' Mono docks nothing to Fill on an AutoSize form, so the box starts at the window's size.
        DRADEREX_SnglYrlyBiosPicWIN.Size = ClientSize
        DRADEREX_SnglYrlyBiosPicWIN.Dock = DockStyle.Fill
        ' The Paint handler is hooked only after SYYear1 is set, so the first paint already sees
        ' the chosen year.
        DRADEREX_SnglYrlyBiosMain()
    End Sub

    Private Sub BiosIntrpDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_SYBiosIntrpDate.TextChanged

    End Sub

    Private Sub PEI_RedImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PEI_RedImage.Click

    End Sub

    Private Sub ForLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForLbl.Click

    End Sub

    Private Sub DOB_Lbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DOB_Lbl1.Click

    End Sub

    Private Sub SnglYrPatent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
