''' <summary>
''' A dialog for choosing which of the two names on DRADEREX_BiosWIN to clear, or for swapping them.
''' On load, each replace button shows the name in its slot. A replace click empties that slot's
''' name, flags and day count, then reopens DRADEREX_BiosWIN. The switch button exchanges the names
''' and birth dates and then opens DRADEREX_PickBios. Every click handler ends by closing this form.
''' </summary>
Public Class DRADEREX_BiosWhichNmes
    Public Bios2TypeTmp As Integer
    ''' <summary>
    ''' These fields hold slot 1's name and birth date during a swap, so those values are not lost
    ''' when slot 2 is copied over them.
    ''' </summary>
    Public IntrpNmeTmp As String
    Public DRADEREX_BiosDOBTmp As DateTime

    Private Sub DRADEREX_BiosReplace1Btn_Click(sender As Object, e As EventArgs) Handles DRADEREX_BiosReplace1Btn.Click
        DRADEREX_BiosWIN.FrstBioYN = 0
        DRADEREX_BiosWIN.IntrpName1 = ""
        DRADEREX_BiosReplace1Btn.Text = ""
        DRADEREX_BiosWIN.BiosIntrpDateYN = 0
        DRADEREX_BiosWIN.LIVEDAYS = 0
        DRADEREX_BiosWIN.Show()
        Me.Close()

    End Sub

    Private Sub DRADEREX_BiosReplace2Btn_Click(sender As Object, e As EventArgs) Handles DRADEREX_BiosReplace2Btn.Click
        DRADEREX_BiosWIN.BiosData2 = 0
        DRADEREX_BiosWIN.SecndBioYN = 0
        DRADEREX_BiosWIN.IntrpName2 = ""
        DRADEREX_BiosReplace2Btn.Text = ""
        DRADEREX_BiosWIN.BiosIntrpDateYN = 0
        DRADEREX_BiosWIN.LIVEDAYS2 = 0

        ' Both values are set to 0 just above, so this nested Select always reaches Show and
        ' Close.
        Select Case DRADEREX_BiosWIN.BiosData2
            Case 0
                Select Case DRADEREX_BiosWIN.SecndBioYN
                    Case 0
                        DRADEREX_BiosWIN.Show()
                        Me.Close()
                End Select
        End Select
    End Sub

    Private Sub NamesSwitchr_Click(sender As Object, e As EventArgs) Handles NamesSwitchr.Click
        IntrpNmeTmp = DRADEREX_BiosWIN.IntrpName1
        DRADEREX_BiosDOBTmp = DRADEREX_BiosWIN.BiosDOB1

        DRADEREX_BiosWIN.IntrpName1 = DRADEREX_BiosWIN.IntrpName2
        DRADEREX_BiosWIN.BiosDOB1 = DRADEREX_BiosWIN.BiosDOB2

        DRADEREX_BiosWIN.IntrpName2 = IntrpNmeTmp
        DRADEREX_BiosWIN.BiosDOB2 = DRADEREX_BiosDOBTmp
        ' The yearly charts read the month, day and year parts, so they follow their birth dates.
        BiosPublicFiguresList.SeparateDateB()
        BiosPublicFiguresList.SeparateDateB2()
        ' Both day counts are reset after a swap, the same way each replace handler resets its own
        ' count.
        DRADEREX_BiosWIN.LIVEDAYS = 0
        DRADEREX_BiosWIN.LIVEDAYS2 = 0
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub

    Private Sub DRADEREX_BiosWhichNmesOKBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_BiosWhichNmesOKBtn.Click
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub

    Private Sub DRADEREX_BiosWhichNmesCnclBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_BiosWhichNmesCnclBtn.Click

        DRADEREX_BiosIntrpDateFrm.ShowWhichBios()
        Me.Close()

    End Sub
    Private Sub DRADEREX_BiosWhichNmes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The date form is told to close its view before the button captions are filled.
        DRADEREX_BiosIntrpDateFrm.CloseWhichBios()
        DRADEREX_BiosReplace1Btn.Text = DRADEREX_BiosWIN.IntrpName1
        DRADEREX_BiosReplace2Btn.Text = DRADEREX_BiosWIN.IntrpName2
    End Sub
End Class
