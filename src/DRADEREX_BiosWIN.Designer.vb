<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosWIN
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Patent1Nmbr As System.Windows.Forms.TextBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_BiosWIN))
        Me.DRADEREX_NewNmeBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosAbout = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosStartCancel = New System.Windows.Forms.Button()
        Me.DRADEREX_FileNmesBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_ChooseTitle = New System.Windows.Forms.TextBox()
        Me.BiosNameFrom = New System.Windows.Forms.TextBox()
        Patent1Nmbr = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Patent1Nmbr
        '
        Patent1Nmbr.AccessibleDescription = "DRADEREX_Patent1Nmbr"
        Patent1Nmbr.AccessibleName = "DRADEREX_Patent1Nmbr"
        Patent1Nmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Patent1Nmbr.BackColor = System.Drawing.Color.NavajoWhite
        Patent1Nmbr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Patent1Nmbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Patent1Nmbr.ForeColor = System.Drawing.Color.Black
        Patent1Nmbr.HideSelection = False
        Patent1Nmbr.Location = New System.Drawing.Point(-7, 24)
        Patent1Nmbr.MaxLength = 28
        Patent1Nmbr.Name = "DRADEREX_Patent1"
        Patent1Nmbr.ReadOnly = True
        Patent1Nmbr.Size = New System.Drawing.Size(158, 12)
        Patent1Nmbr.TabIndex = 23
        Patent1Nmbr.TabStop = False
        Patent1Nmbr.Text = "Patent # US-2018-0060515-A1"
        Patent1Nmbr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_NewNmeBtn
        '
        Me.DRADEREX_NewNmeBtn.AccessibleName = "DRADEREX_NewNmeBtn"
        Me.DRADEREX_NewNmeBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_NewNmeBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_NewNmeBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_NewNmeBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_NewNmeBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DRADEREX_NewNmeBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_NewNmeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_NewNmeBtn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_NewNmeBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_NewNmeBtn.Location = New System.Drawing.Point(3, 61)
        Me.DRADEREX_NewNmeBtn.Name = "DRADEREX_NewNmeBtn"
        Me.DRADEREX_NewNmeBtn.Size = New System.Drawing.Size(65, 20)
        Me.DRADEREX_NewNmeBtn.TabIndex = 0
        Me.DRADEREX_NewNmeBtn.Text = "Enter name"
        Me.DRADEREX_NewNmeBtn.UseCompatibleTextRendering = True
        Me.DRADEREX_NewNmeBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosAbout
        '
        Me.DRADEREX_BiosAbout.AccessibleDescription = "DRADEREX_BiosAbout"
        Me.DRADEREX_BiosAbout.AccessibleName = "DRADEREX_BiosAbout"
        Me.DRADEREX_BiosAbout.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosAbout.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosAbout.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosAbout.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosAbout.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosAbout.Location = New System.Drawing.Point(3, 87)
        Me.DRADEREX_BiosAbout.Name = "DRADEREX_BiosAbout"
        Me.DRADEREX_BiosAbout.Size = New System.Drawing.Size(65, 23)
        Me.DRADEREX_BiosAbout.TabIndex = 2
        Me.DRADEREX_BiosAbout.Text = "About"
        Me.DRADEREX_BiosAbout.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosStartCancel
        '
        Me.DRADEREX_BiosStartCancel.AccessibleName = "DRADEREX_BiosStartCancel"
        Me.DRADEREX_BiosStartCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosStartCancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosStartCancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosStartCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_BiosStartCancel.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosStartCancel.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_BiosStartCancel.Location = New System.Drawing.Point(74, 87)
        Me.DRADEREX_BiosStartCancel.Name = "DRADEREX_BiosStartCancel"
        Me.DRADEREX_BiosStartCancel.Size = New System.Drawing.Size(68, 23)
        Me.DRADEREX_BiosStartCancel.TabIndex = 3
        Me.DRADEREX_BiosStartCancel.Text = "Cancel"
        Me.DRADEREX_BiosStartCancel.UseVisualStyleBackColor = False
        '
        'DRADEREX_FileNmesBtn
        '
        Me.DRADEREX_FileNmesBtn.AccessibleDescription = "DRADEREX_FileNmesBtn"
        Me.DRADEREX_FileNmesBtn.AccessibleName = "DRADEREX_FileNmesBtn"
        Me.DRADEREX_FileNmesBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_FileNmesBtn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_FileNmesBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_FileNmesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_FileNmesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_FileNmesBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_FileNmesBtn.Location = New System.Drawing.Point(74, 61)
        Me.DRADEREX_FileNmesBtn.Name = "DRADEREX_FileNmesBtn"
        Me.DRADEREX_FileNmesBtn.Size = New System.Drawing.Size(68, 20)
        Me.DRADEREX_FileNmesBtn.TabIndex = 1
        Me.DRADEREX_FileNmesBtn.Text = "File names"
        Me.DRADEREX_FileNmesBtn.UseVisualStyleBackColor = False
        '
        'DRADEREX_ChooseTitle
        '
        Me.DRADEREX_ChooseTitle.AccessibleName = "DRADEREX_ChooseTitle"
        Me.DRADEREX_ChooseTitle.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_ChooseTitle.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_ChooseTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_ChooseTitle.CausesValidation = False
        Me.DRADEREX_ChooseTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_ChooseTitle.ForeColor = System.Drawing.Color.Purple
        Me.DRADEREX_ChooseTitle.Location = New System.Drawing.Point(3, 7)
        Me.DRADEREX_ChooseTitle.MaxLength = 16
        Me.DRADEREX_ChooseTitle.Name = "DRADEREX_ChooseTitle"
        Me.DRADEREX_ChooseTitle.ReadOnly = True
        Me.DRADEREX_ChooseTitle.Size = New System.Drawing.Size(137, 13)
        Me.DRADEREX_ChooseTitle.TabIndex = 21
        Me.DRADEREX_ChooseTitle.TabStop = False
        Me.DRADEREX_ChooseTitle.Text = "DRADEREX BiosProPC"
        Me.DRADEREX_ChooseTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_ChooseTitle.WordWrap = False
        '
        'BiosNameFrom
        '
        Me.BiosNameFrom.AccessibleName = "BiosNameFrom.Text"
        Me.BiosNameFrom.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.BiosNameFrom.BackColor = System.Drawing.Color.NavajoWhite
        Me.BiosNameFrom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BiosNameFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosNameFrom.Location = New System.Drawing.Point(12, 42)
        Me.BiosNameFrom.Name = "BiosNameFrom"
        Me.BiosNameFrom.Size = New System.Drawing.Size(118, 13)
        Me.BiosNameFrom.TabIndex = 22
        Me.BiosNameFrom.TabStop = False
        Me.BiosNameFrom.Text = "Choose name from:"
        Me.BiosNameFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_BiosWIN
        '
        Me.AcceptButton = Me.DRADEREX_NewNmeBtn
        Me.AccessibleName = "DRADEREX_BiosStart"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_BiosStartCancel
        Me.ClientSize = New System.Drawing.Size(150, 118)
        Me.Controls.Add(Patent1Nmbr)
        Me.Controls.Add(Me.BiosNameFrom)
        Me.Controls.Add(Me.DRADEREX_ChooseTitle)
        Me.Controls.Add(Me.DRADEREX_FileNmesBtn)
        Me.Controls.Add(Me.DRADEREX_BiosStartCancel)
        Me.Controls.Add(Me.DRADEREX_BiosAbout)
        Me.Controls.Add(Me.DRADEREX_NewNmeBtn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosWIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_NewNmeBtn As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosAbout As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosStartCancel As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_ChooseTitle As System.Windows.Forms.TextBox
    Protected Friend WithEvents BiosNameFrom As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_FileNmesBtn As System.Windows.Forms.Button
End Class
