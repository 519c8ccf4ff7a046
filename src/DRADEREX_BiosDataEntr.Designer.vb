<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DRADEREX_BiosDataEntr
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_BiosDataEntr))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DRADEREX_BiosDataOK = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosDataCancel = New System.Windows.Forms.Button()
        Me.EntrNameLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_BiosUserNmeInput1 = New System.Windows.Forms.TextBox()
        Me.BrthDteLbl = New System.Windows.Forms.Label()
        Me.BiosDOBPicker1 = New System.Windows.Forms.DateTimePicker()
        Me.JalraVikPatent = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_BiosDataOK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_BiosDataCancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(32, 95)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DRADEREX_BiosDataOK
        '
        Me.DRADEREX_BiosDataOK.AccessibleName = "DRADEREX_BiosDataOK"
        Me.DRADEREX_BiosDataOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosDataOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_BiosDataOK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosDataOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_BiosDataOK.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosDataOK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosDataOK.Location = New System.Drawing.Point(3, 3)
        Me.DRADEREX_BiosDataOK.Name = "DRADEREX_BiosDataOK"
        Me.DRADEREX_BiosDataOK.Size = New System.Drawing.Size(67, 23)
        Me.DRADEREX_BiosDataOK.TabIndex = 2
        Me.DRADEREX_BiosDataOK.Text = "OK"
        Me.DRADEREX_BiosDataOK.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosDataCancel
        '
        Me.DRADEREX_BiosDataCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_BiosDataCancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosDataCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_BiosDataCancel.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosDataCancel.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_BiosDataCancel.Location = New System.Drawing.Point(76, 3)
        Me.DRADEREX_BiosDataCancel.Name = "DRADEREX_BiosDataCancel"
        Me.DRADEREX_BiosDataCancel.Size = New System.Drawing.Size(67, 23)
        Me.DRADEREX_BiosDataCancel.TabIndex = 3
        Me.DRADEREX_BiosDataCancel.Text = "Cancel"
        Me.DRADEREX_BiosDataCancel.UseVisualStyleBackColor = False
        '
        'EntrNameLbl
        '
        Me.EntrNameLbl.AccessibleName = "EntrNameLbl"
        Me.EntrNameLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.EntrNameLbl.AutoSize = True
        Me.EntrNameLbl.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntrNameLbl.ForeColor = System.Drawing.Color.Blue
        Me.EntrNameLbl.Location = New System.Drawing.Point(71, 20)
        Me.EntrNameLbl.Name = "EntrNameLbl"
        Me.EntrNameLbl.Size = New System.Drawing.Size(71, 12)
        Me.EntrNameLbl.TabIndex = 11
        Me.EntrNameLbl.Text = "Enter a Name"
        Me.EntrNameLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DRADEREX_BiosUserNmeInput1
        '
        Me.DRADEREX_BiosUserNmeInput1.AccessibleName = "DRADEREX_BiosUserNmeInput1.Text"
        Me.DRADEREX_BiosUserNmeInput1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosUserNmeInput1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.DRADEREX_BiosUserNmeInput1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DRADEREX_BiosUserNmeInput1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosUserNmeInput1.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BiosUserNmeInput1.HideSelection = False
        Me.DRADEREX_BiosUserNmeInput1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DRADEREX_BiosUserNmeInput1.Location = New System.Drawing.Point(1, 35)
        Me.DRADEREX_BiosUserNmeInput1.MaxLength = 35
        Me.DRADEREX_BiosUserNmeInput1.Name = "DRADEREX_BiosUserNmeInput1"
        Me.DRADEREX_BiosUserNmeInput1.ShortcutsEnabled = False
        Me.DRADEREX_BiosUserNmeInput1.Size = New System.Drawing.Size(204, 20)
        Me.DRADEREX_BiosUserNmeInput1.TabIndex = 0
        Me.DRADEREX_BiosUserNmeInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BiosUserNmeInput1.WordWrap = False
        '
        'BrthDteLbl
        '
        Me.BrthDteLbl.AccessibleName = "BrthDteLbl"
        Me.BrthDteLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.BrthDteLbl.AutoSize = True
        Me.BrthDteLbl.BackColor = System.Drawing.Color.White
        Me.BrthDteLbl.Font = New System.Drawing.Font("Arial", 7.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrthDteLbl.Location = New System.Drawing.Point(81, 58)
        Me.BrthDteLbl.Name = "BrthDteLbl"
        Me.BrthDteLbl.Size = New System.Drawing.Size(49, 12)
        Me.BrthDteLbl.TabIndex = 12
        Me.BrthDteLbl.Text = "Birthdate"
        Me.BrthDteLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BiosDOBPicker1
        '
        Me.BiosDOBPicker1.AccessibleName = "BiosDOBPicker1"
        Me.BiosDOBPicker1.AccessibleRole = System.Windows.Forms.AccessibleRole.Indicator
        Me.BiosDOBPicker1.CalendarForeColor = System.Drawing.Color.Black
        Me.BiosDOBPicker1.CalendarMonthBackground = System.Drawing.Color.White
        Me.BiosDOBPicker1.CalendarTitleBackColor = System.Drawing.Color.DodgerBlue
        Me.BiosDOBPicker1.Checked = False
        Me.BiosDOBPicker1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosDOBPicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BiosDOBPicker1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.BiosDOBPicker1.Location = New System.Drawing.Point(57, 73)
        Me.BiosDOBPicker1.Name = "BiosDOBPicker1"
        Me.BiosDOBPicker1.Size = New System.Drawing.Size(99, 20)
        Me.BiosDOBPicker1.TabIndex = 1
        Me.BiosDOBPicker1.Value = New Date(2016, 3, 23, 13, 6, 42, 0)
        '
        'JalraVikPatent
        '
        Me.JalraVikPatent.AccessibleDescription = "JalraVikPatentNmbr"
        Me.JalraVikPatent.AccessibleName = "JalraVikPatentNmbr"
        Me.JalraVikPatent.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.JalraVikPatent.BackColor = System.Drawing.Color.NavajoWhite
        Me.JalraVikPatent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.JalraVikPatent.CausesValidation = False
        Me.JalraVikPatent.HideSelection = False
        Me.JalraVikPatent.Location = New System.Drawing.Point(32, 4)
        Me.JalraVikPatent.MaxLength = 28
        Me.JalraVikPatent.Name = "JalraVikPatent"
        Me.JalraVikPatent.ReadOnly = True
        Me.JalraVikPatent.Size = New System.Drawing.Size(159, 13)
        Me.JalraVikPatent.TabIndex = 20
        Me.JalraVikPatent.TabStop = False
        Me.JalraVikPatent.Text = "Patent # US-2018-0060515-A1"
        Me.JalraVikPatent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_BiosDataEntr
        '
        Me.AcceptButton = Me.DRADEREX_BiosDataOK
        Me.AccessibleName = "DRADEREX_BiosDataEntr"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_BiosDataCancel
        Me.ClientSize = New System.Drawing.Size(208, 136)
        Me.Controls.Add(Me.JalraVikPatent)
        Me.Controls.Add(Me.BiosDOBPicker1)
        Me.Controls.Add(Me.BrthDteLbl)
        Me.Controls.Add(Me.DRADEREX_BiosUserNmeInput1)
        Me.Controls.Add(Me.EntrNameLbl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosDataEntr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enter birth data"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents DRADEREX_BiosDataOK As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosDataCancel As System.Windows.Forms.Button
    Public WithEvents DRADEREX_BiosUserNmeInput1 As System.Windows.Forms.TextBox
    Protected WithEvents BrthDteLbl As System.Windows.Forms.Label
    Public WithEvents BiosDOBPicker1 As System.Windows.Forms.DateTimePicker
    Protected WithEvents JalraVikPatent As System.Windows.Forms.TextBox
    Protected WithEvents EntrNameLbl As System.Windows.Forms.Label

End Class
