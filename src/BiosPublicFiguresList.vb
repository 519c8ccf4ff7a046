''' <summary>
''' Lets the user pick a public figure from a drop-down whose entries end in a birth date, and
''' stores that name and date on DRADEREX_BiosWIN as the first or second bios subject. The choice
''' handler uses FrstBioYN to pick the slot, then sets the slot's flags so the next pick goes to the
''' other one. SeparateDateB and SeparateDateB2 split the stored date into month, day and year
''' fields. Both buttons close the list: a choice opens DRADEREX_PickBios, and cancel reopens
''' DRADEREX_BiosWIN.
''' </summary>
Public Class BiosPublicFiguresList


    Public Sub CelebChoiceBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CelebChoiceBtn.Click
        ' With no name chosen there is no date to read, so the list stays open for a choice.
        If CelebNamesDropList.Text.Length < 10 Then Exit Sub
        DialogResult = DialogResult.OK


        ' FrstBioYN 0 means the first slot is still empty; setting it to 1 below sends every later
        ' pick to the second slot.
        Select Case DRADEREX_BiosWIN.FrstBioYN
            Case 0
                DRADEREX_BiosWIN.IntrpName1 = CelebNamesDropList.Text
                ' Mid is 1-based, so starting at Length-9 keeps the last ten characters, e.g. "
                ' 12/2/1983". Every list item must end in its M/D/YYYY date, which is read as
                ' month first whatever the machine's date order.
                DRADEREX_BiosWIN.BiosDOB1 = Date.Parse(Mid(CelebNamesDropList.Text,
                                             CelebNamesDropList.Text.Length - 9), Globalization.CultureInfo.InvariantCulture)
                ' BiosDOB1 must be parsed before this call, since MONTH1, DAY1 and YEAR1 are read
                ' from it.
                SeparateDateB()
                DRADEREX_BiosDataEntr.CalcDate()
                DRADEREX_BiosWIN.BiosData1 = 1
                DRADEREX_BiosWIN.FrstBioYN = 1
                DRADEREX_BiosWIN.LIVEDAYS = 0
                ' A value of 0 calls ShowWhichBios and 1 calls Show; any other value opens
                ' neither.
                Select Case DRADEREX_BiosWIN.BiosIntrpDateYN

                    Case 0 '1st bios
                        DRADEREX_BiosIntrpDateFrm.ShowWhichBios()

                    Case 1
                        DRADEREX_BiosIntrpDateFrm.Show()

                End Select

            Case 1
                ' The second slot is filled only while BiosData2 and SecndBioYN are both 0, so an
                ' already filled slot is never overwritten.
                Select Case DRADEREX_BiosWIN.BiosData2
                    Case 0
                        Select Case DRADEREX_BiosWIN.SecndBioYN
                            Case 0
                                DRADEREX_BiosWIN.IntrpName2 = CelebNamesDropList.Text
                                DRADEREX_BiosWIN.BiosDOB2 = Date.Parse(Mid(CelebNamesDropList.Text,
                                                             CelebNamesDropList.Text.Length - 9), Globalization.CultureInfo.InvariantCulture)

                                ' LIVEDAYS2 is cleared after BiosDOB2 is set and before
                                ' GETLIVEDAYS2 is called.
                                DRADEREX_BiosWIN.LIVEDAYS2 = 0
                                DRADEREX_BiosNameEnter2.GETLIVEDAYS2()
                                SeparateDateB2()
                                DRADEREX_BiosWIN.BiosData2 = 1
                                DRADEREX_BiosWIN.SecndBioYN = 1
                                DRADEREX_BiosNameEnter2.WhchDblChrt()
                        End Select
                End Select

        End Select


        ' This runs for every accepted pick, even when no slot was filled.
        DRADEREX_BiosWIN.BiosFrwrdYN = 1
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub


    Private Sub CelebNamesCancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CelebNamesCancelBtn.Click
        ' Cancelling leaves every stored name, date and flag as it was.
        DialogResult = DialogResult.Cancel
        DRADEREX_BiosWIN.Show()
        Me.Close()
    End Sub

    Public Sub SeparateDateB()
        'SEPARATE DATE MMDDYYYY
        DRADEREX_BiosWIN.MONTH1 = DRADEREX_BiosWIN.BiosDOB1.Month
        DRADEREX_BiosWIN.DAY1 = DRADEREX_BiosWIN.BiosDOB1.Day
        DRADEREX_BiosWIN.YEAR1 = DRADEREX_BiosWIN.BiosDOB1.Year
    End Sub
    Public Sub SeparateDateB2()
        'SEPARATE DATE MMDDYYYY
        DRADEREX_BiosWIN.MONTH2 = DRADEREX_BiosWIN.BiosDOB2.Month
        DRADEREX_BiosWIN.DAY2 = DRADEREX_BiosWIN.BiosDOB2.Day
        DRADEREX_BiosWIN.YEAR2 = DRADEREX_BiosWIN.BiosDOB2.Year
        ' No zero padding is added, so 5 January 2000 shows as "1/5/2000".
        DRADEREX_DblDlyBios.DRADEREX_DBLDLYBiosDOB2.Text = DRADEREX_BiosWIN.MONTH2.ToString + "/" + DRADEREX_BiosWIN.DAY2.ToString + "/" + DRADEREX_BiosWIN.YEAR2.ToString
    End Sub

    Private Sub BiosPublicFiguresList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
