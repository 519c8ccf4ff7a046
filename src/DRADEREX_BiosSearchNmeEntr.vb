''' <summary>
''' Copies the input box text into DRADEREX_BiosWIN.DRADEREX_BiosSrchNme when the form loads and
''' again on GO, which then shows DRADEREX_BiosSelectFileName and closes this form.
''' </summary>
Public Class DRADEREX_BiosSearchNmeEntr
    Sub EntrBiosSrchNme()
        DRADEREX_BiosWIN.DRADEREX_BiosSrchNme = DRADEREX_BiosSrchNmeInput.Text
    End Sub
    Public Sub DRADEREX_BiosSrchNmeGO_Click(sender As Object, e As EventArgs) Handles DRADEREX_BiosSrchNmeGO.Click
        DialogResult = DialogResult.OK
        ' Copied again here so the stored name holds whatever was typed after the form loaded.
        DRADEREX_BiosWIN.DRADEREX_BiosSrchNme = DRADEREX_BiosSrchNmeInput.Text
        DRADEREX_BiosSelectFileName.Show()
        Close()
    End Sub

    Private Sub DRADEREX_BiosSearchNmeEntr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EntrBiosSrchNme()
    End Sub
End Class
