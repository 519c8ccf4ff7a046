<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PasswordLabel As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DRADEREX_BiosLbl As System.Windows.Forms.TextBox
        Dim DRADEREX_BiosImageBox As System.Windows.Forms.PictureBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_BiosLogin))
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.UsernameLogIn = New System.Windows.Forms.TextBox()
        Me.DRADEREX_BioPassword = New System.Windows.Forms.TextBox()
        Me.DRADEREX_LogInOKBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_LoginCancelBtn = New System.Windows.Forms.Button()
        Me.BiorhythmsLbl = New System.Windows.Forms.TextBox()
        Me.DRADEREXBiosLogInAbout = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        DRADEREX_BiosLbl = New System.Windows.Forms.TextBox()
        DRADEREX_BiosImageBox = New System.Windows.Forms.PictureBox()
        CType(DRADEREX_BiosImageBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DRADEREX_BiosLbl
        '
        DRADEREX_BiosLbl.AccessibleName = "DRADEREX_BiosLbl"
        DRADEREX_BiosLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        DRADEREX_BiosLbl.BackColor = System.Drawing.Color.NavajoWhite
        DRADEREX_BiosLbl.BorderStyle = System.Windows.Forms.BorderStyle.None
        DRADEREX_BiosLbl.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREX_BiosLbl.ForeColor = System.Drawing.Color.MediumBlue
        DRADEREX_BiosLbl.Location = New System.Drawing.Point(4, -4)
        DRADEREX_BiosLbl.Margin = New System.Windows.Forms.Padding(4)
        DRADEREX_BiosLbl.Multiline = True
        DRADEREX_BiosLbl.Name = "DRADEREX_BiosLbl"
        DRADEREX_BiosLbl.Size = New System.Drawing.Size(203, 42)
        DRADEREX_BiosLbl.TabIndex = 6
        DRADEREX_BiosLbl.Text = "Cosmic Cycle Studio"
        DRADEREX_BiosLbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AddHandler DRADEREX_BiosLbl.TextChanged, AddressOf Me.TextBox1_TextChanged
        '
        'DRADEREX_BiosImageBox
        '
        DRADEREX_BiosImageBox.AccessibleName = "DRADEREX_BiosImageBox"
        DRADEREX_BiosImageBox.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        DRADEREX_BiosImageBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        DRADEREX_BiosImageBox.Image = CType(resources.GetObject("DRADEREX_BiosImageBox.Image"), System.Drawing.Image)
        DRADEREX_BiosImageBox.Location = New System.Drawing.Point(4, 86)
        DRADEREX_BiosImageBox.Margin = New System.Windows.Forms.Padding(4)
        DRADEREX_BiosImageBox.Name = "DRADEREX_BiosImageBox"
        DRADEREX_BiosImageBox.Size = New System.Drawing.Size(206, 54)
        DRADEREX_BiosImageBox.TabIndex = 0
        DRADEREX_BiosImageBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.AccessibleName = "UsernameLabel"
        Me.UsernameLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.UsernameLabel.Location = New System.Drawing.Point(215, -4)
        Me.UsernameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(89, 17)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "&User name"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(215, 46)
        Me.PasswordLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(89, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "&Password"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UsernameLogIn
        '
        Me.UsernameLogIn.AcceptsReturn = True
        Me.UsernameLogIn.AcceptsTab = True
        Me.UsernameLogIn.AccessibleName = "UsernameLogIn.Text"
        Me.UsernameLogIn.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.UsernameLogIn.Location = New System.Drawing.Point(219, 17)
        Me.UsernameLogIn.Margin = New System.Windows.Forms.Padding(4)
        Me.UsernameLogIn.MaxLength = 25
        Me.UsernameLogIn.Name = "UsernameLogIn"
        Me.UsernameLogIn.Size = New System.Drawing.Size(212, 22)
        Me.UsernameLogIn.TabIndex = 1
        Me.UsernameLogIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_BioPassword
        '
        Me.DRADEREX_BioPassword.AcceptsReturn = True
        Me.DRADEREX_BioPassword.AccessibleName = "DRADEREX_BioPassword"
        Me.DRADEREX_BioPassword.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BioPassword.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BioPassword.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BioPassword.Location = New System.Drawing.Point(219, 73)
        Me.DRADEREX_BioPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.DRADEREX_BioPassword.MaxLength = 25
        Me.DRADEREX_BioPassword.Name = "DRADEREX_BioPassword"
        Me.DRADEREX_BioPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.DRADEREX_BioPassword.Size = New System.Drawing.Size(208, 22)
        Me.DRADEREX_BioPassword.TabIndex = 2
        Me.DRADEREX_BioPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BioPassword.WordWrap = False
        '
        'DRADEREX_LogInOKBtn
        '
        Me.DRADEREX_LogInOKBtn.AccessibleName = "DRADEREX_LogInOKBtn"
        Me.DRADEREX_LogInOKBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_LogInOKBtn.AutoSize = True
        Me.DRADEREX_LogInOKBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_LogInOKBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_LogInOKBtn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_LogInOKBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_LogInOKBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_LogInOKBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_LogInOKBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_LogInOKBtn.Location = New System.Drawing.Point(219, 105)
        Me.DRADEREX_LogInOKBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.DRADEREX_LogInOKBtn.Name = "DRADEREX_LogInOKBtn"
        Me.DRADEREX_LogInOKBtn.Size = New System.Drawing.Size(40, 27)
        Me.DRADEREX_LogInOKBtn.TabIndex = 3
        Me.DRADEREX_LogInOKBtn.Text = "&OK"
        Me.DRADEREX_LogInOKBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_LoginCancelBtn
        '
        Me.DRADEREX_LoginCancelBtn.AccessibleName = "DRADEREX_LoginCancelBtn"
        Me.DRADEREX_LoginCancelBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_LoginCancelBtn.AutoSize = True
        Me.DRADEREX_LoginCancelBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_LoginCancelBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_LoginCancelBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DRADEREX_LoginCancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_LoginCancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DRADEREX_LoginCancelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_LoginCancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_LoginCancelBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_LoginCancelBtn.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_LoginCancelBtn.Location = New System.Drawing.Point(349, 105)
        Me.DRADEREX_LoginCancelBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.DRADEREX_LoginCancelBtn.Name = "DRADEREX_LoginCancelBtn"
        Me.DRADEREX_LoginCancelBtn.Size = New System.Drawing.Size(67, 27)
        Me.DRADEREX_LoginCancelBtn.TabIndex = 4
        Me.DRADEREX_LoginCancelBtn.Text = "&Cancel"
        Me.DRADEREX_LoginCancelBtn.UseVisualStyleBackColor = False
        '
        'BiorhythmsLbl
        '
        Me.BiorhythmsLbl.AccessibleName = "BiorhythmsLbl"
        Me.BiorhythmsLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.BiorhythmsLbl.BackColor = System.Drawing.Color.NavajoWhite
        Me.BiorhythmsLbl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BiorhythmsLbl.Font = New System.Drawing.Font("Times New Roman", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiorhythmsLbl.ForeColor = System.Drawing.Color.MediumBlue
        Me.BiorhythmsLbl.Location = New System.Drawing.Point(7, 58)
        Me.BiorhythmsLbl.Margin = New System.Windows.Forms.Padding(4)
        Me.BiorhythmsLbl.Name = "BiorhythmsLbl"
        Me.BiorhythmsLbl.Size = New System.Drawing.Size(203, 20)
        Me.BiorhythmsLbl.TabIndex = 7
        Me.BiorhythmsLbl.Text = "Biorhythms"
        Me.BiorhythmsLbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREXBiosLogInAbout
        '
        Me.DRADEREXBiosLogInAbout.AccessibleName = "DRADEREXBiosLogInAbout"
        Me.DRADEREXBiosLogInAbout.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREXBiosLogInAbout.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREXBiosLogInAbout.BackColor = System.Drawing.Color.Linen
        Me.DRADEREXBiosLogInAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREXBiosLogInAbout.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREXBiosLogInAbout.Location = New System.Drawing.Point(272, 105)
        Me.DRADEREXBiosLogInAbout.Margin = New System.Windows.Forms.Padding(4)
        Me.DRADEREXBiosLogInAbout.Name = "DRADEREXBiosLogInAbout"
        Me.DRADEREXBiosLogInAbout.Size = New System.Drawing.Size(69, 28)
        Me.DRADEREXBiosLogInAbout.TabIndex = 8
        Me.DRADEREXBiosLogInAbout.Text = "About"
        Me.DRADEREXBiosLogInAbout.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Patent #US-2018-0060515-A1"
        '
        'DRADEREX_BiosLogin
        '
        Me.AcceptButton = Me.DRADEREX_LogInOKBtn
        Me.AccessibleName = "DRADEREX_BiosLogin"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CancelButton = Me.DRADEREX_LoginCancelBtn
        Me.ClientSize = New System.Drawing.Size(435, 145)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DRADEREXBiosLogInAbout)
        Me.Controls.Add(Me.BiorhythmsLbl)
        Me.Controls.Add(DRADEREX_BiosLbl)
        Me.Controls.Add(Me.DRADEREX_LoginCancelBtn)
        Me.Controls.Add(Me.DRADEREX_LogInOKBtn)
        Me.Controls.Add(Me.DRADEREX_BioPassword)
        Me.Controls.Add(Me.UsernameLogIn)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(DRADEREX_BiosImageBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX Biorhythms Login"
        CType(DRADEREX_BiosImageBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents BiorhythmsLbl As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_LoginCancelBtn As System.Windows.Forms.Button
    Public WithEvents UsernameLogIn As System.Windows.Forms.TextBox
    Protected WithEvents UsernameLabel As System.Windows.Forms.Label
    Public WithEvents DRADEREX_BioPassword As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_LogInOKBtn As System.Windows.Forms.Button
    Friend WithEvents DRADEREXBiosLogInAbout As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
