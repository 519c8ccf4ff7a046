<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChooseNmeLookup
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
        Me.ViewAllNmesBtn = New System.Windows.Forms.Button()
        Me.ReturnBiosMain = New System.Windows.Forms.Button()
        Me.EntrLookupNmeBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ViewAllNmesBtn
        '
        Me.ViewAllNmesBtn.AccessibleDescription = "ViewAllNmesBtn"
        Me.ViewAllNmesBtn.AccessibleName = "ViewAllNmesBtn"
        Me.ViewAllNmesBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ViewAllNmesBtn.BackColor = System.Drawing.Color.SeaShell
        Me.ViewAllNmesBtn.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAllNmesBtn.ForeColor = System.Drawing.Color.MediumBlue
        Me.ViewAllNmesBtn.Location = New System.Drawing.Point(52, 12)
        Me.ViewAllNmesBtn.Name = "ViewAllNmesBtn"
        Me.ViewAllNmesBtn.Size = New System.Drawing.Size(103, 23)
        Me.ViewAllNmesBtn.TabIndex = 1
        Me.ViewAllNmesBtn.Text = "View all names"
        Me.ViewAllNmesBtn.UseVisualStyleBackColor = False
        '
        'ReturnBiosMain
        '
        Me.ReturnBiosMain.AccessibleDescription = "ReturnBiosMain"
        Me.ReturnBiosMain.AccessibleName = "ReturnBiosMain"
        Me.ReturnBiosMain.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ReturnBiosMain.BackColor = System.Drawing.Color.OldLace
        Me.ReturnBiosMain.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.ReturnBiosMain.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReturnBiosMain.ForeColor = System.Drawing.Color.Red
        Me.ReturnBiosMain.Location = New System.Drawing.Point(52, 70)
        Me.ReturnBiosMain.Name = "ReturnBiosMain"
        Me.ReturnBiosMain.Size = New System.Drawing.Size(114, 23)
        Me.ReturnBiosMain.TabIndex = 3
        Me.ReturnBiosMain.Text = "Return Bios main"
        Me.ReturnBiosMain.UseVisualStyleBackColor = False
        '
        'EntrLookupNmeBtn
        '
        Me.EntrLookupNmeBtn.AccessibleDescription = "EntrLookupNmeBtn"
        Me.EntrLookupNmeBtn.AccessibleName = "EntrLookupNmeBtn"
        Me.EntrLookupNmeBtn.BackColor = System.Drawing.Color.SeaShell
        Me.EntrLookupNmeBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.EntrLookupNmeBtn.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntrLookupNmeBtn.ForeColor = System.Drawing.Color.DarkBlue
        Me.EntrLookupNmeBtn.Location = New System.Drawing.Point(52, 41)
        Me.EntrLookupNmeBtn.Name = "EntrLookupNmeBtn"
        Me.EntrLookupNmeBtn.Size = New System.Drawing.Size(114, 23)
        Me.EntrLookupNmeBtn.TabIndex = 2
        Me.EntrLookupNmeBtn.Text = "Enter Lookup Name"
        Me.EntrLookupNmeBtn.UseVisualStyleBackColor = False
        '
        'ChooseNmeLookup
        '
        Me.AcceptButton = Me.ViewAllNmesBtn
        Me.AccessibleDescription = "ChooseNmeLookup"
        Me.AccessibleName = "ChooseNmeLookup"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PapayaWhip
        Me.CancelButton = Me.ReturnBiosMain
        Me.ClientSize = New System.Drawing.Size(230, 98)
        Me.Controls.Add(Me.EntrLookupNmeBtn)
        Me.Controls.Add(Me.ReturnBiosMain)
        Me.Controls.Add(Me.ViewAllNmesBtn)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "ChooseNmeLookup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Name lookup"
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents ReturnBiosMain As System.Windows.Forms.Button
    Protected WithEvents EntrLookupNmeBtn As System.Windows.Forms.Button
    Protected WithEvents ViewAllNmesBtn As System.Windows.Forms.Button
End Class
