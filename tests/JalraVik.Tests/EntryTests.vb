Imports JalraVik.My

''' <summary>Jobs 4, 5, 6 and 9: the main window, the birth data entries and the start date.</summary>
Public Class EntryTests

    ''' <summary>
    ''' After person one's OK, only the start-date window is shown. When the main window is shown
    ''' again, its prompt asks for name two, and New name makes the person-two entry visible.
    ''' </summary>
    <Fact>
    Public Sub TypedBirthDataOpensTheStartDateWindowAndThenAsksForNameTwo()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Flows.EnterPersonOne("ALICE", #6/15/1990#)
                   Assert.Equal("ALICE", DRADEREX_BiosWIN.IntrpName1)
                   Assert.Equal(#6/15/1990#, DRADEREX_BiosWIN.BiosDOB1)
                   Assert.Equal({"DRADEREX_BiosIntrpDateFrm"}, Ui.Shown())
                   Dim main = Forms.DRADEREX_BiosWIN
                   main.Show()
                   Assert.Equal("Enter name two:", main.BiosNameFrom.Text)
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
                   Assert.True(Forms.DRADEREX_BiosNameEnter2.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Before any name is held the prompt asks for name one. With ALICE and BOB held, New name
    ''' opens no entry, and the picker stays the only window.
    ''' </summary>
    <Fact>
    Public Sub MainWindowAsksForNameOneAndOpensNoEntryOnceTwoNamesAreHeld()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Dim main = Forms.DRADEREX_BiosWIN
                   main.Show()
                   Assert.Equal("Enter name one:", main.BiosNameFrom.Text)
                   Flows.EnterAliceAndBob()
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' About records exactly one message with the given opening. The main window's cancel then
    ''' returns to the login alone.
    ''' </summary>
    <Fact>
    Public Sub MainWindowAboutShowsItsMessageAndCancelReturnsToTheLogin()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_BiosAbout")
                   Assert.StartsWith("    This DRADEREX_BiorhythmsProPC computer program", Ui.Messages.Single())
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_BiosStartCancel")
                   Assert.Equal({"DRADEREX_BiosLogin"}, Ui.Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' LIVEDAYS is the plain day count from 6/15/1990 to 3/10/2020. Twenty-nine years of 365 days
    ''' plus 7 leap days make 10592, and the 269 days after 6/15/2019 bring it to 10861.
    ''' </summary>
    <Fact>
    Public Sub StartDateOkCountsTheDaysLivedAndOpensThePicker()
        Ui.Run(Sub()
                   Flows.EnterAlice()
                   Assert.Equal(10861, DRADEREX_BiosWIN.LIVEDAYS)
                   Assert.Equal(#3/10/2020#, DRADEREX_BiosWIN.IntrpDate1)
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' Person two's count includes the birth day. From 1/2/1985 to 3/10/2020 is 35 × 365 + 8 leap
    ''' days + 68 = 12851 days, stored as 12852. Showing the person-one entry again with two names
    ''' held records a refusal as the first message.
    ''' </summary>
    <Fact>
    Public Sub PersonTwoCountsTheBirthDayAsDayOneThenTheEntryRefusesMoreNames()
        Ui.Run(Sub()
                   Flows.EnterAliceAndBob()
                   Assert.Equal("BOB", DRADEREX_BiosWIN.IntrpName2)
                   Assert.Equal(12852, DRADEREX_BiosWIN.LIVEDAYS2)
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
                   Forms.DRADEREX_BiosDataEntr.Show()
                   Assert.StartsWith(" You are not allowed to enter any more names", Ui.Messages(0))
               End Sub)
    End Sub

    ''' <summary>
    ''' Cancel on the person-two entry returns to the picker alone and leaves SecndBioYN at 0.
    ''' </summary>
    <Fact>
    Public Sub PersonTwoCancelReturnsToThePickerWithNoSecondName()
        Ui.Run(Sub()
                   Flows.EnterAlice()
                   Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
                   Ui.Click(Forms.DRADEREX_BiosNameEnter2, "DRADEREX_BiosDataEntr2Cancel")
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
                   Assert.Equal(0, DRADEREX_BiosWIN.SecndBioYN)
               End Sub)
    End Sub
End Class
