Imports JalraVik.My

''' <summary>The steps a user takes through the program's windows, which several tests begin with.</summary>
Friend Module Flows

    ''' <summary>
    ''' Login OK and licence Accept, as a user gives them. The demo end check then closes the main
    ''' window and the login; what the program does next starts from the state they leave.
    ''' </summary>
    Sub PassTheLicence()
        Forms.DRADEREX_BiosLogin.Show()
        Ui.Click(Forms.DRADEREX_BiosLogin, "DRADEREX_LogInOKBtn")
        Ui.Click(Forms.DRADEREX_BiosLicense, "DRADEREX_BiosWINLicenseAcceptBtn")
        Ui.Messages.Clear()
    End Sub

    ''' <summary>The main window's Enter name, then OK on the birth data entry for person one.</summary>
    Sub EnterPersonOne(name As String, born As Date)
        Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
        Dim entry = Forms.DRADEREX_BiosDataEntr
        entry.DRADEREX_BiosUserNmeInput1.Text = name
        entry.BiosDOBPicker1.Value = born
        Ui.Click(entry, "DRADEREX_BiosDataOK")
    End Sub

    ''' <summary>OK on the start date window with the given date.</summary>
    Sub ChooseStartDate(day As Date)
        Dim startDate = Forms.DRADEREX_BiosIntrpDateFrm
        startDate.DRADEREXBiosIntrpStartDate.Value = day
        Ui.Click(startDate, "DRADEREX_BiosIntrpDateOK_Bttn")
    End Sub

    ''' <summary>The main window's Enter name, then OK on the birth data entry for person two.</summary>
    Sub EnterPersonTwo(name As String, born As Date)
        Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
        Dim entry = Forms.DRADEREX_BiosNameEnter2
        entry.DRADEREX_BiosNme2Input.Text = name
        entry.BiosDOBPckr2.Value = born
        Ui.Click(entry, "DRADEREX_BiosDataEntr2OK")
    End Sub

    ''' <summary>ALICE born 6/15/1990, from the start date 3/10/2020: the chart picker.</summary>
    Sub EnterAlice()
        PassTheLicence()
        EnterPersonOne("ALICE", #6/15/1990#)
        ChooseStartDate(#3/10/2020#)
    End Sub

    ''' <summary>ALICE as above, then BOB born 1/2/1985: the chart picker.</summary>
    Sub EnterAliceAndBob()
        EnterAlice()
        EnterPersonTwo("BOB", #1/2/1985#)
    End Sub

    ''' <summary>The main window's File names, then a name from the public figures list.</summary>
    Sub PickPublicFigure(line As String)
        Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_FileNmesBtn")
        Dim list = Forms.BiosPublicFiguresList
        Ui.Part(Of ComboBox)(list, "CelebNamesDropList").SelectedItem = line
        Ui.Click(list, "CelebChoiceBtn")
    End Sub

    ''' <summary>CHRIS ROCK from the public figures, from the start date 1/25/2024: the chart picker.</summary>
    Sub PickChrisRock()
        PassTheLicence()
        PickPublicFigure("CHRIS ROCK,  DOB:    2/7/1965")
        ChooseStartDate(#1/25/2024#)
    End Sub
End Module
