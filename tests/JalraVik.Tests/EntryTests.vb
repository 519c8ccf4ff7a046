Imports JalraVik.My

''' <summary>Jobs 4, 5, 6 and 9: the main window, the birth data entries and the start date.</summary>
Public Class EntryTests

    ''' <summary>The main window's Enter name, then ALICE born 6/15/1990 on the birth data entry.</summary>
    Private Shared Sub EnterAlice()
        Ui.Click(Forms.DRADEREX_BiosWIN, "DRADEREX_NewNmeBtn")
        Dim entry = Forms.DRADEREX_BiosDataEntr
        Assert.True(entry.Visible)
        entry.DRADEREX_BiosUserNmeInput1.Text = "ALICE"
        entry.BiosDOBPicker1.Value = #6/15/1990#
        Ui.Click(entry, "DRADEREX_BiosDataOK")
    End Sub

    <Fact>
    Public Sub TypedBirthDataOpensTheStartDateWindowAndThenAsksForNameTwo()
        Ui.Run(Sub()
                   Ui.PassTheLicence()
                   EnterAlice()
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
End Class
