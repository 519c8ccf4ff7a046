''' <summary>
''' License dialog: accepting records acceptance and resets flags on the main window before showing
''' the setup and main windows, while rejecting warns, records refusal and closes the main, login
''' and license windows.
''' </summary>
Public Class DRADEREX_BiosLicense
    Sub DRADEREX_BiosLicenseAccept_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_BiosWINLicenseAcceptBtn.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        ' These values are written before either window is shown, so both windows open with
        ' acceptance already recorded.
        JalraVik.DRADEREX_BiosWIN.DRADEREX_BiosLcnseAccpt = 1
        JalraVik.DRADEREX_BiosWIN.BiosIntrpDateYN = 1
        JalraVik.DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        JalraVik.DRADEREX_BiosWIN.BiosData1 = 0
        JalraVik.DRADEREX_BiosWIN.FrstBioYN = 0
        JalraVik.DRADEREX_BiosWIN.BiosData2 = 0
        JalraVik.DRADEREX_BiosWIN.SecndBioYN = 0
        JalraVik.DRADEREX_BiosSetUp.Show()
        JalraVik.DRADEREX_BiosWIN.Show()
        Me.Close()

    End Sub
    Sub DRADEREX_BiosLicense_Reject_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_BiosWINLicense_Reject.Click
        MsgBox("You must accept this licensing agreement before you will be allowed to use this program!")
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ' Zero marks refusal, the counterpart of the 1 written on accept.
        DRADEREX_BiosWIN.DRADEREX_BiosLcnseAccpt = 0
        DRADEREX_BiosWIN.Close()
        DRADEREX_BiosLogin.Close()
        Me.Close()
    End Sub

    Private Sub DRADEREX_BiosLicense_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
