''' <summary>
''' Login form whose OK button resets shared fields on DRADEREX_BiosWIN, then opens
''' DRADEREX_BiosLicense and hides itself. Cancel closes the form, and loading it calls
''' DRADEREX_BiosLogInMain. The flags set here are shared, so any form reading DRADEREX_BiosWIN
''' afterwards sees these starting values.
''' </summary>
Public Class DRADEREX_BiosLogin
    Public Delegate Sub ShellEventHandler(ByRef Handled As Boolean)
    Public Event Shell As ShellEventHandler

    Public Shared DiskFileInfo As String
    Public Shared CVolumeNmbr As String
    Public Sub DRADEREX_BiosLogInMain()
    End Sub
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles DRADEREX_LogInOKBtn.Click

        ' The flags and both data fields are set to zero first, so values left from an earlier
        ' pass do not carry into the license form.
        DRADEREX_BiosWIN.FrstZeroYN = 0
        DRADEREX_BiosWIN.DRADEREX_BiosFrwrd = 0
        DRADEREX_BiosWIN.BiosData1 = 0
        DRADEREX_BiosWIN.FrstBioYN = 0
        DRADEREX_BiosWIN.BiosData2 = 0
        DRADEREX_BiosWIN.SecndBioYN = 0
        ' Only the login and date flags are set to 1; every other field here starts at 0.
        DRADEREX_BiosWIN.DRADEREX_BiosLoginYN = 1
        DRADEREX_BiosWIN.BiosIntrpDateYN = 1
        DRADEREX_BiosWIN.Bios2Type = 0
        DRADEREX_BiosLicense.Show()
        ' Hide keeps this form instance alive, whereas the cancel handler closes it.
        Me.Hide()
    End Sub
    Private Sub DRADEREXBiosLogInAbout_Click(sender As Object, e As EventArgs) Handles DRADEREXBiosLogInAbout.Click
        DRADEREXBiosLogInAboutBox.Show()
    End Sub

    Private Sub DRADEREX_LoginCancelBtn_Click(sender As Object, e As EventArgs) Handles DRADEREX_LoginCancelBtn.Click
        Me.Close()
        Exit Sub
    End Sub
    Private Sub DRADEREX_BiosLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DRADEREX_BiosLogInMain()
    End Sub
    Private Sub DRADEREX_BiosLoginLbl_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)
    End Sub
    Private Sub BiorhythmsLbl_TextChanged(sender As Object, e As EventArgs) Handles BiorhythmsLbl.TextChanged
    End Sub
    Private Sub UsernameLogIn_TextChanged(sender As Object, e As EventArgs) Handles UsernameLogIn.TextChanged
    End Sub
    Private Sub DRADEREX_BioPassword_TextChanged(sender As Object, e As EventArgs) Handles DRADEREX_BioPassword.TextChanged
    End Sub

End Class
