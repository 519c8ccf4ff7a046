''' <summary>
''' Fills a list of names from a text data file when the form loads, then copies the chosen entry's
''' name and trailing birth date into shared fields on DRADEREX_BiosWIN. On load, either every line
''' or only lines containing the search name are added, and a line count kept on DRADEREX_BiosWIN
''' limits how many lines are read. On OK, flags on DRADEREX_BiosWIN decide whether the pick fills
''' the first or the second person. The form then shows DRADEREX_PickBios and closes.
''' </summary>
Public Class DRADEREX_BiosSelectFileName

    Public UserBrthDateB As DateTime
    Public UserBrthDateB2 As DateTime
    Public UserIndex As Integer
    Public SrchNmeFile As String
    Public WriteBiosSrchNameFileString As String

    ''' <summary>
    ''' Load calls this after the list is filled, but it has no body, so the call does nothing.
    ''' </summary>
    Public Sub DRADEREX_BiosSelectFileName_Main()


    End Sub

    Public Sub BiosBName_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiosBName_OK.Click

        ' With no name chosen there is no date to read, so the list stays open for a choice.
        If BiosNamesList.Text.Length < 10 Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.OK

        ' With FrstBioYN at 0 the pick fills the first person. At 1 it fills the second only when
        ' BiosData2 and SecndBioYN are both 0. Otherwise nothing is stored, yet the form still
        ' goes on to DRADEREX_PickBios below.
        Select Case DRADEREX_BiosWIN.FrstBioYN
            Case 0
                DRADEREX_BiosWIN.IntrpName1 = BiosNamesList.Text
                ' The last 10 characters of the entry are taken as the birth date, e.g. "Jane
                ' 01/02/1990" gives "01/02/1990", so every entry must end with a 10-character
                ' date. It is read as month first whatever the machine's date order.
                DRADEREX_BiosWIN.BiosDOB1 = Date.Parse(Mid(BiosNamesList.Text, BiosNamesList.Text.Length - 9), Globalization.CultureInfo.InvariantCulture)
                ' This reads BiosDOB1, so it must come after the line above stores it.
                SeparateDateB()
                DRADEREX_BiosDataEntr.CalcDate()
                DRADEREX_BiosWIN.BiosData1 = 1
                DRADEREX_BiosWIN.FrstBioYN = 1 'Reset to allow only one line of biorhythm data per screen
                DRADEREX_BiosWIN.LIVEDAYS = 0 'Initialize for each Bios Data entry
                Select Case DRADEREX_BiosWIN.BiosIntrpDateYN
                    Case 0
                        DRADEREX_BiosIntrpDateFrm.ShowWhichBios()
                    Case 1
                        DRADEREX_BiosIntrpDateFrm.Show()
                End Select
            Case 1
                Select Case DRADEREX_BiosWIN.BiosData2
                    Case 0
                        Select Case DRADEREX_BiosWIN.SecndBioYN
                            Case 0
                                DRADEREX_BiosWIN.IntrpName2 = BiosNamesList.Text
                                ' The same trailing 10-character date rule as for the first person
                                ' applies here.
                                DRADEREX_BiosWIN.BiosDOB2 = Date.Parse(Mid(BiosNamesList.Text, BiosNamesList.Text.Length - 9), Globalization.CultureInfo.InvariantCulture)
                                DRADEREX_BiosWIN.LIVEDAYS2 = 0 'Initialize for each Bios Data entry
                                DRADEREX_BiosNameEnter2.GETLIVEDAYS2()
                                SeparateDateB2()
                                DRADEREX_BiosWIN.BiosData2 = 1
                                DRADEREX_BiosWIN.SecndBioYN = 1
                                DRADEREX_BiosNameEnter2.WhchDblChrt()
                        End Select
                End Select
        End Select
        ' This runs on every path through OK, even when no branch above stored anything.
        DRADEREX_BiosWIN.BiosFrwrdYN = 1
        DRADEREX_PickBios.Show()
        Me.Close()

    End Sub

    Private Sub BiosBData_QUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BiosBData_QUIT.Click
        ' Quit stores nothing and goes back to DRADEREX_BiosWIN instead of DRADEREX_PickBios.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        DRADEREX_BiosWIN.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' This splits BiosDOB1 into separate month, day and year fields on DRADEREX_BiosWIN.
    ''' </summary>
    Public Sub SeparateDateB()

        DRADEREX_BiosWIN.MONTH1 = DRADEREX_BiosWIN.BiosDOB1.Month
        DRADEREX_BiosWIN.DAY1 = DRADEREX_BiosWIN.BiosDOB1.Day
        DRADEREX_BiosWIN.YEAR1 = DRADEREX_BiosWIN.BiosDOB1.Year

    End Sub

    Public Sub SeparateDateB2()

        DRADEREX_BiosWIN.MONTH2 = DRADEREX_BiosWIN.BiosDOB2.Month
        DRADEREX_BiosWIN.DAY2 = DRADEREX_BiosWIN.BiosDOB2.Day
        DRADEREX_BiosWIN.YEAR2 = DRADEREX_BiosWIN.BiosDOB2.Year
        ' The parts are joined without zero padding, e.g. 2 January 1990 shows as "1/2/1990".
        DRADEREX_DblDlyBios.DRADEREX_DBLDLYBiosDOB2.Text = DRADEREX_BiosWIN.MONTH2.ToString & "/" & DRADEREX_BiosWIN.DAY2.ToString & "/" & DRADEREX_BiosWIN.YEAR2.ToString

    End Sub

    Public Sub ReadAstroMSBiosDatFile() 'PROCESSES BIOS NAMES LIST
        ' The file name has no folder, so it is looked up in the current working directory.
        Using AstroMSBiosDataFile As New System.IO.StreamReader _
            ("DRADEREX_CelebBiosDataFile.txt")
        Select Case DRADEREX_BiosWIN.ViewAllNames
            Case 0 'Display only Birth Names matching search name.
                ' ReadBiosData is the number of lines to scan. At 0 the loop never runs and
                ' nothing is listed, though this first line is still read.
                SrchNmeFile = AstroMSBiosDataFile.ReadLine.ToString
                Do Until DRADEREX_BiosWIN.ReadBiosData = 0
                    ' InStr gives the 1-based position of the search name, or 0 when it is absent,
                    ' and any nonzero value counts as a match. With the default binary compare
                    ' this is case-sensitive, e.g. "Jan" matches "Jane 01/02/1990" but "jan" does
                    ' not.
                    If InStr(SrchNmeFile, DRADEREX_BiosWIN.DRADEREX_BiosSrchNme) Then
                        BiosNamesList.Items.Add(SrchNmeFile)
                    End If
                    ' The count drops for every line read, matched or not, so it caps the lines
                    ' scanned and ends at 0.
                    DRADEREX_BiosWIN.ReadBiosData = DRADEREX_BiosWIN.ReadBiosData - 1
                    SrchNmeFile = AstroMSBiosDataFile.ReadLine.ToString
                Loop
            Case 1 'Display ALL Birth Names.
                SrchNmeFile = AstroMSBiosDataFile.ReadLine.ToString
                Do Until DRADEREX_BiosWIN.ReadBiosData = 0
                    BiosNamesList.Items.Add(SrchNmeFile)
                    ' After the loop, SrchNmeFile holds the line after the last one listed, which
                    ' is the value the Load message shows.
                    SrchNmeFile = AstroMSBiosDataFile.ReadLine.ToString
                    DRADEREX_BiosWIN.ReadBiosData = DRADEREX_BiosWIN.ReadBiosData - 1
                Loop
        End Select
        AstroMSBiosDataFile.Close()
        End Using
    End Sub

    Private Sub DRADEREX_BiosSelectFileName_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call ReadAstroMSBiosDatFile()
        ' The message box shows the search name and the last line read, and the code waits until
        ' it is dismissed.
        MessageBox.Show("DRADEREX_BiosSSelectName.Load --- DRADEREX_BiosWIN.DRADEREX_BiosSrchNme = " & DRADEREX_BiosWIN.DRADEREX_BiosSrchNme & " --- AstroMSBiosDataFile.ReadLine() = " & SrchNmeFile)
        DRADEREX_BiosWIN.Bios2Type = 8 'Flag indicating the list was filled by the SelectFileName form.
        DRADEREX_BiosSelectFileName_Main()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub IntrpDatePicker1B_ValueChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub UserBrthDatesB_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Changing the selection does nothing here; the choice is only read when OK is clicked.
    ''' </summary>
    Private Sub BiosNamesList_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BiosNamesList.SelectedIndexChanged

    End Sub

    Private Sub EntrBrth1_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ClientNameLabel_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Sub DRADEREX_BiosDataListView_SelectedIndexChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub DRADEREXBiosDataEntrBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    End Class
