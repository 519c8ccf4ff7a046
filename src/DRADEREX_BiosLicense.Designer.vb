<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosLicense
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_BiosLicense))
        Me.DRADEREX_BiosLicenseTextBox = New System.Windows.Forms.TextBox()
        Me.DRADEREX_BiosWINLicenseAcceptBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosWINLicense_Reject = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DRADEREX_BiosLicenseTextBox
        '
        Me.DRADEREX_BiosLicenseTextBox.AccessibleName = "DRADEREX_BiosLicenseTextBox.Text"
        Me.DRADEREX_BiosLicenseTextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosLicenseTextBox.BackColor = System.Drawing.Color.Bisque
        Me.DRADEREX_BiosLicenseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_BiosLicenseTextBox.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BiosLicenseTextBox.Location = New System.Drawing.Point(1, 0)
        Me.DRADEREX_BiosLicenseTextBox.Multiline = True
        Me.DRADEREX_BiosLicenseTextBox.Name = "DRADEREX_BiosLicenseTextBox"
        Me.DRADEREX_BiosLicenseTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DRADEREX_BiosLicenseTextBox.Size = New System.Drawing.Size(513, 234)
        Me.DRADEREX_BiosLicenseTextBox.TabIndex = 5
        Me.DRADEREX_BiosLicenseTextBox.Text = resources.GetString("DRADEREX_BiosLicenseTextBox.Text")
        '
        'DRADEREX_BiosWINLicenseAcceptBtn
        '
        Me.DRADEREX_BiosWINLicenseAcceptBtn.AccessibleName = "DRADEREX_BiosWINLicenseAcceptBtn"
        Me.DRADEREX_BiosWINLicenseAcceptBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosWINLicenseAcceptBtn.AutoSize = True
        Me.DRADEREX_BiosWINLicenseAcceptBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosWINLicenseAcceptBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_BiosWINLicenseAcceptBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_BiosWINLicenseAcceptBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosWINLicenseAcceptBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosWINLicenseAcceptBtn.ForeColor = System.Drawing.Color.Maroon
        Me.DRADEREX_BiosWINLicenseAcceptBtn.Location = New System.Drawing.Point(12, 237)
        Me.DRADEREX_BiosWINLicenseAcceptBtn.Name = "DRADEREX_BiosWINLicenseAcceptBtn"
        Me.DRADEREX_BiosWINLicenseAcceptBtn.Size = New System.Drawing.Size(75, 27)
        Me.DRADEREX_BiosWINLicenseAcceptBtn.TabIndex = 0
        Me.DRADEREX_BiosWINLicenseAcceptBtn.Text = "Accept"
        Me.DRADEREX_BiosWINLicenseAcceptBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosWINLicense_Reject
        '
        Me.DRADEREX_BiosWINLicense_Reject.AccessibleName = "DRADEREX_BiosWINLicense_Reject"
        Me.DRADEREX_BiosWINLicense_Reject.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosWINLicense_Reject.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosWINLicense_Reject.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.DRADEREX_BiosWINLicense_Reject.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_BiosWINLicense_Reject.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosWINLicense_Reject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosWINLicense_Reject.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_BiosWINLicense_Reject.Location = New System.Drawing.Point(372, 237)
        Me.DRADEREX_BiosWINLicense_Reject.Name = "DRADEREX_BiosWINLicense_Reject"
        Me.DRADEREX_BiosWINLicense_Reject.Size = New System.Drawing.Size(62, 27)
        Me.DRADEREX_BiosWINLicense_Reject.TabIndex = 6
        Me.DRADEREX_BiosWINLicense_Reject.Text = "REJECT"
        Me.DRADEREX_BiosWINLicense_Reject.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosLicense
        '
        Me.AcceptButton = Me.DRADEREX_BiosWINLicenseAcceptBtn
        Me.AccessibleName = "DRADEREX_BiosLicense"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Bisque
        Me.CancelButton = Me.DRADEREX_BiosWINLicense_Reject
        Me.ClientSize = New System.Drawing.Size(513, 261)
        Me.Controls.Add(Me.DRADEREX_BiosWINLicense_Reject)
        Me.Controls.Add(Me.DRADEREX_BiosWINLicenseAcceptBtn)
        Me.Controls.Add(Me.DRADEREX_BiosLicenseTextBox)
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosLicense"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX Biorhythms License"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Protected WithEvents DRADEREX_BiosLicenseTextBox As TextBox
    Protected WithEvents DRADEREX_BiosWINLicenseAcceptBtn As Button
    Protected WithEvents DRADEREX_BiosWINLicense_Reject As Button
End Class
