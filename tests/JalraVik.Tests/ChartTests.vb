Imports JalraVik.My

''' <summary>Jobs 7 and 10 to 16: public figures, the chart picker, the four charts and the pass-through.</summary>
Public Class ChartTests

    ''' <summary>The chart's picture box drawn into a bitmap by its Paint handler.</summary>
    Private Shared Function Picture(box As PictureBox) As Bitmap
        ' The bitmap is sized to the whole box, so DrawToBitmap raises the box's Paint over its
        ' full area. The caller owns the returned bitmap and must dispose it.
        Dim drawn As New Bitmap(box.Width, box.Height)
        box.DrawToBitmap(drawn, New Rectangle(Point.Empty, box.Size))
        Return drawn
    End Function

    ''' <summary>The chart's picture, as PNG bytes.</summary>
    Private Shared Function Drawing(box As PictureBox) As Byte()
        ' Both the bitmap and the stream are disposed on leaving. ToArray copies the PNG bytes out
        ' first, so two drawings can be compared byte for byte.
        Using drawn = Picture(box), stream As New IO.MemoryStream
            drawn.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>A double chart from the picker: it asks for person two first, CLARENCE THOMAS.</summary>
    Private Shared Sub PickDoubleChart(button As String)
        ' Person one comes from the public figures list with start date 1/25/2024. The
        ' double-chart button is clicked with only that person held, and CLARENCE THOMAS is then
        ' picked as person two. The chart forms are read only after this returns.
        Flows.PickChrisRock()
        Ui.Click(Forms.DRADEREX_PickBios, button)
        Flows.PickPublicFigure("CLARENCE THOMAS,  DOB:    6/23/1948")
    End Sub

    ''' <summary>
    ''' From the start date 1/25/2024, Forward moves the shown date 80 days on: 6 days of January,
    ''' 29 of a leap February, 31 of March and 14 of April give 4/14/2024. Back then moves it 80
    ''' days back to 1/25/2024. The chart is painted before each click, and the single daily chart
    ''' must stay the only window shown.
    ''' </summary>
    <Fact>
    Public Sub SingleDailyForwardShowsTheNextEightyDaysAndBackTheEightyBefore()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglDlyBiosBtn")
                   Ui.Paint(Forms.DRADEREX_SnglBios)
                   Ui.Click(Forms.DRADEREX_SnglBios, "FrwrdBtnSnglDay")
                   Assert.Equal("4/14/2024", Forms.DRADEREX_SnglBios.BiosIntrpSDDate.Text)
                   Ui.Paint(Forms.DRADEREX_SnglBios)
                   Ui.Click(Forms.DRADEREX_SnglBios, "BackBtnSnglDay")
                   Assert.Equal("1/25/2024", Forms.DRADEREX_SnglBios.BiosIntrpSDDate.Text)
                   Assert.Equal({"DRADEREX_SnglBios"}, Ui.Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' Back from 1/25/2024 lands 80 days earlier: 24 days of January, 31 of December and 25 of
    ''' November give 11/6/2023. Forward brings it back to 1/25/2024. The shown text is read back
    ''' through CDate, and the forward window must never appear among those shown.
    ''' </summary>
    <Fact>
    Public Sub DoubleDailyBackShowsTheEightyDaysBeforeAndForwardTheNext()
        Ui.Run(Sub()
                   PickDoubleChart("DblDlyBiosBtn")
                   Dim chart = Forms.DRADEREX_DblDlyBios
                   Ui.Paint(chart)
                   Ui.Click(chart, "BackBtn_DblDlyBios")
                   Assert.Equal(#11/6/2023#, CDate(Forms.DRADEREX_DblDlyBios.DDBiosIntrpDate.Text))
                   Ui.Paint(Forms.DRADEREX_DblDlyBios)
                   Ui.Click(Forms.DRADEREX_DblDlyBios, "FrwrdBtn_DblDlyBios")
                   Assert.Equal(#1/25/2024#, CDate(Forms.DRADEREX_DblDlyBios.DDBiosIntrpDate.Text))
                   Assert.Contains("DRADEREX_DblDlyBios", Ui.Shown())
                   Assert.DoesNotContain("DRADEREX_BiosFrwrd", Ui.Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' For the start year 2024 the chart's own first year, SYChrtYear, is 2021. Painting leaves the
    ''' shared ChrtYear seven on, at 2028. Forward sets the first year to that 2028 and Back returns
    ''' it to 2021. The picture box must fill the form's client area exactly.
    ''' </summary>
    <Fact>
    Public Sub SingleYearlyFillsItsWindowAndMovesBySevenYears()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglYrlyBiosBtn")
                   Dim chart = Forms.DRADEREX_SnglYrlyBios
                   Assert.Equal(2021, chart.SYChrtYear)
                   Assert.Equal(chart.ClientSize, chart.DRADEREX_SnglYrlyBiosPicWIN.Size)
                   Ui.Paint(chart)
                   Assert.Equal(2028, DRADEREX_BiosWIN.ChrtYear)
                   Ui.Click(chart, "FrwrdBtnSnglYr")
                   Assert.Equal(2028, Forms.DRADEREX_SnglYrlyBios.SYChrtYear)
                   Ui.Paint(Forms.DRADEREX_SnglYrlyBios)
                   Ui.Click(Forms.DRADEREX_SnglYrlyBios, "BackBtnSnglYr")
                   Assert.Equal(2021, Forms.DRADEREX_SnglYrlyBios.SYChrtYear)
               End Sub)
    End Sub

    ''' <summary>
    ''' The double yearly chart keeps its first year in DYYear1 and steps it by seven the same way,
    ''' from 2021 to 2028 and back, with its picture box again filling the client area.
    ''' </summary>
    <Fact>
    Public Sub DoubleYearlyFillsItsWindowAndMovesBySevenYears()
        Ui.Run(Sub()
                   PickDoubleChart("DblYrlyBiosBtn")
                   Dim chart = Forms.DRADEREX_DblYrlyBios
                   Assert.Equal(2021, chart.DYYear1)
                   Assert.Equal(chart.ClientSize, chart.DRADEREX_DblYrlyBioPicWIN.Size)
                   Ui.Paint(chart)
                   Ui.Click(chart, "FrwrdBtnDblYr")
                   Assert.Equal(2028, Forms.DRADEREX_DblYrlyBios.DYYear1)
                   Ui.Paint(Forms.DRADEREX_DblYrlyBios)
                   Ui.Click(Forms.DRADEREX_DblYrlyBios, "BackBtnDblYr")
                   Assert.Equal(2021, Forms.DRADEREX_DblYrlyBios.DYYear1)
               End Sub)
    End Sub

    ''' <summary>
    ''' CHRIS ROCK's line fills person one, and its date is split month first into 2, 7 and 1965. A
    ''' second pick from the same list becomes person two and sets SecndBioYN to 1, leaving the
    ''' picker as the only window. Cancel on a reopened list closes it, and exactly one message, the
    ''' demonstration notice, must be held at the end.
    ''' </summary>
    <Fact>
    Public Sub PublicFiguresPickPersonOneThenPersonTwoAndCancelReturnsToTheMainWindow()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Assert.Equal(#2/7/1965#, DRADEREX_BiosWIN.BiosDOB1)
                   Assert.Equal({2, 7, 1965}, {DRADEREX_BiosWIN.MONTH1, DRADEREX_BiosWIN.DAY1, DRADEREX_BiosWIN.YEAR1})
                   Flows.PickPublicFigure("CLARENCE THOMAS,  DOB:    6/23/1948")
                   Assert.Equal("CLARENCE THOMAS,  DOB:    6/23/1948", DRADEREX_BiosWIN.IntrpName2)
                   Assert.Equal(#6/23/1948#, DRADEREX_BiosWIN.BiosDOB2)
                   Assert.Equal(1, DRADEREX_BiosWIN.SecndBioYN)
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_FileNmesBtn")
                   Ui.Click(Forms.BiosPublicFiguresList, "CelebNamesCancelBtn")
                   Assert.DoesNotContain("BiosPublicFiguresList", Ui.Shown())
                   Assert.Contains(" The demonstartion use", Ui.Messages.Single())
               End Sub)
    End Sub

    ''' <summary>
    ''' Choice with nothing selected keeps the list as the only shown window. The culture is
    ''' switched to en-GB, where 2/7/1965 would read as 2 July, before the real pick, and the stored
    ''' date must still be 7 February.
    ''' </summary>
    <Fact>
    Public Sub PublicFiguresWaitForAChoiceAndReadTheDateMonthFirst()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_FileNmesBtn")
                   Ui.Click(Forms.BiosPublicFiguresList, "CelebChoiceBtn")
                   Assert.Equal({"BiosPublicFiguresList"}, Ui.Shown())
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                   Ui.Part(Of ComboBox)(Forms.BiosPublicFiguresList, "CelebNamesDropList").SelectedItem = "CHRIS ROCK,  DOB:    2/7/1965"
                   Ui.Click(Forms.BiosPublicFiguresList, "CelebChoiceBtn")
                   Assert.Equal(#2/7/1965#, DRADEREX_BiosWIN.BiosDOB1)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each single chart's closing button returns to the picker alone. With only person one held,
    ''' the double yearly button opens no window, records one message and sets Bios2Type to 4. The
    ''' messages are cleared just before, so Single sees only that one.
    ''' </summary>
    <Fact>
    Public Sub PickerOpensEachChartAndSendsADoubleChartToTheMainWindowForPersonTwo()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglDlyBiosBtn")
                   Assert.Equal({"DRADEREX_SnglBios"}, Ui.Shown())
                   Ui.Click(Forms.DRADEREX_SnglBios, "DRADEREX_SnglBiosOK")
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglYrlyBiosBtn")
                   Assert.Equal({"DRADEREX_SnglYrlyBios"}, Ui.Shown())
                   Ui.Click(Forms.DRADEREX_SnglYrlyBios, "DRADEREX_SnglYrlyClose")
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
                   Ui.Messages.Clear()
                   Ui.Click(Forms.DRADEREX_PickBios, "DblYrlyBiosBtn")
                   Assert.Empty(Ui.Shown())
                   Assert.Contains(" The demonstartion use", Ui.Messages.Single())
                   Assert.Equal(4, DRADEREX_BiosWIN.Bios2Type)
               End Sub)
    End Sub

    ''' <summary>
    ''' The which-names window labels its two replace buttons with the held names, ALICE and BOB.
    ''' After OK there, the picker's OK sets both held flags to 0, empties both names and records
    ''' exactly one message.
    ''' </summary>
    <Fact>
    Public Sub PickerOkClearsTheNamesAndChooseNewNamesOpensWhichNames()
        Ui.Run(Sub()
                   Flows.EnterAliceAndBob()
                   Ui.Click(Forms.DRADEREX_PickBios, "DRADEREX_BiosNewNmesYN")
                   Dim which = Forms.DRADEREX_BiosWhichNmes
                   Assert.Equal({"ALICE", "BOB"}, {Ui.Text(which, "DRADEREX_BiosReplace1Btn"), Ui.Text(which, "DRADEREX_BiosReplace2Btn")})
                   Ui.Click(which, "DRADEREX_BiosWhichNmesOKBtn")
                   Ui.Click(Forms.DRADEREX_PickBios, "DRADEREX_PickBiosOK")
                   Assert.Equal({0, 0}, {DRADEREX_BiosWIN.FrstBioYN, DRADEREX_BiosWIN.SecndBioYN})
                   Assert.Equal({"", ""}, {DRADEREX_BiosWIN.IntrpName1, DRADEREX_BiosWIN.IntrpName2})
                   Assert.Contains(" The demonstartion use", Ui.Messages.Single())
               End Sub)
    End Sub

    ''' <summary>
    ''' IsLeapYear reads the shared ChrtYear rather than an argument and answers 1 or 0. Since 1900
    ''' gives 0 and 2000 gives 1, the century rule is kept, not just divisibility by four.
    ''' </summary>
    <Fact>
    Public Sub IsLeapYearTellsTheLeapYears()
        Ui.Run(Sub()
                   DRADEREX_BiosWIN.ChrtYear = 2024
                   Assert.Equal(1, Forms.DRADEREX_PickBios.IsLeapYear())
                   DRADEREX_BiosWIN.ChrtYear = 2023
                   Assert.Equal(0, Forms.DRADEREX_PickBios.IsLeapYear())
                   DRADEREX_BiosWIN.ChrtYear = 1900
                   Assert.Equal(0, Forms.DRADEREX_PickBios.IsLeapYear())
                   DRADEREX_BiosWIN.ChrtYear = 2000
                   Assert.Equal(1, Forms.DRADEREX_PickBios.IsLeapYear())
               End Sub)
    End Sub

    ''' <summary>
    ''' The switcher swaps the two names, both birth dates and all six date parts together, so ALICE
    ''' born 6/15/1990 becomes person two. Replace two then sets BiosData2 and SecndBioYN to 0 and
    ''' empties the second name. The which-names window is shown again directly before Replace one,
    ''' which clears FrstBioYN and the first name. After that, the main window's New name makes the
    ''' person-one entry visible.
    ''' </summary>
    <Fact>
    Public Sub WhichNamesSwitchesThenReplacesNameTwoThenNameOne()
        Ui.Run(Sub()
                   Flows.EnterAliceAndBob()
                   Ui.Click(Forms.DRADEREX_PickBios, "DRADEREX_BiosNewNmesYN")
                   Ui.Click(Forms.DRADEREX_BiosWhichNmes, "NamesSwitchr")
                   Assert.Equal({"BOB", "ALICE"}, {DRADEREX_BiosWIN.IntrpName1, DRADEREX_BiosWIN.IntrpName2})
                   Assert.Equal({#1/2/1985#, #6/15/1990#}, {DRADEREX_BiosWIN.BiosDOB1, DRADEREX_BiosWIN.BiosDOB2})
                   Assert.Equal({1, 2, 1985, 6, 15, 1990}, {DRADEREX_BiosWIN.MONTH1, DRADEREX_BiosWIN.DAY1, DRADEREX_BiosWIN.YEAR1, DRADEREX_BiosWIN.MONTH2, DRADEREX_BiosWIN.DAY2, DRADEREX_BiosWIN.YEAR2})
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
                   Ui.Click(Forms.DRADEREX_PickBios, "DRADEREX_BiosNewNmesYN")
                   Ui.Click(Forms.DRADEREX_BiosWhichNmes, "DRADEREX_BiosReplace2Btn")
                   Assert.Equal({0, 0}, {DRADEREX_BiosWIN.BiosData2, DRADEREX_BiosWIN.SecndBioYN})
                   Assert.Equal("", DRADEREX_BiosWIN.IntrpName2)
                   Forms.DRADEREX_BiosWhichNmes.Show()
                   Ui.Click(Forms.DRADEREX_BiosWhichNmes, "DRADEREX_BiosReplace1Btn")
                   Assert.Equal(0, DRADEREX_BiosWIN.FrstBioYN)
                   Assert.Equal("", DRADEREX_BiosWIN.IntrpName1)
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
                   Assert.True(Forms.DRADEREX_BiosDataEntr.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Painting stores 1/25/2024 plus 80 days, 4/14/2024, in IntrpDate1 while the shown date stays
    ''' the start date. New date opens only the start-date window, and its Cancel returns to the
    ''' single daily chart alone.
    ''' </summary>
    <Fact>
    Public Sub SingleDailyStoresItsEightiethDayAndNewDateReopensItOnCancel()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglDlyBiosBtn")
                   Ui.Paint(Forms.DRADEREX_SnglBios)
                   Assert.Equal(#4/14/2024#, DRADEREX_BiosWIN.IntrpDate1)
                   Ui.Click(Forms.DRADEREX_SnglBios, "DRADEREX_SDBioOthrDateBtn")
                   Assert.Equal({"DRADEREX_BiosIntrpDateFrm"}, Ui.Shown())
                   Ui.Click(Forms.DRADEREX_BiosIntrpDateFrm, "IntrpDateCancel_Bttn")
                   Assert.Equal({"DRADEREX_SnglBios"}, Ui.Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' Under en-GB the dates must still step month first. Both daily charts store 4/14/2024 on
    ''' paint and 11/6/2023, 80 days before 1/25/2024, after Back. The double daily chart is reached
    ''' through the picker and then the public figure pick for person two.
    ''' </summary>
    <Fact>
    Public Sub DailyChartsStepTheirDatesMonthFirstOnADayFirstMachine()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglDlyBiosBtn")
                   Ui.Paint(Forms.DRADEREX_SnglBios)
                   Assert.Equal(#4/14/2024#, DRADEREX_BiosWIN.IntrpDate1)
                   Ui.Click(Forms.DRADEREX_SnglBios, "BackBtnSnglDay")
                   Assert.Equal(#11/6/2023#, DRADEREX_BiosWIN.IntrpDate1)
                   Ui.Click(Forms.DRADEREX_SnglBios, "DRADEREX_SnglBiosOK")
                   Ui.Click(Forms.DRADEREX_PickBios, "DblDlyBiosBtn")
                   Flows.PickPublicFigure("CLARENCE THOMAS,  DOB:    6/23/1948")
                   Ui.Paint(Forms.DRADEREX_DblDlyBios)
                   Assert.Equal(#4/14/2024#, DRADEREX_BiosWIN.IntrpDate1)
                   Ui.Click(Forms.DRADEREX_DblDlyBios, "BackBtn_DblDlyBios")
                   Assert.Equal(#11/6/2023#, DRADEREX_BiosWIN.IntrpDate1)
               End Sub)
    End Sub

    ''' <summary>
    ''' With ALICE born 9/15/2020 and the start date 3/10/2023, the chart's first year is 2020, the
    ''' birth year itself.
    ''' </summary>
    <Fact>
    Public Sub SingleYearlyInTheBirthYearStartsTheCurvesAtTheBirthMonth()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Flows.EnterPersonOne("ALICE", #9/15/2020#)
                   Flows.ChooseStartDate(#3/10/2023#)
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglYrlyBiosBtn")
                   Assert.Equal(2020, Forms.DRADEREX_SnglYrlyBios.SYChrtYear)
                   Dim box = Forms.DRADEREX_SnglYrlyBios.DRADEREX_SnglYrlyBiosPicWIN
                   Using drawn = Picture(box)
                       ' September, day 15, starts at x = 27 + 64 + 4 = 95.
                       Dim curve = Color.Firebrick.ToArgb()
                       ' Every pixel of columns 0 to 94, over the full height, must differ from
                       ' the Firebrick curve colour. Column 95 itself is not checked.
                       For x = 0 To 94
                           For y = 0 To box.Height - 1
                               Assert.NotEqual(curve, drawn.GetPixel(x, y).ToArgb())
                           Next
                       Next
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' ALICE was typed in, not picked from a list. Messages are cleared after the chart opens, so
    ''' Single sees only Forward's explanation, and the chart must stay the only window.
    ''' </summary>
    <Fact>
    Public Sub SingleDailyForwardOnATypedNameOnlyExplains()
        Ui.Run(Sub()
                   Flows.EnterAlice()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglDlyBiosBtn")
                   Ui.Messages.Clear()
                   Ui.Click(Forms.DRADEREX_SnglBios, "FrwrdBtnSnglDay")
                   Assert.StartsWith("    In this demonstration Biorhythms program the actions of this button", Ui.Messages.Single())
                   Assert.Equal({"DRADEREX_SnglBios"}, Ui.Shown())
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleDailyShowsTheCompatibilityPercents()
        Ui.Run(Sub()
                   Flows.EnterAliceAndBob()
                   Ui.Click(Forms.DRADEREX_PickBios, "DblDlyBiosBtn")
                   Dim chart = Forms.DRADEREX_DblDlyBios
                   Assert.Equal({"47.9%", "92.9%", "69.7%", "70.1%"},
                                {"PDlyComboRate", "EDlyComboRate", "IDlyComboRate", "PEIDlyTotalRate"}.Select(Function(n) Ui.Text(chart, n)))
               End Sub)
    End Sub

    ''' <summary>
    ''' The yearly chart's four rates are read the same way. A zero rate is shown as 0% with no
    ''' decimal.
    ''' </summary>
    <Fact>
    Public Sub DoubleYearlyShowsTheYearlyPercents()
        Ui.Run(Sub()
                   Flows.EnterAliceAndBob()
                   Ui.Click(Forms.DRADEREX_PickBios, "DblYrlyBiosBtn")
                   Dim chart = Forms.DRADEREX_DblYrlyBios
                   Assert.Equal({"13.1%", "64.3%", "0%", "25.8%"},
                                {"PYrComboRate", "EYrComboRate", "IYrComboRate", "PEIYrTotalRate"}.Select(Function(n) Ui.Text(chart, n)))
               End Sub)
    End Sub

    ''' <summary>
    ''' Drawing the same box twice must give identical PNG bytes for each of the three charts, so no
    ''' drawing may depend on an earlier paint. Drawing the double yearly chart also leaves ChrtYear
    ''' at 2028, seven past its first year of 2021.
    ''' </summary>
    <Fact>
    Public Sub EachChartDrawsTheSamePictureEveryTime()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglDlyBiosBtn")
                   Dim daily = Forms.DRADEREX_SnglBios.SnglDayBioPicWin
                   Assert.Equal(Drawing(daily), Drawing(daily))
                   Ui.Click(Forms.DRADEREX_SnglBios, "DRADEREX_SnglBiosOK")
                   Ui.Click(Forms.DRADEREX_PickBios, "DblYrlyBiosBtn")
                   Flows.PickPublicFigure("CLARENCE THOMAS,  DOB:    6/23/1948")
                   Dim yearly = Forms.DRADEREX_DblYrlyBios.DRADEREX_DblYrlyBioPicWIN
                   Assert.Equal(Drawing(yearly), Drawing(yearly))
                   Assert.Equal(2028, DRADEREX_BiosWIN.ChrtYear)
                   Ui.Click(Forms.DRADEREX_DblYrlyBios, "DRADEREX_DblYrlyOKbTN")
                   Ui.Click(Forms.DRADEREX_PickBios, "DblDlyBiosBtn")
                   Dim twoPeople = Forms.DRADEREX_DblDlyBios.DRADEREX_DblDlyBioPicWIN
                   Assert.Equal(Drawing(twoPeople), Drawing(twoPeople))
               End Sub)
    End Sub

    ''' <summary>
    ''' A new start date redraws the chart from that date's year. 5/5/2030 leaves ChrtYear at 2034,
    ''' and 7/7/2040 gives DYYear1 2037, three before the start year, with ChrtYear seven on at
    ''' 2044. On the double daily chart, 3/1/2025 becomes the shown date, and IntrpDate1 is 80 days
    ''' on: 30 days of March, 30 of April and 20 of May give 5/20/2025.
    ''' </summary>
    <Fact>
    Public Sub NewDateOnTheYearlyAndDoubleDailyChartsRedrawsThemFromTheNewDate()
        Ui.Run(Sub()
                   Flows.PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglYrlyBiosBtn")
                   Ui.Click(Forms.DRADEREX_SnglYrlyBios, "DRADEREX_SYrBioOthrDateBtn")
                   Flows.ChooseStartDate(#5/5/2030#)
                   Ui.Paint(Forms.DRADEREX_SnglYrlyBios)
                   Assert.Equal(2034, DRADEREX_BiosWIN.ChrtYear)
                   Ui.Click(Forms.DRADEREX_SnglYrlyBios, "DRADEREX_SnglYrlyOK")
                   Ui.Click(Forms.DRADEREX_PickBios, "DblYrlyBiosBtn")
                   Flows.PickPublicFigure("CLARENCE THOMAS,  DOB:    6/23/1948")
                   Ui.Click(Forms.DRADEREX_DblYrlyBios, "DRADEREX_DYBioOthrDateBtn")
                   Flows.ChooseStartDate(#7/7/2040#)
                   Ui.Paint(Forms.DRADEREX_DblYrlyBios)
                   Assert.Equal({2037, 2044}, {Forms.DRADEREX_DblYrlyBios.DYYear1, DRADEREX_BiosWIN.ChrtYear})
                   Ui.Click(Forms.DRADEREX_DblYrlyBios, "DRADEREX_DblYrlyOKbTN")
                   Ui.Click(Forms.DRADEREX_PickBios, "DblDlyBiosBtn")
                   Ui.Click(Forms.DRADEREX_DblDlyBios, "DRADEREX_DDBioOthrDateBtn")
                   Flows.ChooseStartDate(#3/1/2025#)
                   Ui.Paint(Forms.DRADEREX_DblDlyBios)
                   Assert.Equal(#3/1/2025#, CDate(Forms.DRADEREX_DblDlyBios.DDBiosIntrpDate.Text))
                   Assert.Equal(#5/20/2025#, DRADEREX_BiosWIN.IntrpDate1)
               End Sub)
    End Sub
End Class
