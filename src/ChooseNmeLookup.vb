Public Class ChooseNmeLookup
    '***********************************************************************
    '       screen which allows a user to choose how to view the collection
    '***********************************************************************
    Public Sub ViewAllNmesBtn_Click(sender As Object, e As EventArgs) Handles ViewAllNmesBtn.Click
        ' Enter also runs this handler, as this button is the AcceptButton; only this path sets
        ' DialogResult in code.
        Me.DialogResult = DialogResult.OK
        DRADEREX_BiosWIN.ViewAllNames = 1                                    ' option to see all entries in bios
        DRADEREX_BiosSelectFileName.Show()
        Me.Close()
        Return
    End Sub

    Public Sub EntrLookupNmeBtn_Click(sender As Object, e As EventArgs) Handles EntrLookupNmeBtn.Click
        DRADEREX_BiosWIN.ViewAllNames = 0    ' option - search specific name in bios
        DRADEREX_BiosSearchNmeEntr.Show()
        Me.Close()
        Return
    End Sub

    ''' <summary>
    ''' Escape also runs this handler, since this button is the form's CancelButton.
    ''' </summary>
    Public Sub ReturnBiosMainBtn_Click(sender As Object, e As EventArgs) Handles ReturnBiosMain.Click
        DRADEREX_BiosWIN.Show()                                              ' return to main page
        Me.Close()
        Return
    End Sub

    Private Sub ChooseNmeLookup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Reset on every load, so a name search stays the default unless View all names sets the
        ' flag to 1.
        DRADEREX_BiosWIN.ViewAllNames = 0                                    ' init option - search specific
        MessageBox.Show(" There are " + DRADEREX_BiosWIN.ReadBiosData.ToString + " Celebrity names you can examine.")    ' user's row total found
    End Sub
End Class
