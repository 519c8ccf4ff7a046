<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosWhichNmes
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
        Me.DRADEREX_ChooseTitle = New System.Windows.Forms.TextBox()
        Me.DRADEREX_BiosReplace1Btn = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosNmesChnge = New System.Windows.Forms.TextBox()
        Me.DRADEREX_BiosReplace2Btn = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosWhichNmesOKBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosWhichNmesCnclBtn = New System.Windows.Forms.Button()
        Me.NamesSwitchr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DRADEREX_ChooseTitle
        '
        Me.DRADEREX_ChooseTitle.AccessibleName = "DRADEREX_ChooseTitle"
        Me.DRADEREX_ChooseTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_ChooseTitle.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_ChooseTitle.CausesValidation = False
        Me.DRADEREX_ChooseTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_ChooseTitle.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_ChooseTitle.Location = New System.Drawing.Point(32, 3)
        Me.DRADEREX_ChooseTitle.MaxLength = 14
        Me.DRADEREX_ChooseTitle.Name = "DRADEREX_ChooseTitle"
        Me.DRADEREX_ChooseTitle.Size = New System.Drawing.Size(100, 20)
        Me.DRADEREX_ChooseTitle.TabIndex = 22
        Me.DRADEREX_ChooseTitle.TabStop = False
        Me.DRADEREX_ChooseTitle.Text = "DRADEREX Biorythms"
        Me.DRADEREX_ChooseTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_ChooseTitle.WordWrap = False
        '
        'DRADEREX_BiosReplace1Btn
        '
        Me.DRADEREX_BiosReplace1Btn.AccessibleName = "DRADEREX_BiosReplace1Btn.Text"
        Me.DRADEREX_BiosReplace1Btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosReplace1Btn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosReplace1Btn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_BiosReplace1Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSalmon
        Me.DRADEREX_BiosReplace1Btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosReplace1Btn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosReplace1Btn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosReplace1Btn.Location = New System.Drawing.Point(12, 46)
        Me.DRADEREX_BiosReplace1Btn.Name = "DRADEREX_BiosReplace1Btn"
        Me.DRADEREX_BiosReplace1Btn.Size = New System.Drawing.Size(75, 23)
        Me.DRADEREX_BiosReplace1Btn.TabIndex = 0
        Me.DRADEREX_BiosReplace1Btn.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosNmesChnge
        '
        Me.DRADEREX_BiosNmesChnge.AccessibleName = "DRADEREX_BiosNmesChnge"
        Me.DRADEREX_BiosNmesChnge.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosNmesChnge.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_BiosNmesChnge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_BiosNmesChnge.CausesValidation = False
        Me.DRADEREX_BiosNmesChnge.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosNmesChnge.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BiosNmesChnge.Location = New System.Drawing.Point(0, 29)
        Me.DRADEREX_BiosNmesChnge.Name = "DRADEREX_BiosNmesChnge"
        Me.DRADEREX_BiosNmesChnge.ReadOnly = True
        Me.DRADEREX_BiosNmesChnge.ShortcutsEnabled = False
        Me.DRADEREX_BiosNmesChnge.Size = New System.Drawing.Size(171, 11)
        Me.DRADEREX_BiosNmesChnge.TabIndex = 24
        Me.DRADEREX_BiosNmesChnge.TabStop = False
        Me.DRADEREX_BiosNmesChnge.Text = "Click one or both names to replace"
        Me.DRADEREX_BiosNmesChnge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BiosNmesChnge.WordWrap = False
        '
        'DRADEREX_BiosReplace2Btn
        '
        Me.DRADEREX_BiosReplace2Btn.AccessibleName = "DRADEREX_BiosReplace2"
        Me.DRADEREX_BiosReplace2Btn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosReplace2Btn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosReplace2Btn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosReplace2Btn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_BiosReplace2Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSalmon
        Me.DRADEREX_BiosReplace2Btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosReplace2Btn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosReplace2Btn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosReplace2Btn.Location = New System.Drawing.Point(93, 46)
        Me.DRADEREX_BiosReplace2Btn.Name = "DRADEREX_BiosReplace2Btn"
        Me.DRADEREX_BiosReplace2Btn.Size = New System.Drawing.Size(75, 23)
        Me.DRADEREX_BiosReplace2Btn.TabIndex = 1
        Me.DRADEREX_BiosReplace2Btn.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosWhichNmesOKBtn
        '
        Me.DRADEREX_BiosWhichNmesOKBtn.AccessibleName = "DRADEREX_BiosWhichNmesOKBtn"
        Me.DRADEREX_BiosWhichNmesOKBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosWhichNmesOKBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosWhichNmesOKBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosWhichNmesOKBtn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_BiosWhichNmesOKBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSalmon
        Me.DRADEREX_BiosWhichNmesOKBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosWhichNmesOKBtn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosWhichNmesOKBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosWhichNmesOKBtn.Location = New System.Drawing.Point(12, 101)
        Me.DRADEREX_BiosWhichNmesOKBtn.Name = "DRADEREX_BiosWhichNmesOKBtn"
        Me.DRADEREX_BiosWhichNmesOKBtn.Size = New System.Drawing.Size(75, 23)
        Me.DRADEREX_BiosWhichNmesOKBtn.TabIndex = 2
        Me.DRADEREX_BiosWhichNmesOKBtn.Text = "OK"
        Me.DRADEREX_BiosWhichNmesOKBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosWhichNmesCnclBtn
        '
        Me.DRADEREX_BiosWhichNmesCnclBtn.AccessibleName = "DRADEREX_BiosWhichNmesCnclBtn"
        Me.DRADEREX_BiosWhichNmesCnclBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosWhichNmesCnclBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosWhichNmesCnclBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosWhichNmesCnclBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_BiosWhichNmesCnclBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSalmon
        Me.DRADEREX_BiosWhichNmesCnclBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosWhichNmesCnclBtn.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_BiosWhichNmesCnclBtn.Location = New System.Drawing.Point(93, 101)
        Me.DRADEREX_BiosWhichNmesCnclBtn.Name = "DRADEREX_BiosWhichNmesCnclBtn"
        Me.DRADEREX_BiosWhichNmesCnclBtn.Size = New System.Drawing.Size(75, 23)
        Me.DRADEREX_BiosWhichNmesCnclBtn.TabIndex = 3
        Me.DRADEREX_BiosWhichNmesCnclBtn.Text = "Cancel"
        Me.DRADEREX_BiosWhichNmesCnclBtn.UseVisualStyleBackColor = False
        '
        'NamesSwitchr
        '
        Me.NamesSwitchr.AccessibleName = "NamesSwitchr.Text"
        Me.NamesSwitchr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.NamesSwitchr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NamesSwitchr.Location = New System.Drawing.Point(32, 72)
        Me.NamesSwitchr.Name = "NamesSwitchr"
        Me.NamesSwitchr.Size = New System.Drawing.Size(123, 23)
        Me.NamesSwitchr.TabIndex = 25
        Me.NamesSwitchr.Text = "Switch Names 1 and 2"
        Me.NamesSwitchr.UseVisualStyleBackColor = True
        '
        'DRADEREX_BiosWhichNmes
        '
        Me.AcceptButton = Me.DRADEREX_BiosWhichNmesOKBtn
        Me.AccessibleName = "DRADEREX_BiosWhichNmes"
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_BiosWhichNmesCnclBtn
        Me.ClientSize = New System.Drawing.Size(180, 127)
        Me.Controls.Add(Me.NamesSwitchr)
        Me.Controls.Add(Me.DRADEREX_BiosWhichNmesCnclBtn)
        Me.Controls.Add(Me.DRADEREX_BiosWhichNmesOKBtn)
        Me.Controls.Add(Me.DRADEREX_BiosReplace2Btn)
        Me.Controls.Add(Me.DRADEREX_BiosNmesChnge)
        Me.Controls.Add(Me.DRADEREX_BiosReplace1Btn)
        Me.Controls.Add(Me.DRADEREX_ChooseTitle)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosWhichNmes"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_ChooseTitle As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_BiosNmesChnge As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_BiosReplace1Btn As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_BiosReplace2Btn As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_BiosWhichNmesOKBtn As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosWhichNmesCnclBtn As System.Windows.Forms.Button
    Protected WithEvents NamesSwitchr As System.Windows.Forms.Button
End Class
