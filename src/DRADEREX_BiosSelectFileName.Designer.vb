<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosSelectFileName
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BiosNamesList = New System.Windows.Forms.ComboBox()
        Me.AstroMailTo = New System.Windows.Forms.Label()
        Me.BiosBData_QUIT = New System.Windows.Forms.Button()
        Me.BiosBName_OK = New System.Windows.Forms.Button()
        Me.DRADEREX_Patent2 = New System.Windows.Forms.TextBox()
        Dim ClientNameLabel As System.Windows.Forms.Label
        ClientNameLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ClientNameLabel
        '
        ClientNameLabel.AutoSize = True
        ClientNameLabel.CausesValidation = False
        ClientNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClientNameLabel.ForeColor = System.Drawing.Color.Blue
        ClientNameLabel.Location = New System.Drawing.Point(99, -2)
        ClientNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ClientNameLabel.Name = "ClientNameLabel"
        ClientNameLabel.Size = New System.Drawing.Size(95, 17)
        ClientNameLabel.TabIndex = 25
        ClientNameLabel.Text = "Choose name"
        ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        AddHandler ClientNameLabel.Click, AddressOf Me.ClientNameLabel_Click
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.TextBox1.Location = New System.Drawing.Point(103, 43)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(184, 23)
        Me.TextBox1.TabIndex = 28
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "feedback@mail.example"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BiosNamesList
        '
        Me.BiosNamesList.AccessibleDescription = "BiosNamesList.Text=BiosNamesList.SelectedItem"
        Me.BiosNamesList.AccessibleName = "BiosNamesList.Text=BiosNamesList.SelectedItem"
        Me.BiosNamesList.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.BiosNamesList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BiosNamesList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BiosNamesList.BackColor = System.Drawing.Color.White
        Me.BiosNamesList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BiosNamesList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BiosNamesList.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosNamesList.ForeColor = System.Drawing.Color.Black
        Me.BiosNamesList.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BiosNamesList.Location = New System.Drawing.Point(5, 17)
        Me.BiosNamesList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BiosNamesList.MaxDropDownItems = 10
        Me.BiosNamesList.MaxLength = 25
        Me.BiosNamesList.Name = "BiosNamesList"
        Me.BiosNamesList.Size = New System.Drawing.Size(281, 23)
        Me.BiosNamesList.Sorted = True
        Me.BiosNamesList.TabIndex = 1
        '
        'AstroMailTo
        '
        Me.AstroMailTo.AutoSize = True
        Me.AstroMailTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AstroMailTo.Location = New System.Drawing.Point(1, 47)
        Me.AstroMailTo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AstroMailTo.Name = "AstroMailTo"
        Me.AstroMailTo.Size = New System.Drawing.Size(102, 17)
        Me.AstroMailTo.TabIndex = 24
        Me.AstroMailTo.Text = "Comments to:  "
        '
        'BiosBData_QUIT
        '
        Me.BiosBData_QUIT.AccessibleName = "BiosBData_QUIT"
        Me.BiosBData_QUIT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BiosBData_QUIT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BiosBData_QUIT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BiosBData_QUIT.BackColor = System.Drawing.Color.White
        Me.BiosBData_QUIT.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BiosBData_QUIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosBData_QUIT.ForeColor = System.Drawing.Color.Red
        Me.BiosBData_QUIT.Location = New System.Drawing.Point(199, 92)
        Me.BiosBData_QUIT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BiosBData_QUIT.Name = "BiosBData_QUIT"
        Me.BiosBData_QUIT.Size = New System.Drawing.Size(89, 28)
        Me.BiosBData_QUIT.TabIndex = 3
        Me.BiosBData_QUIT.Text = "Cancel"
        Me.BiosBData_QUIT.UseVisualStyleBackColor = False
        '
        'BiosBName_OK
        '
        Me.BiosBName_OK.AccessibleDescription = "BiosBName_OK"
        Me.BiosBName_OK.AccessibleName = "BiosBName_OK"
        Me.BiosBName_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BiosBName_OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BiosBName_OK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BiosBName_OK.BackColor = System.Drawing.Color.White
        Me.BiosBName_OK.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosBName_OK.ForeColor = System.Drawing.Color.Blue
        Me.BiosBName_OK.Location = New System.Drawing.Point(5, 92)
        Me.BiosBName_OK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BiosBName_OK.Name = "BiosBName_OK"
        Me.BiosBName_OK.Size = New System.Drawing.Size(89, 28)
        Me.BiosBName_OK.TabIndex = 2
        Me.BiosBName_OK.Text = "OK"
        Me.BiosBName_OK.UseVisualStyleBackColor = False
        '
        'DRADEREX_Patent2
        '
        Me.DRADEREX_Patent2.AccessibleDescription = "DRADEREX_Patent2Nmbr"
        Me.DRADEREX_Patent2.AccessibleName = "DRADEREX_Patent2Nmbr"
        Me.DRADEREX_Patent2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_Patent2.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_Patent2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DRADEREX_Patent2.CausesValidation = False
        Me.DRADEREX_Patent2.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_Patent2.Location = New System.Drawing.Point(33, 75)
        Me.DRADEREX_Patent2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DRADEREX_Patent2.Name = "DRADEREX_Patent2"
        Me.DRADEREX_Patent2.ReadOnly = True
        Me.DRADEREX_Patent2.Size = New System.Drawing.Size(227, 15)
        Me.DRADEREX_Patent2.TabIndex = 29
        Me.DRADEREX_Patent2.TabStop = False
        Me.DRADEREX_Patent2.Text = "Patent # US-2018-0060515-A1"
        Me.DRADEREX_Patent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_Patent2.WordWrap = False
        '
        'DRADEREX_BiosSelectFileName
        '
        Me.AcceptButton = Me.BiosBName_OK
        Me.AccessibleName = "DRADEREX_BiosDataEntrB"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.BiosBData_QUIT
        Me.ClientSize = New System.Drawing.Size(293, 123)
        Me.Controls.Add(Me.DRADEREX_Patent2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BiosNamesList)
        Me.Controls.Add(Me.AstroMailTo)
        Me.Controls.Add(Me.BiosBData_QUIT)
        Me.Controls.Add(Me.BiosBName_OK)
        Me.Controls.Add(ClientNameLabel)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosSelectFileName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Protected WithEvents BiosBName_OK As System.Windows.Forms.Button
    Protected WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected WithEvents BiosBData_QUIT As System.Windows.Forms.Button
    Protected WithEvents AstroMailTo As System.Windows.Forms.Label
    Protected Friend WithEvents BiosNamesList As System.Windows.Forms.ComboBox
    Protected WithEvents DRADEREX_Patent2 As System.Windows.Forms.TextBox
End Class
