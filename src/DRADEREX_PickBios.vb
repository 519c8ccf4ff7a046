Public Class DRADEREX_PickBios


    Public Shared I
    Public Shared COMPCHRT As Integer


    '     ************************************   DRADEREX_PickBios_OK_Cancel   **************************************************
    '  User has 2 options. Pick a chart  or press cancel
    '   

    'OK**************************************
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_PickBiosOK.Click

        Me.DialogResult = DialogResult.OK
        ' OK and Cancel clear the same fields, so both return to the main window with no names
        ' chosen.
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = Nothing
        '=0 -------- BECAUSE WE ARE GOING BACKWORD
        DRADEREX_BiosWIN.FrstBioYN = Nothing
        DRADEREX_BiosWIN.IntrpName1 = ""

        DRADEREX_BiosWIN.SecndBioYN = Nothing    '=0 SETS UP DUAL INT BTNS ON ARPBios
        DRADEREX_BiosWIN.IntrpName2 = ""
        DRADEREX_BiosWIN.Show()
        Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_PickBiosClose.Click

        Me.DialogResult = DialogResult.Cancel

        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = Nothing '=0 -------- BECAUSE WE ARE GOING BACKWORD
        DRADEREX_BiosWIN.FrstBioYN = Nothing
        DRADEREX_BiosWIN.IntrpName1 = ""

        DRADEREX_BiosWIN.SecndBioYN = Nothing    '=0 SETS UP DUAL INT BTNS ON ARPBios
        DRADEREX_BiosWIN.IntrpName2 = ""

        DRADEREX_BiosWIN.Show()
        Close()


    End Sub


    '     ************************************   CHART TYPES   **************************************************
    '                                ************************************   Single1    **************************************************
    '   
    Public Sub SnglDlyBiosBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnglDlyBiosBtn.Click

        ' Bios2Type records the chart kind: 1 is single daily, 2 is double daily, 3 is single
        ' yearly and 4 is double yearly.
        DRADEREX_BiosWIN.Bios2Type = 1
        DRADEREX_SnglBios.Show()
        Close()

    End Sub

    '                                ************************************   Double3    **************************************************
    '   
    Public Sub DblDlyBiosBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DblDlyBiosBtn.Click
        'USER CHOSE THIS KIND OF SCHEDULE CHART
        DRADEREX_BiosWIN.Bios2Type = 2

        Select Case DRADEREX_BiosWIN.IntrpName2
            Case ""
        End Select
        ' A value of 0 returns to the main window and 1 opens the double daily chart. Any other
        ' value only closes this form.
        Select Case DRADEREX_BiosWIN.SecndBioYN
            Case 0
                DRADEREX_BiosWIN.Show()
                Close()
            Case 1
                'ALREADY VISITED this form and have 2 interrupts. ANSWERED = yes YOU WANT TO SEE A SECOND BIOSCHART
                DRADEREX_DblDlyBios.Show()
        End Select
        Me.Close()

    End Sub



    '                                ************************************   Single3    **************************************************
    '   
    Public Sub SnglYrlyBiosChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SnglYrlyBiosBtn.Click

        DRADEREX_BiosWIN.Bios2Type = 3

        DRADEREX_SnglYrlyBios.Show()
        ' This button hides the form rather than closing it, unlike the other chart buttons.
        Me.Hide()

    End Sub


    '                                ************************************   Double4    **************************************************
    '   
    Public Sub DblYrlyBiosChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DblYrlyBiosBtn.Click

        DRADEREX_BiosWIN.Bios2Type = 4


        Select Case DRADEREX_BiosWIN.IntrpName2
            Case ""
        End Select

        ' This branch reads BiosData2, not SecndBioYN. Only 0 or 1 opens another window.
        Select Case DRADEREX_BiosWIN.BiosData2
            Case 0
                DRADEREX_BiosWIN.Show()

            Case 1
                'ALREADY VISITED this form and confirmed that=yes YOU WANT TO SEE A SECOND BIOSCHART
                DRADEREX_DblYrlyBios.Show()

        End Select


        Me.Close()

    End Sub

    Public Sub DRADEREX_BiosNewNmesYN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_BiosNewNmesYN.Click


        DRADEREX_BiosWhichNmes.Show()
        Close()


    End Sub

    Public Function IsLeapYear()

        'Determine if the chart year is a leap year

        ' NOWLPYR is 1 when ChrtYear divides evenly by 4, but not by 100 unless also by 400, and 0
        ' otherwise. For 2024, 2024 / 4 = 506 equals Fix(506), giving 1. For 2023, 505.75 differs
        ' from 505, giving 0. 1900 gives 0 and 2000 gives 1.
        If DRADEREX_BiosWIN.ChrtYear / 4 = Fix(DRADEREX_BiosWIN.ChrtYear / 4) And (DRADEREX_BiosWIN.ChrtYear Mod 100 <> 0 Or DRADEREX_BiosWIN.ChrtYear Mod 400 = 0) Then
            'REMAINDER IS ZERO and therefore this is a leap year. continue
            DRADEREX_BiosWIN.NOWLPYR = 1
        Else
            DRADEREX_BiosWIN.NOWLPYR = 0
        End If

        Return DRADEREX_BiosWIN.NOWLPYR
    End Function

    Private Sub DRADEREX_PickBios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'PRIME DATE BY SETTING THE DATE OF THIS CHART
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        'PRIMES SO WILL MATCH CHART BY ALWAYS USING FIRST DATE
        DRADEREX_BiosWIN.ChrtDay = DRADEREX_BiosWIN.DAYA
        DRADEREX_BiosWIN.ChrtMNTH = DRADEREX_BiosWIN.MONTHA
        ' ChrtYear must be set before IsLeapYear is called, because that call reads it.
        DRADEREX_BiosWIN.ChrtYear = DRADEREX_BiosWIN.YEARA
        'Set up leap year
        IsLeapYear()
    End Sub
End Class
