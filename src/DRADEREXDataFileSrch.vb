''' <summary>
''' Dialog whose OK button reports OK to the caller after echoing TextBox1's text in a message box.
''' </summary>
Public Class DRADEREXDataFileSrch
    Public StrngDate As String
    Public FileNmbr As Integer

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub FileSrchOKBtn_Click(sender As Object, e As EventArgs) Handles FileSrchOKBtn.Click
        ' On a modally shown form this closes the dialog once the handler returns, so the message
        ' box below still appears first.
        DialogResult = Windows.Forms.DialogResult.OK
        MsgBox("DRADEREX_BiosDataEntrB_Main() #0 --- TextBox1.Text = " & TextBox1.Text)
    End Sub

    Private Sub DRADEREXDataFileSrch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
