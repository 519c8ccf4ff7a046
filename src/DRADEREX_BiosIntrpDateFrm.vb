' Takes an interpretation date from the picker and stores it in shared chart fields. When the flag
' is on, it also derives the days lived since the birth date. The form then reopens the chart
' window chosen by Bios2Type and closes itself. The OK handler must assign Intrpstrtdate and
' IntrpDate1 before calling the helpers, because both helpers read those fields.
Imports JalraVik.DRADEREX_BiosWIN
Imports JalraVik.DRADEREX_SnglBios
Imports JalraVik.DRADEREX_DblDlyBios

Public Class DRADEREX_BiosIntrpDateFrm

    Public Shared SDStartDate As Date
    Public IncYrNmbr As Integer
    Public Sub DRADEREXBiosIntrpStartDate_Main()

    End Sub
    Sub GETLIVEDAYS()

        LIVEDAYS = 0
        ' Whole days between the two dates: a birth date of 1 Jan 2000 and an interpretation date
        ' of 11 Jan 2000 give 10, and a date before birth gives a negative count.
        LIVEDAYS = DateDiff(DateInterval.Day, BiosDOB1, IntrpDate1)
    End Sub
    Sub SeparateIntrpDate()
        MONTHA = Intrpstrtdate.Month
        DAYA = Intrpstrtdate.Day
        YEARA = Intrpstrtdate.Year
    End Sub
    Sub ShowWhichBios()
        Select Case Bios2Type
            Case 0
                DRADEREX_PickBios.Show()
            Case 1
                DRADEREX_SnglBios.Show()
            Case 2
                DRADEREX_DblDlyBios.Show()
            Case 3
                DRADEREX_SnglYrlyBios.Show()
            Case 4
                DRADEREX_DblYrlyBios.DYChrtYear = ChrtYear
                DRADEREX_DblYrlyBios.Show()
            ' Value 9 opens the names form, and any unlisted value falls back to the picker form,
            ' so some window is always shown.
            Case 9
                DRADEREX_BiosWhichNmes.Show()
            Case Else
                DRADEREX_PickBios.Show()
        End Select

        Close()
    End Sub
    Sub CloseWhichBios()
        Select Case Bios2Type
            Case 0
                DRADEREX_PickBios.Close()
            Case 1
                DRADEREX_SnglBios.Close()
            Case 2
                DRADEREX_DblDlyBios.Close()
            Case 3
                DRADEREX_SnglYrlyBios.Close()
            Case 4
                DRADEREX_DblYrlyBios.Close()
            ' For unlisted values, including 9, nothing is closed; a window is shown instead and
            ' this form closes.
            Case Else
                ShowWhichBios()
        End Select

    End Sub
    Public Sub DRADEREX_BiosIntrpDateOK_Bttn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_BiosIntrpDateOK_Bttn.Click

        DialogResult = Windows.Forms.DialogResult.OK

        ' Dates and live days are recomputed only when the flag is 1; any other value just stores
        ' IntrpDate1 and reopens the chart.
        Select Case BiosIntrpDateYN
            Case 0
            Case 1

                Intrpstrtdate = DRADEREXBiosIntrpStartDate.Value.ToShortDateString
                IntrpDate1 = DRADEREXBiosIntrpStartDate.Value.ToShortDateString
                GETLIVEDAYS()
                SeparateIntrpDate()
                Select Case DRADEREX_BiosWIN.DRADEREX_BiosFrwrd
                    ' Path 0 takes the chart parts from SeparateIntrpDate and clears the flag, so
                    ' the next OK skips the recompute. Path 1 reads them straight from the picker
                    ' and leaves the flag set.
                    Case 0
                        Intrpstrtdate = DRADEREXBiosIntrpStartDate.Value.ToShortDateString
                        DRADEREX_SnglBios.BiosIntrpSDDate.Text = DRADEREXBiosIntrpStartDate.Value.ToShortDateString
                        ChrtDay = DAYA
                        ChrtMNTH = MONTHA
                        ChrtYear = YEARA
                        BiosIntrpDateYN = 0
                    Case 1
                        DRADEREX_SnglBios.BiosIntrpSDDate.Text = DRADEREXBiosIntrpStartDate.Value.ToShortDateString
                        ChrtDay = DRADEREXBiosIntrpStartDate.Value.Day
                        ChrtMNTH = DRADEREXBiosIntrpStartDate.Value.Month
                        ChrtYear = DRADEREXBiosIntrpStartDate.Value.Year
                End Select
        End Select

        IntrpDate1 = DRADEREXBiosIntrpStartDate.Value.ToShortDateString

        ShowWhichBios()
        Close()
    End Sub

    ''' <summary>
    ''' Cancel reopens the chart without touching any shared date.
    ''' </summary>
    Private Sub IntrpDateCancel_Bttn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntrpDateCancel_Bttn.Click
        ShowWhichBios()
        Close()
    End Sub

    Private Sub IntrpDateFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
