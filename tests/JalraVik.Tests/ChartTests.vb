Imports JalraVik.My

''' <summary>Jobs 7 and 10 to 16: public figures, the chart picker, the four charts and the pass-through.</summary>
Public Class ChartTests

    ''' <summary>Main window File names, then a name from the public figures list.</summary>
    Private Shared Sub PickPublicFigure(line As String)
        Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_FileNmesBtn")
        Dim list = Forms.BiosPublicFiguresList
        Ui.Part(Of ComboBox)(list, "CelebNamesDropList").SelectedItem = line
        Ui.Click(list, "CelebChoiceBtn")
    End Sub

    ''' <summary>CHRIS ROCK from the public figures, then the start date 1/25/2024: the chart picker.</summary>
    Private Shared Sub PickChrisRock()
        Ui.PassTheLicence()
        PickPublicFigure("CHRIS ROCK,  DOB:    2/7/1965")
        Dim startDate = Forms.DRADEREX_BiosIntrpDateFrm
        startDate.DRADEREXBiosIntrpStartDate.Value = #1/25/2024#
        Ui.Click(startDate, "DRADEREX_BiosIntrpDateOK_Bttn")
    End Sub

    ''' <summary>A double chart from the picker: it asks for person two first, CLARENCE THOMAS.</summary>
    Private Shared Sub PickDoubleChart(button As String)
        PickChrisRock()
        Ui.Click(Forms.DRADEREX_PickBios, button)
        PickPublicFigure("CLARENCE THOMAS,  DOB:    6/23/1948")
    End Sub

    <Fact>
    Public Sub SingleDailyForwardShowsTheNextEightyDaysAndBackTheEightyBefore()
        Ui.Run(Sub()
                   PickChrisRock()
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

    <Fact>
    Public Sub SingleYearlyFillsItsWindowAndMovesBySevenYears()
        Ui.Run(Sub()
                   PickChrisRock()
                   Ui.Click(Forms.DRADEREX_PickBios, "SnglYrlyBiosBtn")
                   Dim chart = Forms.DRADEREX_SnglYrlyBios
                   Assert.Equal(2021, chart.SYChrtYear)
                   Assert.Equal(chart.ClientSize, chart.DRADEREX_SnglYrlyBiosPicWIN.Size)
                   Ui.Paint(chart)
                   Ui.Click(chart, "FrwrdBtnSnglYr")
                   Assert.Equal(2028, Forms.DRADEREX_SnglYrlyBios.SYChrtYear)
                   Ui.Paint(Forms.DRADEREX_SnglYrlyBios)
                   Ui.Click(Forms.DRADEREX_SnglYrlyBios, "BackBtnSnglYr")
                   Assert.Equal(2021, Forms.DRADEREX_SnglYrlyBios.SYChrtYear)
               End Sub)
    End Sub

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
End Class
