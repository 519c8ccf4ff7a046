<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosNameEnter2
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

    'Required by the Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DRADEREX_BiosDataEntr2Cancel = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosDataEntr2OK = New System.Windows.Forms.Button()
        Me.EntrName2Lbl = New System.Windows.Forms.Label()
        Me.DRADEREX_BiosNme2Input = New System.Windows.Forms.TextBox()
        Me.BrthDte2Lbl = New System.Windows.Forms.Label()
        Me.BiosDOBPckr2 = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.52083!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.47917!))
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_BiosDataEntr2Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_BiosDataEntr2OK, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 68)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(185, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DRADEREX_BiosDataEntr2Cancel
        '
        Me.DRADEREX_BiosDataEntr2Cancel.AccessibleName = "DRADEREX_BiosDataEntr2Cancel"
        Me.DRADEREX_BiosDataEntr2Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosDataEntr2Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_BiosDataEntr2Cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosDataEntr2Cancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosDataEntr2Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_BiosDataEntr2Cancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosDataEntr2Cancel.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_BiosDataEntr2Cancel.Location = New System.Drawing.Point(96, 4)
        Me.DRADEREX_BiosDataEntr2Cancel.Name = "DRADEREX_BiosDataEntr2Cancel"
        Me.DRADEREX_BiosDataEntr2Cancel.Size = New System.Drawing.Size(86, 21)
        Me.DRADEREX_BiosDataEntr2Cancel.TabIndex = 3
        Me.DRADEREX_BiosDataEntr2Cancel.Text = "Cancel"
        Me.DRADEREX_BiosDataEntr2Cancel.UseVisualStyleBackColor = False
        '
        'DRADEREX_BiosDataEntr2OK
        '
        Me.DRADEREX_BiosDataEntr2OK.AccessibleName = "DRADEREX_BiosDataEntr2OK"
        Me.DRADEREX_BiosDataEntr2OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosDataEntr2OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_BiosDataEntr2OK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosDataEntr2OK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosDataEntr2OK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosDataEntr2OK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosDataEntr2OK.Location = New System.Drawing.Point(7, 3)
        Me.DRADEREX_BiosDataEntr2OK.Name = "DRADEREX_BiosDataEntr2OK"
        Me.DRADEREX_BiosDataEntr2OK.Size = New System.Drawing.Size(78, 23)
        Me.DRADEREX_BiosDataEntr2OK.TabIndex = 2
        Me.DRADEREX_BiosDataEntr2OK.Text = "OK"
        Me.DRADEREX_BiosDataEntr2OK.UseVisualStyleBackColor = False
        '
        'EntrName2Lbl
        '
        Me.EntrName2Lbl.AccessibleName = "EntrName2Lbl"
        Me.EntrName2Lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.EntrName2Lbl.AutoSize = True
        Me.EntrName2Lbl.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntrName2Lbl.Location = New System.Drawing.Point(43, 0)
        Me.EntrName2Lbl.Name = "EntrName2Lbl"
        Me.EntrName2Lbl.Size = New System.Drawing.Size(123, 14)
        Me.EntrName2Lbl.TabIndex = 15
        Me.EntrName2Lbl.Text = "Enter a second name"
        Me.EntrName2Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DRADEREX_BiosNme2Input
        '
        Me.DRADEREX_BiosNme2Input.AcceptsTab = True
        Me.DRADEREX_BiosNme2Input.AccessibleName = "DRADEREX_BiosNme2Input.Text"
        Me.DRADEREX_BiosNme2Input.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosNme2Input.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosNme2Input.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosNme2Input.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BiosNme2Input.HideSelection = False
        Me.DRADEREX_BiosNme2Input.Location = New System.Drawing.Point(4, 16)
        Me.DRADEREX_BiosNme2Input.MaxLength = 35
        Me.DRADEREX_BiosNme2Input.Name = "DRADEREX_BiosNme2Input"
        Me.DRADEREX_BiosNme2Input.Size = New System.Drawing.Size(197, 20)
        Me.DRADEREX_BiosNme2Input.TabIndex = 0
        Me.DRADEREX_BiosNme2Input.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BiosNme2Input.WordWrap = False
        '
        'BrthDte2Lbl
        '
        Me.BrthDte2Lbl.AccessibleName = "BrthDte2Lbl"
        Me.BrthDte2Lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.BrthDte2Lbl.AutoSize = True
        Me.BrthDte2Lbl.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrthDte2Lbl.Location = New System.Drawing.Point(8, 44)
        Me.BrthDte2Lbl.Name = "BrthDte2Lbl"
        Me.BrthDte2Lbl.Size = New System.Drawing.Size(60, 14)
        Me.BrthDte2Lbl.TabIndex = 16
        Me.BrthDte2Lbl.Text = "Birthdate:"
        Me.BrthDte2Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BiosDOBPckr2
        '
        Me.BiosDOBPckr2.AccessibleName = "BiosDOBPckr2.value"
        Me.BiosDOBPckr2.AccessibleRole = System.Windows.Forms.AccessibleRole.Indicator
        Me.BiosDOBPckr2.CalendarForeColor = System.Drawing.Color.White
        Me.BiosDOBPckr2.CalendarMonthBackground = System.Drawing.Color.White
        Me.BiosDOBPckr2.CalendarTitleBackColor = System.Drawing.Color.Gray
        Me.BiosDOBPckr2.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.BiosDOBPckr2.CalendarTrailingForeColor = System.Drawing.Color.Gray
        Me.BiosDOBPckr2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosDOBPckr2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.BiosDOBPckr2.Location = New System.Drawing.Point(74, 42)
        Me.BiosDOBPckr2.Name = "BiosDOBPckr2"
        Me.BiosDOBPckr2.Size = New System.Drawing.Size(101, 20)
        Me.BiosDOBPckr2.TabIndex = 1
        '
        'DRADEREX_BiosNameEnter2
        '
        Me.AcceptButton = Me.DRADEREX_BiosDataEntr2OK
        Me.AccessibleName = "DRADEREX_BiosDataEntr2"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_BiosDataEntr2Cancel
        Me.ClientSize = New System.Drawing.Size(205, 104)
        Me.Controls.Add(Me.BiosDOBPckr2)
        Me.Controls.Add(Me.BrthDte2Lbl)
        Me.Controls.Add(Me.DRADEREX_BiosNme2Input)
        Me.Controls.Add(Me.EntrName2Lbl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_BiosDataEntr2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Second entity"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents DRADEREX_BiosDataEntr2Cancel As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosDataEntr2OK As System.Windows.Forms.Button
    Public WithEvents DRADEREX_BiosNme2Input As System.Windows.Forms.TextBox
    Protected WithEvents BrthDte2Lbl As System.Windows.Forms.Label
    Protected WithEvents EntrName2Lbl As System.Windows.Forms.Label
    Public WithEvents BiosDOBPckr2 As System.Windows.Forms.DateTimePicker
End Class
