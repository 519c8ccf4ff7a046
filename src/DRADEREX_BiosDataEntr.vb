''' <summary>
''' Collects a name and birth date and stores them in shared fields on DRADEREX_BiosWIN as either
''' the first or the second profile, then passes control to DRADEREX_BiosIntrpDateFrm. The OK click
''' drives the flow. FrstBioYN picks which profile is filled. The second profile is saved only while
''' BiosData2 and SecndBioYN are both 0. CalcDate, COUNTDAYS and GETAGE compute a whole-year age
''' from the picker and the date form's start date. The age is corrected with month and day fields
''' that SeparateDate and other code place on DRADEREX_BiosWIN.
''' </summary>
Public Class DRADEREX_BiosDataEntr

    'STD VARIABLES'
    Public Shared Age As Integer
    Public Shared DAYPTH As Integer
    Public Shared MNTHPTH As Integer
    Public Shared RE_EAT As Integer
    Public Shared YRPTH As Integer
    Public Shared MONTH2 As Integer
    Public Shared DAY2 As Integer
    Public Shared YEAR2 As Integer
    Public Shared MONTHB As Integer
    Public Shared DAYB As Integer
    Public Shared YEARB As Integer
    Public Shared L1 As Integer
    Public Shared MNTHEnd As Integer
    Public Shared NowAge As Integer
    Public Shared ReRead As Integer
    Dim BLANKS = False
    Dim CONTINON = False
    Dim FRSTLTR = True
    Public Shared Bios2Type As Integer

    Public Sub DRADEREX_DataEntrMain()

    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles DRADEREX_BiosDataOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Select Case DRADEREX_BiosWIN.FrstBioYN
            Case Is = 0
                DRADEREX_BiosWIN.IntrpName1 = DRADEREX_BiosUserNmeInput1.Text
                SeparateDate()
                ' Formatting to a short date and converting back with CDate drops the time of day,
                ' so BiosDOB1 holds midnight of the picked day.
                DRADEREX_BiosWIN.BiosDOB1 = CDate(BiosDOBPicker1.Value.ToShortDateString)
                DRADEREX_BiosWIN.WriteBiosData = DRADEREX_BiosWIN.IntrpName1 & ",  DOB:    " & CStr(DRADEREX_BiosWIN.BiosDOB1)
                DRADEREX_SnglBios.DRADEREX_BiosSDDOB1.Text = CStr(DRADEREX_BiosWIN.BiosDOB1)
                ' Setting the flag to 1 sends every later OK click into the second-profile branch
                ' instead of overwriting the first.
                DRADEREX_BiosWIN.FrstBioYN = 1
            Case Is = 1
                ' The second profile is stored only while BiosData2 and SecndBioYN are both 0;
                ' otherwise nothing is saved but the date form still opens.
                Select Case DRADEREX_BiosWIN.BiosData2
                    Case Is = 0
                        Select Case DRADEREX_BiosWIN.SecndBioYN
                            Case Is = 0
                                DRADEREX_BiosWIN.IntrpName2 = DRADEREX_BiosUserNmeInput1.Text
                                DRADEREX_BiosNameEnter2.SeparateDate2()
                                DRADEREX_BiosWIN.BiosDOB2 = CDate(BiosDOBPicker1.Value.ToString)
                                DRADEREX_BiosWIN.WriteBiosData = DRADEREX_BiosWIN.IntrpName2 & ",  DOB:   " & DRADEREX_BiosWIN.BiosDOB2.ToShortDateString
                                ' Once 1, Load shows the demo limit message on every later
                                ' open.
                                DRADEREX_BiosWIN.BiosData2 = 1
                                DRADEREX_BiosWIN.SecndBioYN = 1
                        End Select
                End Select
        End Select
        DRADEREX_BiosWIN.BiosFrwrdYN = False
        ' When 0 the date form is prepared through GETLIVEDAYS and ShowWhichBios rather than
        ' shown directly.
        Select Case DRADEREX_BiosWIN.BiosIntrpDateYN
            Case Is = 0
                DRADEREX_BiosIntrpDateFrm.GETLIVEDAYS()
                DRADEREX_BiosIntrpDateFrm.ShowWhichBios()
            Case Is = 1
                DRADEREX_BiosIntrpDateFrm.Show()
        End Select
        ' The next form is opened before this one closes, so the app keeps a visible window.
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DRADEREX_BiosDataCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Cancel saves nothing and returns to DRADEREX_PickBios.
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the flags so GETAGE takes its DateDiff branch, since False is stored as 0 in the
    ''' Integer RE_EAT, and then fills NowAge through COUNTDAYS.
    ''' </summary>
    Public Sub CalcDate()
        BLANKS = False
        RE_EAT = False
        DRADEREX_BiosWIN.NewDateYN = CStr(False)
        COUNTDAYS()
    End Sub


    ''' <summary>
    ''' Splits the picker date into MONTH1, DAY1 and YEAR1, which GETAGE compares against to correct
    ''' the age.
    ''' </summary>
    Public Sub SeparateDate()
        DRADEREX_BiosWIN.MONTH1 = BiosDOBPicker1.Value.Month
        DRADEREX_BiosWIN.DAY1 = BiosDOBPicker1.Value.Day
        DRADEREX_BiosWIN.YEAR1 = BiosDOBPicker1.Value.Year
    End Sub

    Public Sub COUNTDAYS()
        GETAGE()
        NowAge = Age
    End Sub

    ''' <summary>
    ''' DateDiff with a Year interval counts calendar year boundaries, not completed years. The
    ''' month and day checks then subtract one when the birthday has not yet come. For example, with
    ''' a birth month of 10 and a start date twenty years later in month 3, DateDiff gives 20,
    ''' MONTHA 3 is below MONTH1 10, and Age becomes 19.
    ''' </summary>
    Public Function GETAGE() As Integer
        Age = 0
        Select Case RE_EAT
            Case Is = False
                Age = DateDiff(DateInterval.Year, BiosDOBPicker1.Value, DRADEREX_BiosIntrpDateFrm.DRADEREXBiosIntrpStartDate.Value)
                NowAge = Age
            Case Is = True
        End Select
        Select Case DRADEREX_BiosWIN.MONTHA
            Case Is < DRADEREX_BiosWIN.MONTH1
                Age -= 1
            ' When the months match, only a DAYA earlier than DAY1 lowers the age, and an equal
            ' day counts as the birthday reached.
            Case Is = DRADEREX_BiosWIN.MONTH1
                Select Case DRADEREX_BiosWIN.DAYA
                    Case Is < DRADEREX_BiosWIN.DAY1
                        Age -= 1
                    Case Is = DRADEREX_BiosWIN.DAY1
                    Case Is > DRADEREX_BiosWIN.DAY1
                End Select
            Case Is > DRADEREX_BiosWIN.MONTH1

        End Select
        Return Age
    End Function

    Private Sub DRADEREX_BiosDataEntr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The limit message does not stop loading, so the rest of this handler still runs after
        ' BiosWIN is shown.
        Select Case DRADEREX_BiosWIN.BiosData2
            Case Is = 1
                MessageBox.Show(" You are not allowed to enter any more names into this demonstration preogram. You can go to biorhythm-demo.example for more information. Thank you for using this DRADEREX_BiosPro demonstration program.")
                DRADEREX_BiosWIN.Show()
        End Select
        ' The item count is the index just past the last existing name, so it points at the slot
        ' for a new entry.
        DRADEREX_BiosWIN.BiosNamesListIndex = DRADEREX_BiosSelectFileName.BiosNamesList.Items.Count
        DRADEREX_BiosWIN.Bios2Type = 6
        EntrNameLbl.Text = DRADEREX_BiosWIN.BiosNameFrom.Text
        DRADEREX_DataEntrMain()
    End Sub

    Private Sub NmesListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub BiosDOBPicker1_ValueChanged(sender As Object, e As EventArgs) Handles BiosDOBPicker1.ValueChanged

    End Sub

    Private Sub DRADEREX_BiosUserNmeInput1_TextChanged(sender As Object, e As EventArgs) Handles DRADEREX_BiosUserNmeInput1.TextChanged

    End Sub
End Class
