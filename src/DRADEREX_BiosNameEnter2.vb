''' <summary>
''' Collects a second person's name and birth date, stores them in shared fields on
''' DRADEREX_BiosWIN, derives days lived and the month, day and year parts, then hands control to
''' DRADEREX_BiosIntrpDateFrm.ShowWhichBios. The OK handler must assign BiosDOB2 before calling
''' GETLIVEDAYS2 and SeparateDate2, because both read it. Cancel returns to DRADEREX_PickBios
''' instead.
''' </summary>
Public Class DRADEREX_BiosNameEnter2

    Public Sub OK_Button_Click(sender As Object, e As System.EventArgs) Handles DRADEREX_BiosDataEntr2OK.Click
        Me.DialogResult = DialogResult.OK
        DRADEREX_BiosWIN.IntrpName2 = DRADEREX_BiosNme2Input.Text
        DRADEREX_BiosWIN.BiosDOB2 = Me.BiosDOBPckr2.Value
        GETLIVEDAYS2()
        SeparateDate2()

        DRADEREX_BiosWIN.WriteBiosData = DRADEREX_BiosWIN.IntrpName2 + ",  DOB:    " + DRADEREX_BiosWIN.BiosDOB2.ToShortDateString
        ' Both flags are set to 1 only on OK, marking that second-person data now exists.
        DRADEREX_BiosWIN.SecndBioYN = 1
        DRADEREX_BiosWIN.BiosData2 = 1 ' flag it

        DRADEREX_BiosIntrpDateFrm.ShowWhichBios()
        Me.Close()
    End Sub

    Public Sub Cancel_Button_Click(sender As Object, e As System.EventArgs) Handles DRADEREX_BiosDataEntr2Cancel.Click
        Me.DialogResult = DialogResult.Cancel
        DRADEREX_PickBios.Show()
        Me.Close()
    End Sub

    Public Sub SeparateDate2()
        DRADEREX_BiosWIN.MONTH2 = DRADEREX_BiosWIN.BiosDOB2.Month
        DRADEREX_BiosWIN.DAY2 = DRADEREX_BiosWIN.BiosDOB2.Day
        DRADEREX_BiosWIN.YEAR2 = DRADEREX_BiosWIN.BiosDOB2.Year

        ' Parts are joined without zero padding, so a birth date of March 7, 1990 shows as
        ' 3/7/1990.
        DRADEREX_DblDlyBios.DRADEREX_DBLDLYBiosDOB2.Text = (DRADEREX_BiosWIN.MONTH2.ToString & "/" & DRADEREX_BiosWIN.DAY2.ToString & "/" & DRADEREX_BiosWIN.YEAR2.ToString)

    End Sub


    Public Sub GETLIVEDAYS2()


        DRADEREX_BiosWIN.LIVEDAYS2 = 0
        ' DateDiff counts day boundaries from birth to IntrpDate1, and the +1 counts the birth day
        ' itself: born Jan 1, IntrpDate1 Jan 3 gives 2 + 1 = 3. An IntrpDate1 before the birth
        ' date gives zero or less.
        DRADEREX_BiosWIN.LIVEDAYS2 = DateDiff(DateInterval.Day, DRADEREX_BiosWIN.BiosDOB2, DRADEREX_BiosWIN.IntrpDate1) + 1

    End Sub


    ''' <summary>
    ''' Opens the chart form matching Bios2Type (2 daily, 4 yearly, 9 names). Any other value,
    ''' including the 7 set at load, goes back to the picker.
    ''' </summary>
    Public Sub WhchDblChrt()
        Select Case DRADEREX_BiosWIN.Bios2Type

            Case 2
                DRADEREX_DblDlyBios.Show()

            Case 4
                DRADEREX_DblYrlyBios.Show()

            Case 9
                DRADEREX_BiosWhichNmes.Show()


            Case Else ' error

                DRADEREX_PickBios.Show()

        End Select

        Me.Close()
    End Sub

    Private Sub DRADEREX_BiosDataEntr2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        DRADEREX_BiosWIN.Bios2Type = 7

        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_BiosWIN.BiosFrwrdYN = 0

    End Sub

    Private Sub BiosDOBPckr2_ValueChanged(sender As Object, e As System.EventArgs) Handles BiosDOBPckr2.ValueChanged

    End Sub

    Private Sub BrthDte2Lbl_Click(sender As Object, e As System.EventArgs) Handles BrthDte2Lbl.Click

    End Sub

    Private Sub StartDateDD_ValueChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub EntrName2Lbl_Click(sender As Object, e As System.EventArgs) Handles EntrName2Lbl.Click

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub DRADEREX_BiosNme2Input_TextChanged(sender As Object, e As System.EventArgs) Handles DRADEREX_BiosNme2Input.TextChanged

    End Sub

End Class
