''' <summary>
''' Form whose close button shows the default DRADEREX_BiosWIN instance and then closes itself, so
''' the user goes back to that window.
''' </summary>
Public Class DRADEREX_AboutBios

    Private Sub DRADEREX_AboutBiosClose_Click(sender As Object, e As EventArgs) Handles DRADEREX_AboutBiosClose.Click
        My.Forms.DRADEREX_BiosWIN.Show()
        Me.Close()
    End Sub

    Private Sub DRADEREX_AboutBiosTxt_TextChanged(sender As Object, e As EventArgs) Handles DRADEREX_AboutBiosTxt.TextChanged

    End Sub

    Private Sub DRADEREX_AboutBios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
