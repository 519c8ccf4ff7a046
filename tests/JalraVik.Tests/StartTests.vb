Imports JalraVik.My

''' <summary>Jobs 1 to 3: the start, the login, the licence and the demo end check.</summary>
Public Class StartTests

    ''' <summary>
    ''' MyProject.Application.Run blocks until the program's message loop ends, so the cancel click
    ''' has to come from a WinForms timer that ticks inside that loop.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheLoginAndItsCancelEndsTheProgram()
        Ui.Run(Sub()
                   Dim login As Form = Nothing
                   ' The 200 ms tick only comes once the loop is pumping, by which time the login
                   ' is open; Single() fails if any other window is open then.
                   Dim clicker As New Windows.Forms.Timer With {.Interval = 200}
                   AddHandler clicker.Tick, Sub()
                                                ' Stopping first keeps a later tick from clicking
                                                ' again.
                                                clicker.Stop()
                                                login = Application.OpenForms.Cast(Of Form).Single()
                                                Ui.Click(login, "DRADEREX_LoginCancelBtn")
                                            End Sub
                   clicker.Start()
                   MyProject.Application.Run(New String() {})
                   ' login stays Nothing if the tick never came, so IsType fails first.
                   Assert.IsType(Of DRADEREX_BiosLogin)(login)
                   Assert.True(login.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxWithTitleVersionAndDescription()
        Ui.Run(Sub()
                   Forms.DRADEREX_BiosLogin.Show()
                   ' Clicking the login's About control is expected to leave the box showing, so
                   ' it can be read straight after.
                   Ui.Click(Forms.DRADEREX_BiosLogin, "DRADEREXBiosLogInAbout")
                   Dim about = Forms.DRADEREXBiosLogInAboutBox
                   Assert.True(about.Visible)
                   Assert.Equal("About JalraVik", about.Text)
                   Assert.StartsWith("Version 1.0.0", Ui.Text(about, "LabelVersion"))
                   Assert.Contains("Biorhythm charts", Ui.Text(about, "AboutBiosDescrptn"))
               End Sub)
    End Sub

    <Fact>
    Public Sub LicenceRejectSaysItMustBeAcceptedAndEndsTheProgram()
        Ui.Run(Sub()
                   Forms.DRADEREX_BiosLogin.Show()
                   Ui.Click(Forms.DRADEREX_BiosLogin, "DRADEREX_LogInOKBtn")
                   ' These default instances are read after the click, so they are the ones the OK
                   ' handler worked on.
                   Dim login = Forms.DRADEREX_BiosLogin, licence = Forms.DRADEREX_BiosLicense
                   Assert.True(licence.Visible)
                   Assert.False(login.Visible)
                   Ui.Click(licence, "DRADEREX_BiosWINLicense_Reject")
                   ' Ui's timer answers the message box with Reply and records its text, so
                   ' exactly one message is expected here.
                   Assert.Equal({"You must accept this licensing agreement before you will be allowed to use this program!"}, Ui.Messages)
                   ' The accept flag is Shared, which is why the tests must not run in parallel.
                   Assert.Equal(0, DRADEREX_BiosWIN.DRADEREX_BiosLcnseAccpt)
                   Assert.True(licence.IsDisposed)
                   Assert.True(login.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub LicenceAcceptTodayEndsTheDemo()
        Ui.Run(Sub()
                   Forms.DRADEREX_BiosLogin.Show()
                   Ui.Click(Forms.DRADEREX_BiosLogin, "DRADEREX_LogInOKBtn")
                   Dim login = Forms.DRADEREX_BiosLogin, licence = Forms.DRADEREX_BiosLicense
                   Ui.Click(licence, "DRADEREX_BiosWINLicenseAcceptBtn")
                   Assert.Equal(1, DRADEREX_BiosWIN.DRADEREX_BiosLcnseAccpt)
                   Assert.Single(Ui.Messages)
                   ' StartsWith checks only the fixed leading text of the message.
                   Assert.StartsWith(" The demonstartion use of the DRADEREX_Diet12 program has ended on 03/26/2025", Ui.Messages(0))
                   Assert.True(login.IsDisposed)
                   Assert.True(licence.IsDisposed)
                   ' No window is left visible after the demo message, so the program has nothing
                   ' left to run.
                   Assert.Empty(Ui.Shown())
               End Sub)
    End Sub
End Class
