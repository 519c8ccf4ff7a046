<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosFrwrd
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
        Me.FrwrdPassThruText = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'FrwrdPassThruText
        '
        Me.FrwrdPassThruText.AccessibleName = "FrwrdPassThruText"
        Me.FrwrdPassThruText.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.FrwrdPassThruText.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrwrdPassThruText.ForeColor = System.Drawing.Color.Maroon
        Me.FrwrdPassThruText.Location = New System.Drawing.Point(32, 12)
        Me.FrwrdPassThruText.Name = "FrwrdPassThruText"
        Me.FrwrdPassThruText.Size = New System.Drawing.Size(151, 18)
        Me.FrwrdPassThruText.TabIndex = 0
        Me.FrwrdPassThruText.Text = "This is only a passthrough!"
        Me.FrwrdPassThruText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_BiosFrwrd
        '
        Me.AccessibleName = "DRADEREX_BiosSDFrwrd"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Client
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(219, 38)
        Me.Controls.Add(Me.FrwrdPassThruText)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosFrwrd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bios forward"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents FrwrdPassThruText As System.Windows.Forms.TextBox
End Class
