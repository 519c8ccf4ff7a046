''' <summary>
''' Closes the form as soon as it loads, through a helper that only calls Close.
''' </summary>
Public Class DRADEREX_BiosSetUp

    Private Sub DRADEREXBiosDirCreate()
        Close()

    End Sub

    Private Sub DRADEREX_BiosSetUp_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call DRADEREXBiosDirCreate()


    End Sub
End Class
