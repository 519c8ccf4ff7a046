<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_BiosSearchNmeEntr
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
        Me.DRADEREX_BiosSrchNmeInput = New System.Windows.Forms.TextBox()
        Me.EntrName2Lbl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DRADEREX_BiosDataEntr2Cancel = New System.Windows.Forms.Button()
        Me.DRADEREX_BiosSrchNmeGO = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DRADEREX_BiosSrchNmeInput
        '
        Me.DRADEREX_BiosSrchNmeInput.AcceptsReturn = true
        Me.DRADEREX_BiosSrchNmeInput.AcceptsTab = true
        Me.DRADEREX_BiosSrchNmeInput.AccessibleDescription = "DRADEREX_BiosSrchNmeInput.Text"
        Me.DRADEREX_BiosSrchNmeInput.AccessibleName = "DRADEREX_BiosSrchNmeInput.Text"
        Me.DRADEREX_BiosSrchNmeInput.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosSrchNmeInput.BackColor = System.Drawing.Color.SeaShell
        Me.DRADEREX_BiosSrchNmeInput.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DRADEREX_BiosSrchNmeInput.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DRADEREX_BiosSrchNmeInput.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_BiosSrchNmeInput.HideSelection = false
        Me.DRADEREX_BiosSrchNmeInput.Location = New System.Drawing.Point(12, 24)
        Me.DRADEREX_BiosSrchNmeInput.MaxLength = 35
        Me.DRADEREX_BiosSrchNmeInput.Name = "DRADEREX_BiosSrchNmeInput"
        Me.DRADEREX_BiosSrchNmeInput.Size = New System.Drawing.Size(197, 20)
        Me.DRADEREX_BiosSrchNmeInput.TabIndex = 1
        Me.DRADEREX_BiosSrchNmeInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BiosSrchNmeInput.WordWrap = false
        '
        'EntrName2Lbl
        '
        Me.EntrName2Lbl.AccessibleName = "EntrName2Lbl"
        Me.EntrName2Lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.EntrName2Lbl.AutoSize = true
        Me.EntrName2Lbl.Font = New System.Drawing.Font("Arial", 8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.EntrName2Lbl.Location = New System.Drawing.Point(46, 7)
        Me.EntrName2Lbl.Name = "EntrName2Lbl"
        Me.EntrName2Lbl.Size = New System.Drawing.Size(120, 14)
        Me.EntrName2Lbl.TabIndex = 20
        Me.EntrName2Lbl.Text = "Enter a search name"
        Me.EntrName2Lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.52083!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.47917!))
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_BiosDataEntr2Cancel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_BiosSrchNmeGO, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(185, 40)
        Me.TableLayoutPanel1.TabIndex = 18
        '
        'DRADEREX_BiosDataEntr2Cancel
        '
        Me.DRADEREX_BiosDataEntr2Cancel.AccessibleDescription = "DRADEREX_BiosSrchNmeCancel"
        Me.DRADEREX_BiosDataEntr2Cancel.AccessibleName = "DRADEREX_BiosSrchNmeCancel"
        Me.DRADEREX_BiosDataEntr2Cancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosDataEntr2Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_BiosDataEntr2Cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosDataEntr2Cancel.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosDataEntr2Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_BiosDataEntr2Cancel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DRADEREX_BiosDataEntr2Cancel.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_BiosDataEntr2Cancel.Location = New System.Drawing.Point(96, 9)
        Me.DRADEREX_BiosDataEntr2Cancel.Name = "DRADEREX_BiosDataEntr2Cancel"
        Me.DRADEREX_BiosDataEntr2Cancel.Size = New System.Drawing.Size(86, 21)
        Me.DRADEREX_BiosDataEntr2Cancel.TabIndex = 3
        Me.DRADEREX_BiosDataEntr2Cancel.Text = "Cancel"
        Me.DRADEREX_BiosDataEntr2Cancel.UseVisualStyleBackColor = false
        '
        'DRADEREX_BiosSrchNmeGO
        '
        Me.DRADEREX_BiosSrchNmeGO.AccessibleDescription = "DRADEREX_BiosSrchNmeGO"
        Me.DRADEREX_BiosSrchNmeGO.AccessibleName = "DRADEREX_BiosSrchNmeGO"
        Me.DRADEREX_BiosSrchNmeGO.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosSrchNmeGO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_BiosSrchNmeGO.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_BiosSrchNmeGO.BackColor = System.Drawing.Color.White
        Me.DRADEREX_BiosSrchNmeGO.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DRADEREX_BiosSrchNmeGO.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosSrchNmeGO.Location = New System.Drawing.Point(7, 8)
        Me.DRADEREX_BiosSrchNmeGO.Name = "DRADEREX_BiosSrchNmeGO"
        Me.DRADEREX_BiosSrchNmeGO.Size = New System.Drawing.Size(78, 23)
        Me.DRADEREX_BiosSrchNmeGO.TabIndex = 2
        Me.DRADEREX_BiosSrchNmeGO.Text = "Get name"
        Me.DRADEREX_BiosSrchNmeGO.UseVisualStyleBackColor = false
        '
        'DRADEREX_BiosSearchNmeEntr
        '
        Me.AcceptButton = Me.DRADEREX_BiosSrchNmeGO
        Me.AccessibleDescription = "DRADEREX_BiosSearchNmeEnter"
        Me.AccessibleName = "DRADEREX_BiosSearchNmeEnter"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_BiosDataEntr2Cancel
        Me.ClientSize = New System.Drawing.Size(219, 102)
        Me.Controls.Add(Me.DRADEREX_BiosSrchNmeInput)
        Me.Controls.Add(Me.EntrName2Lbl)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "DRADEREX_BiosSearchNmeEntr"
        Me.Text = "Search Name"
        Me.TopMost = true
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Public WithEvents DRADEREX_BiosSrchNmeInput As System.Windows.Forms.TextBox
    Protected WithEvents EntrName2Lbl As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents DRADEREX_BiosDataEntr2Cancel As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosSrchNmeGO As System.Windows.Forms.Button
End Class
