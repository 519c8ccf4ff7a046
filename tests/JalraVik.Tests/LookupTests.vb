Imports JalraVik.My

''' <summary>Jobs 4 and 8: the main window's count of the celebrity data file and the name lookup.</summary>
Public Class LookupTests

    ''' <summary>The names the lookup list shows.</summary>
    Private Shared Function Listed() As List(Of String)
        ' Cast(Of String) throws if any item is not a string. The result is a new list, so later
        ' changes to the list box do not reach it.
        Return Forms.DRADEREX_BiosSelectFileName.BiosNamesList.Items.Cast(Of String).ToList()
    End Function

    ''' <summary>The lookup window's View all names.</summary>
    Private Shared Sub ViewAll()
        ' The lookup window is shown before View all is clicked. The names then land in the
        ' select-file window's list, which Listed reads.
        Forms.ChooseNmeLookup.Show()
        Ui.Click(Forms.ChooseNmeLookup, "ViewAllNmesBtn")
    End Sub

    ''' <summary>The lookup window's View all names, then OK on the given name.</summary>
    Private Shared Sub ViewAllAndPick(line As String)
        ' The line is selected by value, so it must match the list's text exactly, spacing
        ' included.
        ViewAll()
        Dim pick = Forms.DRADEREX_BiosSelectFileName
        pick.BiosNamesList.SelectedItem = line
        Ui.Click(pick, "BiosBName_OK")
    End Sub

    ''' <summary>
    ''' Passing the licence alone makes the main window count 92 names in the celebrity file and set
    ''' BiosData1 to 1. Showing the lookup then records only the count message.
    ''' </summary>
    <Fact>
    Public Sub MainWindowCountsTheDataFileAndTheLookupSaysSo()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Assert.Equal(92, DRADEREX_BiosWIN.ReadBiosData)
                   Assert.Equal(1, DRADEREX_BiosWIN.BiosData1)
                   Forms.ChooseNmeLookup.Show()
                   Assert.Equal({" There are 92 Celebrity names you can examine."}, Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>
    ''' The first 92 lines of the data file, read from the working folder, must hold the same names
    ''' as the list with order ignored. Both sides are sorted ordinally, so the culture cannot
    ''' change the order. View all also leaves the lookup window hidden.
    ''' </summary>
    <Fact>
    Public Sub ViewAllNamesListsEveryNameOfTheFile()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   ViewAll()
                   Dim names = IO.File.ReadAllLines("DRADEREX_CelebBiosDataFile.txt").Take(92)
                   Assert.Equal(names.OrderBy(Function(n) n, StringComparer.Ordinal), Listed().OrderBy(Function(n) n, StringComparer.Ordinal))
                   Assert.False(Forms.ChooseNmeLookup.Visible)
               End Sub)
    End Sub

    ''' <summary>
    ''' Searching for JAMES must list exactly six names, each holding JAMES. This Assert.Contains on
    ''' strings is case-sensitive.
    ''' </summary>
    <Fact>
    Public Sub LookupNameListsOnlyTheNamesHoldingIt()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   Forms.ChooseNmeLookup.Show()
                   Ui.Click(Forms.ChooseNmeLookup, "EntrLookupNmeBtn")
                   Dim search = Forms.DRADEREX_BiosSearchNmeEntr
                   Ui.Part(Of TextBox)(search, "DRADEREX_BiosSrchNmeInput").Text = "JAMES"
                   Ui.Click(search, "DRADEREX_BiosSrchNmeGO")
                   Assert.Equal(6, Listed().Count)
                   Assert.All(Listed(), Sub(name) Assert.Contains("JAMES", name))
               End Sub)
    End Sub

    ''' <summary>
    ''' OK with nothing selected keeps the select-file window as the only one shown. Under en-GB,
    ''' the chosen line's 2/7/1965 must still become 7 February.
    ''' </summary>
    <Fact>
    Public Sub OkWaitsForAChoiceAndReadsTheDateMonthFirst()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   ViewAll()
                   Ui.Click(Forms.DRADEREX_BiosSelectFileName, "BiosBName_OK")
                   Assert.Equal({"DRADEREX_BiosSelectFileName"}, Ui.Shown())
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                   Forms.DRADEREX_BiosSelectFileName.BiosNamesList.SelectedItem = "CHRIS ROCK,  DOB:    2/7/1965"
                   Ui.Click(Forms.DRADEREX_BiosSelectFileName, "BiosBName_OK")
                   Assert.Equal(#2/7/1965#, DRADEREX_BiosWIN.BiosDOB1)
               End Sub)
    End Sub

    ''' <summary>
    ''' The first pick becomes person one. After the start date, the main window is shown again so
    ''' that the second pick becomes person two. That count includes the birth day: from 6/23/1948
    ''' to 1/25/2024 is 75 × 365 + 18 leap days + 216 = 27609, stored as 27610. The double daily
    ''' chart's second birth date label already shows 6/23/1948.
    ''' </summary>
    <Fact>
    Public Sub OkOnListedNamesStoresPersonOneThenPersonTwo()
        Ui.Run(Sub()
                   Flows.PassTheLicence()
                   ViewAllAndPick("CHRIS ROCK,  DOB:    2/7/1965")
                   Assert.Equal("CHRIS ROCK,  DOB:    2/7/1965", DRADEREX_BiosWIN.IntrpName1)
                   Assert.Equal(#2/7/1965#, DRADEREX_BiosWIN.BiosDOB1)
                   Assert.Equal({2, 7, 1965}, {DRADEREX_BiosWIN.MONTH1, DRADEREX_BiosWIN.DAY1, DRADEREX_BiosWIN.YEAR1})
                   Flows.ChooseStartDate(#1/25/2024#)
                   Forms.DRADEREX_BiosWIN.Show()
                   ViewAllAndPick("CLARENCE THOMAS,  DOB:    6/23/1948")
                   Assert.Equal("CLARENCE THOMAS,  DOB:    6/23/1948", DRADEREX_BiosWIN.IntrpName2)
                   Assert.Equal(27610, DRADEREX_BiosWIN.LIVEDAYS2)
                   Assert.Equal("6/23/1948", Forms.DRADEREX_DblDlyBios.DRADEREX_DBLDLYBiosDOB2.Text)
                   Assert.Equal({"DRADEREX_PickBios"}, Ui.Shown())
               End Sub)
    End Sub
End Class
