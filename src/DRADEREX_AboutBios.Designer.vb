<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_AboutBios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_AboutBios))
        Me.DRADEREX_AboutBiosTxt = New System.Windows.Forms.TextBox()
        Me.DRADEREX_AboutBiosClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DRADEREX_AboutBiosTxt
        '
        Me.DRADEREX_AboutBiosTxt.AccessibleDescription = "DRADEREX_AboutBiosTxt"
        Me.DRADEREX_AboutBiosTxt.AccessibleName = "DRADEREX_AboutBiosTxt"
        Me.DRADEREX_AboutBiosTxt.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_AboutBiosTxt.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_AboutBiosTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_AboutBiosTxt.CausesValidation = False
        Me.DRADEREX_AboutBiosTxt.Location = New System.Drawing.Point(7, -1)
        Me.DRADEREX_AboutBiosTxt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DRADEREX_AboutBiosTxt.MaxLength = 500
        Me.DRADEREX_AboutBiosTxt.Multiline = True
        Me.DRADEREX_AboutBiosTxt.Name = "DRADEREX_AboutBiosTxt"
        Me.DRADEREX_AboutBiosTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DRADEREX_AboutBiosTxt.Size = New System.Drawing.Size(367, 386)
        Me.DRADEREX_AboutBiosTxt.TabIndex = 0
        Me.DRADEREX_AboutBiosTxt.Text = resources.GetString("DRADEREX_AboutBiosTxt.Text")
        '
        'DRADEREX_AboutBiosClose
        '
        Me.DRADEREX_AboutBiosClose.AccessibleName = "DRADEREX_AboutBiosClose"
        Me.DRADEREX_AboutBiosClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_AboutBiosClose.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_AboutBiosClose.BackColor = System.Drawing.Color.White
        Me.DRADEREX_AboutBiosClose.CausesValidation = False
        Me.DRADEREX_AboutBiosClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_AboutBiosClose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DRADEREX_AboutBiosClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DRADEREX_AboutBiosClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_AboutBiosClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_AboutBiosClose.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_AboutBiosClose.Location = New System.Drawing.Point(161, 393)
        Me.DRADEREX_AboutBiosClose.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DRADEREX_AboutBiosClose.Name = "DRADEREX_AboutBiosClose"
        Me.DRADEREX_AboutBiosClose.Size = New System.Drawing.Size(67, 28)
        Me.DRADEREX_AboutBiosClose.TabIndex = 1
        Me.DRADEREX_AboutBiosClose.Text = "Close"
        Me.DRADEREX_AboutBiosClose.UseVisualStyleBackColor = False
        '
        'DRADEREX_AboutBios
        '
        Me.AccessibleName = "DRADEREX_AboutBios"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.ClientSize = New System.Drawing.Size(379, 420)
        Me.Controls.Add(Me.DRADEREX_AboutBiosClose)
        Me.Controls.Add(Me.DRADEREX_AboutBiosTxt)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_AboutBios"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX_AboutBios"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_AboutBiosTxt As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_AboutBiosClose As System.Windows.Forms.Button
End Class
