<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_PickBios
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.DRADEREX_PickBiosOK = New System.Windows.Forms.Button()
        Me.DRADEREX_PickBiosClose = New System.Windows.Forms.Button()
        Me.SnglDlyBiosBtn = New System.Windows.Forms.Button()
        Me.DblDlyBiosBtn = New System.Windows.Forms.Button()
        Me.SnglYrlyBiosBtn = New System.Windows.Forms.Button()
        Me.DblYrlyBiosBtn = New System.Windows.Forms.Button()
        Me.ChooseBiosChartLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_BiosNewNmesYN = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.16279!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.83721!))
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_PickBiosOK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_PickBiosClose, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(31, 110)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(129, 26)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DRADEREX_PickBiosOK
        '
        Me.DRADEREX_PickBiosOK.AccessibleName = "DRADEREX_PickBiosOK"
        Me.DRADEREX_PickBiosOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_PickBiosOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_PickBiosOK.BackColor = System.Drawing.Color.AntiqueWhite
        Me.DRADEREX_PickBiosOK.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_PickBiosOK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_PickBiosOK.Location = New System.Drawing.Point(4, 3)
        Me.DRADEREX_PickBiosOK.Name = "DRADEREX_PickBiosOK"
        Me.DRADEREX_PickBiosOK.Size = New System.Drawing.Size(57, 20)
        Me.DRADEREX_PickBiosOK.TabIndex = 4
        Me.DRADEREX_PickBiosOK.Text = "OK"
        Me.DRADEREX_PickBiosOK.UseVisualStyleBackColor = False
        '
        'DRADEREX_PickBiosClose
        '
        Me.DRADEREX_PickBiosClose.AccessibleName = "DRADEREX_PickBiosClose"
        Me.DRADEREX_PickBiosClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_PickBiosClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_PickBiosClose.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_PickBiosClose.BackColor = System.Drawing.Color.White
        Me.DRADEREX_PickBiosClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_PickBiosClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_PickBiosClose.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_PickBiosClose.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_PickBiosClose.Location = New System.Drawing.Point(70, 3)
        Me.DRADEREX_PickBiosClose.Name = "DRADEREX_PickBiosClose"
        Me.DRADEREX_PickBiosClose.Size = New System.Drawing.Size(54, 20)
        Me.DRADEREX_PickBiosClose.TabIndex = 4
        Me.DRADEREX_PickBiosClose.Text = "Close"
        Me.DRADEREX_PickBiosClose.UseVisualStyleBackColor = False
        '
        'SnglDlyBiosBtn
        '
        Me.SnglDlyBiosBtn.AccessibleName = "SnglDlyBiosBtn"
        Me.SnglDlyBiosBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SnglDlyBiosBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SnglDlyBiosBtn.BackColor = System.Drawing.Color.White
        Me.SnglDlyBiosBtn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SnglDlyBiosBtn.ForeColor = System.Drawing.Color.Blue
        Me.SnglDlyBiosBtn.Location = New System.Drawing.Point(7, 28)
        Me.SnglDlyBiosBtn.Name = "SnglDlyBiosBtn"
        Me.SnglDlyBiosBtn.Size = New System.Drawing.Size(75, 20)
        Me.SnglDlyBiosBtn.TabIndex = 0
        Me.SnglDlyBiosBtn.Text = "Single daily"
        Me.SnglDlyBiosBtn.UseMnemonic = False
        Me.SnglDlyBiosBtn.UseVisualStyleBackColor = False
        '
        'DblDlyBiosBtn
        '
        Me.DblDlyBiosBtn.AccessibleName = "DblDlyBiosBtn"
        Me.DblDlyBiosBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DblDlyBiosBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DblDlyBiosBtn.BackColor = System.Drawing.Color.White
        Me.DblDlyBiosBtn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DblDlyBiosBtn.ForeColor = System.Drawing.Color.Blue
        Me.DblDlyBiosBtn.Location = New System.Drawing.Point(88, 28)
        Me.DblDlyBiosBtn.Name = "DblDlyBiosBtn"
        Me.DblDlyBiosBtn.Size = New System.Drawing.Size(85, 20)
        Me.DblDlyBiosBtn.TabIndex = 1
        Me.DblDlyBiosBtn.Text = "Double daily"
        Me.DblDlyBiosBtn.UseVisualStyleBackColor = False
        '
        'SnglYrlyBiosBtn
        '
        Me.SnglYrlyBiosBtn.AccessibleName = "SnglYrlyBiosBtn"
        Me.SnglYrlyBiosBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SnglYrlyBiosBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SnglYrlyBiosBtn.BackColor = System.Drawing.Color.White
        Me.SnglYrlyBiosBtn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SnglYrlyBiosBtn.ForeColor = System.Drawing.Color.Blue
        Me.SnglYrlyBiosBtn.Location = New System.Drawing.Point(7, 54)
        Me.SnglYrlyBiosBtn.Name = "SnglYrlyBiosBtn"
        Me.SnglYrlyBiosBtn.Size = New System.Drawing.Size(83, 21)
        Me.SnglYrlyBiosBtn.TabIndex = 2
        Me.SnglYrlyBiosBtn.Text = "Single yearly"
        Me.SnglYrlyBiosBtn.UseVisualStyleBackColor = False
        '
        'DblYrlyBiosBtn
        '
        Me.DblYrlyBiosBtn.AccessibleName = "DblYrlyBiosBtn"
        Me.DblYrlyBiosBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DblYrlyBiosBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DblYrlyBiosBtn.BackColor = System.Drawing.Color.White
        Me.DblYrlyBiosBtn.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DblYrlyBiosBtn.ForeColor = System.Drawing.Color.Blue
        Me.DblYrlyBiosBtn.Location = New System.Drawing.Point(88, 54)
        Me.DblYrlyBiosBtn.Name = "DblYrlyBiosBtn"
        Me.DblYrlyBiosBtn.Size = New System.Drawing.Size(85, 21)
        Me.DblYrlyBiosBtn.TabIndex = 3
        Me.DblYrlyBiosBtn.Text = "Double yearly"
        Me.DblYrlyBiosBtn.UseVisualStyleBackColor = False
        '
        'ChooseBiosChartLbl
        '
        Me.ChooseBiosChartLbl.AccessibleName = "ChooseBiosChartLbl"
        Me.ChooseBiosChartLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ChooseBiosChartLbl.AutoSize = True
        Me.ChooseBiosChartLbl.BackColor = System.Drawing.Color.NavajoWhite
        Me.ChooseBiosChartLbl.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChooseBiosChartLbl.Location = New System.Drawing.Point(42, 9)
        Me.ChooseBiosChartLbl.Name = "ChooseBiosChartLbl"
        Me.ChooseBiosChartLbl.Size = New System.Drawing.Size(102, 12)
        Me.ChooseBiosChartLbl.TabIndex = 15
        Me.ChooseBiosChartLbl.Text = "Choose a chart type"
        '
        'DRADEREX_BiosNewNmesYN
        '
        Me.DRADEREX_BiosNewNmesYN.AccessibleName = "DRADEREX_BiosNewNmesYN"
        Me.DRADEREX_BiosNewNmesYN.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_BiosNewNmesYN.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.DRADEREX_BiosNewNmesYN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_BiosNewNmesYN.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosNewNmesYN.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_BiosNewNmesYN.Location = New System.Drawing.Point(31, 81)
        Me.DRADEREX_BiosNewNmesYN.Name = "DRADEREX_BiosNewNmesYN"
        Me.DRADEREX_BiosNewNmesYN.Size = New System.Drawing.Size(124, 23)
        Me.DRADEREX_BiosNewNmesYN.TabIndex = 16
        Me.DRADEREX_BiosNewNmesYN.Text = "Choose new name/s"
        Me.DRADEREX_BiosNewNmesYN.UseVisualStyleBackColor = False
        '
        'DRADEREX_PickBios
        '
        Me.AcceptButton = Me.DRADEREX_PickBiosOK
        Me.AccessibleName = "DRADEREX_PickBios"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.CancelButton = Me.DRADEREX_PickBiosClose
        Me.ClientSize = New System.Drawing.Size(185, 135)
        Me.Controls.Add(Me.DRADEREX_BiosNewNmesYN)
        Me.Controls.Add(Me.ChooseBiosChartLbl)
        Me.Controls.Add(Me.DblYrlyBiosBtn)
        Me.Controls.Add(Me.SnglYrlyBiosBtn)
        Me.Controls.Add(Me.DblDlyBiosBtn)
        Me.Controls.Add(Me.SnglDlyBiosBtn)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_PickBios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents ChooseBiosChartLbl As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_PickBiosClose As System.Windows.Forms.Button
    Protected WithEvents SnglDlyBiosBtn As System.Windows.Forms.Button
    Protected WithEvents DblDlyBiosBtn As System.Windows.Forms.Button
    Protected WithEvents SnglYrlyBiosBtn As System.Windows.Forms.Button
    Protected WithEvents DblYrlyBiosBtn As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_PickBiosOK As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_BiosNewNmesYN As System.Windows.Forms.Button
End Class
