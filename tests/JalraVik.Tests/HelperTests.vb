Imports JalraVik.My

''' <summary>Jobs 17 to 20: the windows nothing opens, saving birth data and the helpers the jobs rest on.</summary>
Public Class HelperTests
    ''' <summary>
    ''' Both files sit at fixed absolute paths, so the tests that use them delete them around each
    ''' run, keeping one run's file from affecting another.
    ''' </summary>
    Private Const SavedBirthData = "C:\Health\DRADEREX_Biorhythms\DRADEREX_BiosForPC\AstroMSBiosDataFile.Txt"
    Private Const ComputerIdFile = "C:\Health\DRADEREX_Biorhythms\DRADEREX_BiosForPC\ComputerID.txt"

    ''' <summary>
    ''' Close disposes the about window rather than hiding it. Exactly one message, the
    ''' demonstration notice, must then be held.
    ''' </summary>
    <Fact>
    Public Sub AboutWindowShowsItsTextAndCloseReturnsToTheMainWindow()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Dim about = Forms.DRADEREX_AboutBios
                   about.Show()
                   Assert.Contains("Biorhythm charts", Ui.Text(about, "DRADEREX_AboutBiosTxt"))
                   Ui.Click(about, "DRADEREX_AboutBiosClose")
                   Assert.True(about.IsDisposed)
                   Assert.Contains(" The demonstartion use", Ui.Messages.Single())
               End Sub)
    End Sub

    ''' <summary>
    ''' OK must record exactly one message, the fixed text with the typed ALPHA at its end.
    ''' </summary>
    <Fact>
    Public Sub FileNameSearchOkShowsTheTypedText()
        Ui.Run(Sub()
                   Dim search = Forms.DRADEREXDataFileSrch
                   search.Show()
                   search.TextBox1.Text = "ALPHA"
                   Ui.Click(search, "FileSrchOKBtn")
                   Assert.Equal({"DRADEREX_BiosDataEntrB_Main() #0 --- TextBox1.Text = ALPHA"}, Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>
    ''' Deleting first makes the save start from no file. Ui.Reply is set to Yes before saving. The
    ''' first save records the room message and then the saved line, and writes that line as the
    ''' file's only line. With BiosDataFull set to 92, the second save records only the full
    ''' message, and the file keeps its single line.
    ''' </summary>
    <Fact>
    Public Sub SaveBirthDataTellsTheRoomAndAppendsTheLineOrSaysTheFileIsFull()
        IO.File.Delete(SavedBirthData)
        Try
            Ui.Run(Sub()
                       Flows.PassTheLicence()
                       Ui.Reply = DialogResult.Yes
                       DRADEREX_BiosWIN.WriteBiosData = "ALICE,  DOB:    6/15/1990"
                       Forms.DRADEREX_BiosWIN.DRADEREX_SaveBirthData()
                       Assert.Equal({"You have room for 9908 names in your Biorhythms data file.", "ALICE,  DOB:    6/15/1990"}, Ui.Messages)
                       Assert.Equal({"ALICE,  DOB:    6/15/1990"}, IO.File.ReadAllLines(SavedBirthData))
                       Ui.Messages.Clear()
                       DRADEREX_BiosWIN.BiosDataFull = 92
                       Forms.DRADEREX_BiosWIN.DRADEREX_SaveBirthData()
                       Assert.Equal({"Sorry, your Biorhythms data file is full!"}, Ui.Messages)
                       Assert.Single(IO.File.ReadAllLines(SavedBirthData))
                   End Sub)
        Finally
            ' This is in Finally so that a failed assertion still removes the file.
            IO.File.Delete(SavedBirthData)
        End Try
    End Sub

    ''' <summary>
    ''' Age is the start year minus the birth year, one less before the birthday. On 6/14/2020 that
    ''' gives 2020 - 1990 - 1 = 29, and on 6/15/2020 GETAGE gives 30. MONTHA and DAYA are set by
    ''' hand to match each start date.
    ''' </summary>
    <Fact>
    Public Sub CalcDateTakesAYearOffBeforeTheBirthday()
        Ui.Run(Sub()
                   Dim entry = Forms.DRADEREX_BiosDataEntr
                   entry.BiosDOBPicker1.Value = #6/15/1990#
                   entry.SeparateDate()
                   DRADEREX_BiosWIN.MONTHA = 6
                   DRADEREX_BiosWIN.DAYA = 14
                   Forms.DRADEREX_BiosIntrpDateFrm.DRADEREXBiosIntrpStartDate.Value = #6/14/2020#
                   entry.CalcDate()
                   Assert.Equal(29, DRADEREX_BiosDataEntr.NowAge)
                   DRADEREX_BiosWIN.DAYA = 15
                   Forms.DRADEREX_BiosIntrpDateFrm.DRADEREXBiosIntrpStartDate.Value = #6/15/2020#
                   Assert.Equal(30, entry.GETAGE())
               End Sub)
    End Sub

    ''' <summary>
    ''' GETSIGNNME reads MONTH1 and DAY1. 3/20 gives PISCES and 3/21 gives ARIES, so a sign's first
    ''' day belongs to the new sign.
    ''' </summary>
    <Fact>
    Public Sub SignNameChangesOnTheSignsFirstDay()
        Ui.Run(Sub()
                   DRADEREX_BiosWIN.MONTH1 = 3
                   DRADEREX_BiosWIN.DAY1 = 20
                   Assert.Equal("PISCES", Forms.DRADEREX_SnglBios.GETSIGNNME())
                   DRADEREX_BiosWIN.DAY1 = 21
                   Assert.Equal("ARIES", Forms.DRADEREX_SnglBios.GETSIGNNME())
               End Sub)
    End Sub

    ''' <summary>
    ''' With the ID flag at 0, the write leaves the file holding just the computer name and sets the
    ''' flag to 1. Finally deletes the file even if an assertion fails.
    ''' </summary>
    <Fact>
    Public Sub WriteCmputrIDFileWritesTheComputerName()
        Try
            Ui.Run(Sub()
                       DRADEREX_BiosWIN.BiosComputerID = "TESTPC"
                       DRADEREX_BiosWIN.DRADEREXComputerBiosID = 0
                       Forms.DRADEREX_BiosWIN.WriteCmputrIDFile()
                       Assert.Equal({"TESTPC"}, IO.File.ReadAllLines(ComputerIdFile))
                       Assert.Equal(1, DRADEREX_BiosWIN.DRADEREXComputerBiosID)
                   End Sub)
        Finally
            IO.File.Delete(ComputerIdFile)
        End Try
    End Sub
End Class
