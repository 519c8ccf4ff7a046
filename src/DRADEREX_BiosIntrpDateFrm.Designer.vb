<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosIntrpDateFrm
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
        Me.ChooseInitrpDate = New System.Windows.Forms.TextBox
        Me.DRADEREXBiosIntrpStartDate = New System.Windows.Forms.DateTimePicker
        Me.DRADEREX_BiosIntrpDateOK_Bttn = New System.Windows.Forms.Button
        Me.IntrpDateCancel_Bttn = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ChooseInitrpDate
        '
        Me.ChooseInitrpDate.AccessibleName = "ChooseInitrpDate"
        Me.ChooseInitrpDate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ChooseInitrpDate.BackColor = System.Drawing.Color.White
        Me.ChooseInitrpDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChooseInitrpDate.CausesValidation = False
        Me.ChooseInitrpDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChooseInitrpDate.ForeColor = System.Drawing.Color.Black
        Me.ChooseInitrpDate.HideSelection = False
        Me.ChooseInitrpDate.Location = New System.Drawing.Point(13, 1)
        Me.ChooseInitrpDate.MaxLength = 19
        Me.ChooseInitrpDate.Name = "ChooseInitrpDate"
        Me.ChooseInitrpDate.ReadOnly = True
        Me.ChooseInitrpDate.Size = New System.Drawing.Size(100, 13)
        Me.ChooseInitrpDate.TabIndex = 6
        Me.ChooseInitrpDate.TabStop = False
        Me.ChooseInitrpDate.Text = "Choose start date"
        Me.ChooseInitrpDate.WordWrap = False
        '
        'DRADEREXBiosIntrpStartDate
        '
        Me.DRADEREXBiosIntrpStartDate.AccessibleName = "DRADEREXBiosIntrpStartDate"
        Me.DRADEREXBiosIntrpStartDate.AccessibleRole = System.Windows.Forms.AccessibleRole.Indicator
        Me.DRADEREXBiosIntrpStartDate.CalendarFont = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREXBiosIntrpStartDate.CalendarForeColor = System.Drawing.Color.Black
        Me.DRADEREXBiosIntrpStartDate.CalendarMonthBackground = System.Drawing.Color.White
        Me.DRADEREXBiosIntrpStartDate.CalendarTitleBackColor = System.Drawing.Color.LightSkyBlue
        Me.DRADEREXBiosIntrpStartDate.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.DRADEREXBiosIntrpStartDate.CalendarTrailingForeColor = System.Drawing.Color.Gray
        Me.DRADEREXBiosIntrpStartDate.Checked = False
        Me.DRADEREXBiosIntrpStartDate.CustomFormat = ""
        Me.DRADEREXBiosIntrpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DRADEREXBiosIntrpStartDate.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DRADEREXBiosIntrpStartDate.Location = New System.Drawing.Point(9, 15)
        Me.DRADEREXBiosIntrpStartDate.Name = "DRADEREXBiosIntrpStartDate"
        Me.DRADEREXBiosIntrpStartDate.Size = New System.Drawing.Size(111, 20)
        Me.DRADEREXBiosIntrpStartDate.TabIndex = 0
        '
        'DRADEREX_BiosIntrpDateOK_Bttn
        '
        Me.DRADEREX_BiosIntrpDateOK_Bttn.AccessibleName = "DRADEREX_BiosIntrpDateOK_Bttn"
        Me.DRADEREX_BiosIntrpDateOK_Bttn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosIntrpDateOK_Bttn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosIntrpDateOK_Bttn.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosIntrpDateOK_Bttn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DRADEREX_BiosIntrpDateOK_Bttn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_BiosIntrpDateOK_Bttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DRADEREX_BiosIntrpDateOK_Bttn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosIntrpDateOK_Bttn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosIntrpDateOK_Bttn.Location = New System.Drawing.Point(9, 41)
        Me.DRADEREX_BiosIntrpDateOK_Bttn.Name = "DRADEREX_BiosIntrpDateOK_Bttn"
        Me.DRADEREX_BiosIntrpDateOK_Bttn.Size = New System.Drawing.Size(37, 23)
        Me.DRADEREX_BiosIntrpDateOK_Bttn.TabIndex = 1
        Me.DRADEREX_BiosIntrpDateOK_Bttn.Text = "OK"
        Me.DRADEREX_BiosIntrpDateOK_Bttn.UseVisualStyleBackColor = False
        '
        'IntrpDateCancel_Bttn
        '
        Me.IntrpDateCancel_Bttn.AccessibleName = "IntrpDateCancel_Bttn"
        Me.IntrpDateCancel_Bttn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.IntrpDateCancel_Bttn.AutoSize = True
        Me.IntrpDateCancel_Bttn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.IntrpDateCancel_Bttn.BackColor = System.Drawing.Color.White
        Me.IntrpDateCancel_Bttn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.IntrpDateCancel_Bttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.IntrpDateCancel_Bttn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.IntrpDateCancel_Bttn.ForeColor = System.Drawing.Color.Red
        Me.IntrpDateCancel_Bttn.Location = New System.Drawing.Point(64, 41)
        Me.IntrpDateCancel_Bttn.Name = "IntrpDateCancel_Bttn"
        Me.IntrpDateCancel_Bttn.Size = New System.Drawing.Size(56, 23)
        Me.IntrpDateCancel_Bttn.TabIndex = 3
        Me.IntrpDateCancel_Bttn.Text = "Cancel"
        Me.IntrpDateCancel_Bttn.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosIntrpDateFrm
        '
        Me.AcceptButton = Me.DRADEREX_BiosIntrpDateOK_Bttn
        Me.AccessibleName = "IntrpDateFrm"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.IntrpDateCancel_Bttn
        Me.ClientSize = New System.Drawing.Size(129, 64)
        Me.Controls.Add(Me.IntrpDateCancel_Bttn)
        Me.Controls.Add(Me.DRADEREX_BiosIntrpDateOK_Bttn)
        Me.Controls.Add(Me.DRADEREXBiosIntrpStartDate)
        Me.Controls.Add(Me.ChooseInitrpDate)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosIntrpDateFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents ChooseInitrpDate As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_BiosIntrpDateOK_Bttn As System.Windows.Forms.Button
    Protected WithEvents IntrpDateCancel_Bttn As System.Windows.Forms.Button
    Public WithEvents DRADEREXBiosIntrpStartDate As System.Windows.Forms.DateTimePicker
End Class
