<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_SnglYrlyBios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_SnglYrlyBios))
        Dim DRADEREXSnglCopyrightText As System.Windows.Forms.TextBox
        Dim DRADEREXSnglCopyrightText2 As System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.DRADEREX_SnglYrlyClose = New System.Windows.Forms.Button
        Me.DRADEREX_SnglYrlyOK = New System.Windows.Forms.Button
        Me.DRADEREX_SYBiosIntrpDate = New System.Windows.Forms.TextBox
        Me.DRADEREX_ProdctLbl = New System.Windows.Forms.Label
        Me.DRADEREX_SYBiosDOB1 = New System.Windows.Forms.TextBox
        Me.DOB_Lbl1 = New System.Windows.Forms.Label
        Me.ForLbl = New System.Windows.Forms.Label
        Me.DRADEREX_SYBiosIntrpNme = New System.Windows.Forms.TextBox
        Me.IntrpDateLbl = New System.Windows.Forms.Label
        Me.PEI_RedImage = New System.Windows.Forms.PictureBox
        Me.DRADEREX_SYBiosOwnrLbl = New System.Windows.Forms.TextBox
        Me.DRADEREX_WhoOwner = New System.Windows.Forms.Label
        Me.FrwrdBtnSnglYr = New System.Windows.Forms.Button
        Me.BackBtnSnglYr = New System.Windows.Forms.Button
        Me.DRADEREX_SYrBioOthrDateBtn = New System.Windows.Forms.Button
        Me.DRADEREXBiosPatentNmbrSY = New System.Windows.Forms.TextBox
        DRADEREXSnglCopyrightText = New System.Windows.Forms.TextBox
        DRADEREXSnglCopyrightText2 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PEI_RedImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DRADEREXSnglCopyrightText
        '
        DRADEREXSnglCopyrightText.BackColor = System.Drawing.Color.White
        DRADEREXSnglCopyrightText.BorderStyle = System.Windows.Forms.BorderStyle.None
        DRADEREXSnglCopyrightText.CausesValidation = False
        DRADEREXSnglCopyrightText.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREXSnglCopyrightText.ForeColor = System.Drawing.Color.Red
        DRADEREXSnglCopyrightText.HideSelection = False
        DRADEREXSnglCopyrightText.Location = New System.Drawing.Point(12, 170)
        DRADEREXSnglCopyrightText.Multiline = True
        DRADEREXSnglCopyrightText.Name = "DRADEREXSnglCopyrightText"
        DRADEREXSnglCopyrightText.ReadOnly = True
        DRADEREXSnglCopyrightText.ShortcutsEnabled = False
        DRADEREXSnglCopyrightText.Size = New System.Drawing.Size(185, 34)
        DRADEREXSnglCopyrightText.TabIndex = 108
        DRADEREXSnglCopyrightText.TabStop = False
        DRADEREXSnglCopyrightText.Text = "The biorhythms single graphic idea  with percents is a Copyright idea"
        '
        'DRADEREXSnglCopyrightText2
        '
        DRADEREXSnglCopyrightText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        DRADEREXSnglCopyrightText2.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREXSnglCopyrightText2.ForeColor = System.Drawing.Color.Red
        DRADEREXSnglCopyrightText2.HideSelection = False
        DRADEREXSnglCopyrightText2.Location = New System.Drawing.Point(12, 199)
        DRADEREXSnglCopyrightText2.Name = "DRADEREXSnglCopyrightText2"
        DRADEREXSnglCopyrightText2.ShortcutsEnabled = False
        DRADEREXSnglCopyrightText2.Size = New System.Drawing.Size(84, 13)
        DRADEREXSnglCopyrightText2.TabIndex = 109
        DRADEREXSnglCopyrightText2.TabStop = False
        DRADEREXSnglCopyrightText2.Text = " of D P Hollis"
        DRADEREXSnglCopyrightText2.WordWrap = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_SnglYrlyClose, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DRADEREX_SnglYrlyOK, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(416, 266)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(187, 31)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'DRADEREX_SnglYrlyClose
        '
        Me.DRADEREX_SnglYrlyClose.AccessibleName = "DRADEREX_SnglYrlyClose"
        Me.DRADEREX_SnglYrlyClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_SnglYrlyClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_SnglYrlyClose.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_SnglYrlyClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_SnglYrlyClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SnglYrlyClose.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_SnglYrlyClose.Location = New System.Drawing.Point(101, 4)
        Me.DRADEREX_SnglYrlyClose.Name = "DRADEREX_SnglYrlyClose"
        Me.DRADEREX_SnglYrlyClose.Size = New System.Drawing.Size(78, 23)
        Me.DRADEREX_SnglYrlyClose.TabIndex = 1
        Me.DRADEREX_SnglYrlyClose.Text = "Close"
        '
        'DRADEREX_SnglYrlyOK
        '
        Me.DRADEREX_SnglYrlyOK.AccessibleName = "DRADEREX_SnglYrlyOK"
        Me.DRADEREX_SnglYrlyOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_SnglYrlyOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_SnglYrlyOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_SnglYrlyOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_SnglYrlyOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_SnglYrlyOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_SnglYrlyOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SnglYrlyOK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_SnglYrlyOK.Location = New System.Drawing.Point(7, 4)
        Me.DRADEREX_SnglYrlyOK.Name = "DRADEREX_SnglYrlyOK"
        Me.DRADEREX_SnglYrlyOK.Size = New System.Drawing.Size(78, 23)
        Me.DRADEREX_SnglYrlyOK.TabIndex = 0
        Me.DRADEREX_SnglYrlyOK.Text = "OK"
        '
        'DRADEREX_SYBiosIntrpDate
        '
        Me.DRADEREX_SYBiosIntrpDate.AccessibleName = "DRADEREX_SYBiosIntrpDate.Text"
        Me.DRADEREX_SYBiosIntrpDate.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.DRADEREX_SYBiosIntrpDate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_SYBiosIntrpDate.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_SYBiosIntrpDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SYBiosIntrpDate.HideSelection = False
        Me.DRADEREX_SYBiosIntrpDate.Location = New System.Drawing.Point(603, 242)
        Me.DRADEREX_SYBiosIntrpDate.MaxLength = 10
        Me.DRADEREX_SYBiosIntrpDate.Name = "DRADEREX_SYBiosIntrpDate"
        Me.DRADEREX_SYBiosIntrpDate.ReadOnly = True
        Me.DRADEREX_SYBiosIntrpDate.Size = New System.Drawing.Size(65, 20)
        Me.DRADEREX_SYBiosIntrpDate.TabIndex = 56
        Me.DRADEREX_SYBiosIntrpDate.TabStop = False
        Me.DRADEREX_SYBiosIntrpDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_SYBiosIntrpDate.WordWrap = False
        '
        'DRADEREX_ProdctLbl
        '
        Me.DRADEREX_ProdctLbl.AccessibleName = "DRADEREX_ProdctLbl"
        Me.DRADEREX_ProdctLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_ProdctLbl.AutoSize = True
        Me.DRADEREX_ProdctLbl.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_ProdctLbl.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DRADEREX_ProdctLbl.Location = New System.Drawing.Point(156, 158)
        Me.DRADEREX_ProdctLbl.Name = "DRADEREX_ProdctLbl"
        Me.DRADEREX_ProdctLbl.Size = New System.Drawing.Size(400, 12)
        Me.DRADEREX_ProdctLbl.TabIndex = 55
        Me.DRADEREX_ProdctLbl.Text = "This program is a product of Northwind Charting and Daniel P Hollis"
        '
        'DRADEREX_SYBiosDOB1
        '
        Me.DRADEREX_SYBiosDOB1.AccessibleName = "DRADEREX_SYBiosDOB1.Text"
        Me.DRADEREX_SYBiosDOB1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_SYBiosDOB1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.DRADEREX_SYBiosDOB1.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_SYBiosDOB1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SYBiosDOB1.HideSelection = False
        Me.DRADEREX_SYBiosDOB1.Location = New System.Drawing.Point(436, 242)
        Me.DRADEREX_SYBiosDOB1.MaxLength = 10
        Me.DRADEREX_SYBiosDOB1.Name = "DRADEREX_SYBiosDOB1"
        Me.DRADEREX_SYBiosDOB1.ReadOnly = True
        Me.DRADEREX_SYBiosDOB1.Size = New System.Drawing.Size(63, 20)
        Me.DRADEREX_SYBiosDOB1.TabIndex = 57
        Me.DRADEREX_SYBiosDOB1.TabStop = False
        Me.DRADEREX_SYBiosDOB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_SYBiosDOB1.WordWrap = False
        '
        'DOB_Lbl1
        '
        Me.DOB_Lbl1.AccessibleName = "DOB_Lbl1"
        Me.DOB_Lbl1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB_Lbl1.AutoSize = True
        Me.DOB_Lbl1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB_Lbl1.ForeColor = System.Drawing.Color.Black
        Me.DOB_Lbl1.Location = New System.Drawing.Point(401, 245)
        Me.DOB_Lbl1.Name = "DOB_Lbl1"
        Me.DOB_Lbl1.Size = New System.Drawing.Size(38, 14)
        Me.DOB_Lbl1.TabIndex = 54
        Me.DOB_Lbl1.Text = "DOB:  "
        '
        'ForLbl
        '
        Me.ForLbl.AccessibleName = "ForLbl"
        Me.ForLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ForLbl.AutoSize = True
        Me.ForLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForLbl.Location = New System.Drawing.Point(28, 245)
        Me.ForLbl.Name = "ForLbl"
        Me.ForLbl.Size = New System.Drawing.Size(31, 14)
        Me.ForLbl.TabIndex = 53
        Me.ForLbl.Text = "For: "
        Me.ForLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DRADEREX_SYBiosIntrpNme
        '
        Me.DRADEREX_SYBiosIntrpNme.AccessibleName = "DRADEREX_SYBiosIntrpNme.Text"
        Me.DRADEREX_SYBiosIntrpNme.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.DRADEREX_SYBiosIntrpNme.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_SYBiosIntrpNme.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_SYBiosIntrpNme.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SYBiosIntrpNme.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_SYBiosIntrpNme.HideSelection = False
        Me.DRADEREX_SYBiosIntrpNme.Location = New System.Drawing.Point(74, 243)
        Me.DRADEREX_SYBiosIntrpNme.MaxLength = 25
        Me.DRADEREX_SYBiosIntrpNme.Name = "DRADEREX_SYBiosIntrpNme"
        Me.DRADEREX_SYBiosIntrpNme.ReadOnly = True
        Me.DRADEREX_SYBiosIntrpNme.Size = New System.Drawing.Size(316, 20)
        Me.DRADEREX_SYBiosIntrpNme.TabIndex = 60
        Me.DRADEREX_SYBiosIntrpNme.TabStop = False
        Me.DRADEREX_SYBiosIntrpNme.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IntrpDateLbl
        '
        Me.IntrpDateLbl.AccessibleName = "IntrpDateLbl"
        Me.IntrpDateLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IntrpDateLbl.AutoSize = True
        Me.IntrpDateLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntrpDateLbl.ForeColor = System.Drawing.Color.Black
        Me.IntrpDateLbl.Location = New System.Drawing.Point(529, 246)
        Me.IntrpDateLbl.Name = "IntrpDateLbl"
        Me.IntrpDateLbl.Size = New System.Drawing.Size(69, 14)
        Me.IntrpDateLbl.TabIndex = 51
        Me.IntrpDateLbl.Text = "Start date:  "
        '
        'PEI_RedImage
        '
        Me.PEI_RedImage.AccessibleName = "PEI_RedImage"
        Me.PEI_RedImage.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.PEI_RedImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PEI_RedImage.Image = CType(resources.GetObject("PEI_RedImage.Image"), System.Drawing.Image)
        Me.PEI_RedImage.Location = New System.Drawing.Point(103, 213)
        Me.PEI_RedImage.Name = "PEI_RedImage"
        Me.PEI_RedImage.Size = New System.Drawing.Size(505, 23)
        Me.PEI_RedImage.TabIndex = 50
        Me.PEI_RedImage.TabStop = False
        '
        'DRADEREX_SYBiosOwnrLbl
        '
        Me.DRADEREX_SYBiosOwnrLbl.AccessibleName = "DRADEREX_SYBiosOwnrLbl.Text"
        Me.DRADEREX_SYBiosOwnrLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_SYBiosOwnrLbl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_SYBiosOwnrLbl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_SYBiosOwnrLbl.BackColor = System.Drawing.Color.Linen
        Me.DRADEREX_SYBiosOwnrLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SYBiosOwnrLbl.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_SYBiosOwnrLbl.Location = New System.Drawing.Point(217, 187)
        Me.DRADEREX_SYBiosOwnrLbl.MaxLength = 40
        Me.DRADEREX_SYBiosOwnrLbl.Name = "DRADEREX_SYBiosOwnrLbl"
        Me.DRADEREX_SYBiosOwnrLbl.ReadOnly = True
        Me.DRADEREX_SYBiosOwnrLbl.ShortcutsEnabled = False
        Me.DRADEREX_SYBiosOwnrLbl.Size = New System.Drawing.Size(275, 20)
        Me.DRADEREX_SYBiosOwnrLbl.TabIndex = 49
        Me.DRADEREX_SYBiosOwnrLbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DRADEREX_WhoOwner
        '
        Me.DRADEREX_WhoOwner.AccessibleName = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_WhoOwner.AutoSize = True
        Me.DRADEREX_WhoOwner.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_WhoOwner.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_WhoOwner.Location = New System.Drawing.Point(190, 170)
        Me.DRADEREX_WhoOwner.Name = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.Size = New System.Drawing.Size(334, 14)
        Me.DRADEREX_WhoOwner.TabIndex = 48
        Me.DRADEREX_WhoOwner.Text = "This graphic to be used/printed by and may be sold only by:"
        '
        'FrwrdBtnSnglYr
        '
        Me.FrwrdBtnSnglYr.AccessibleName = "FrwrdBtnSnglYr"
        Me.FrwrdBtnSnglYr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FrwrdBtnSnglYr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FrwrdBtnSnglYr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrwrdBtnSnglYr.ForeColor = System.Drawing.Color.Blue
        Me.FrwrdBtnSnglYr.Location = New System.Drawing.Point(249, 270)
        Me.FrwrdBtnSnglYr.Name = "FrwrdBtnSnglYr"
        Me.FrwrdBtnSnglYr.Size = New System.Drawing.Size(72, 23)
        Me.FrwrdBtnSnglYr.TabIndex = 59
        Me.FrwrdBtnSnglYr.Text = "Forward"
        Me.FrwrdBtnSnglYr.UseVisualStyleBackColor = True
        '
        'BackBtnSnglYr
        '
        Me.BackBtnSnglYr.AccessibleName = "BackBtnSnglYr"
        Me.BackBtnSnglYr.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BackBtnSnglYr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackBtnSnglYr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackBtnSnglYr.ForeColor = System.Drawing.Color.Blue
        Me.BackBtnSnglYr.Location = New System.Drawing.Point(74, 269)
        Me.BackBtnSnglYr.Name = "BackBtnSnglYr"
        Me.BackBtnSnglYr.Size = New System.Drawing.Size(78, 23)
        Me.BackBtnSnglYr.TabIndex = 58
        Me.BackBtnSnglYr.Text = "Back"
        Me.BackBtnSnglYr.UseVisualStyleBackColor = True
        '
        'DRADEREX_SYrBioOthrDateBtn
        '
        Me.DRADEREX_SYrBioOthrDateBtn.AccessibleName = "DRADEREX_SYrBioOthrDateBtn"
        Me.DRADEREX_SYrBioOthrDateBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_SYrBioOthrDateBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_SYrBioOthrDateBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_SYrBioOthrDateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_SYrBioOthrDateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_SYrBioOthrDateBtn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SYrBioOthrDateBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_SYrBioOthrDateBtn.Location = New System.Drawing.Point(158, 269)
        Me.DRADEREX_SYrBioOthrDateBtn.Name = "DRADEREX_SYrBioOthrDateBtn"
        Me.DRADEREX_SYrBioOthrDateBtn.Size = New System.Drawing.Size(85, 23)
        Me.DRADEREX_SYrBioOthrDateBtn.TabIndex = 3
        Me.DRADEREX_SYrBioOthrDateBtn.Text = "New Date"
        Me.DRADEREX_SYrBioOthrDateBtn.UseVisualStyleBackColor = True
        '
        'DRADEREXBiosPatentNmbrSY
        '
        Me.DRADEREXBiosPatentNmbrSY.AccessibleName = "DRADEREXBiosPatentNmbrSY"
        Me.DRADEREXBiosPatentNmbrSY.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREXBiosPatentNmbrSY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRADEREXBiosPatentNmbrSY.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREXBiosPatentNmbrSY.Location = New System.Drawing.Point(530, 173)
        Me.DRADEREXBiosPatentNmbrSY.MaxLength = 28
        Me.DRADEREXBiosPatentNmbrSY.Multiline = True
        Me.DRADEREXBiosPatentNmbrSY.Name = "DRADEREXBiosPatentNmbrSY"
        Me.DRADEREXBiosPatentNmbrSY.ReadOnly = True
        Me.DRADEREXBiosPatentNmbrSY.ShortcutsEnabled = False
        Me.DRADEREXBiosPatentNmbrSY.Size = New System.Drawing.Size(160, 34)
        Me.DRADEREXBiosPatentNmbrSY.TabIndex = 107
        Me.DRADEREXBiosPatentNmbrSY.TabStop = False
        Me.DRADEREXBiosPatentNmbrSY.Text = "Patent # US-2018-0060515-A1 for this DRADEREX Biorhythms program"
        '
        'DRADEREX_SnglYrlyBios
        '
        Me.AcceptButton = Me.DRADEREX_SnglYrlyOK
        Me.AccessibleName = "DRADEREX_SnglYrlyBios"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.DRADEREX_SnglYrlyClose
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(722, 295)
        Me.Controls.Add(DRADEREXSnglCopyrightText2)
        Me.Controls.Add(DRADEREXSnglCopyrightText)
        Me.Controls.Add(Me.DRADEREXBiosPatentNmbrSY)
        Me.Controls.Add(Me.DRADEREX_SYrBioOthrDateBtn)
        Me.Controls.Add(Me.FrwrdBtnSnglYr)
        Me.Controls.Add(Me.BackBtnSnglYr)
        Me.Controls.Add(Me.DRADEREX_SYBiosIntrpDate)
        Me.Controls.Add(Me.DRADEREX_ProdctLbl)
        Me.Controls.Add(Me.DRADEREX_SYBiosDOB1)
        Me.Controls.Add(Me.DOB_Lbl1)
        Me.Controls.Add(Me.ForLbl)
        Me.Controls.Add(Me.DRADEREX_SYBiosIntrpNme)
        Me.Controls.Add(Me.IntrpDateLbl)
        Me.Controls.Add(Me.PEI_RedImage)
        Me.Controls.Add(Me.DRADEREX_SYBiosOwnrLbl)
        Me.Controls.Add(Me.DRADEREX_WhoOwner)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_SnglYrlyBios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX Single Yearly Biorhythms"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PEI_RedImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected WithEvents DRADEREX_SnglYrlyOK As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_SnglYrlyClose As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_ProdctLbl As System.Windows.Forms.Label
    Protected WithEvents DOB_Lbl1 As System.Windows.Forms.Label
    Protected WithEvents ForLbl As System.Windows.Forms.Label
    Protected WithEvents IntrpDateLbl As System.Windows.Forms.Label
    Protected WithEvents PEI_RedImage As System.Windows.Forms.PictureBox
    Protected WithEvents DRADEREX_WhoOwner As System.Windows.Forms.Label
    Protected WithEvents FrwrdBtnSnglYr As System.Windows.Forms.Button
    Protected WithEvents BackBtnSnglYr As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_SYBiosIntrpNme As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_SYBiosIntrpDate As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_SYBiosDOB1 As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_SYBiosOwnrLbl As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_SYrBioOthrDateBtn As System.Windows.Forms.Button
    Protected WithEvents DRADEREXBiosPatentNmbrSY As System.Windows.Forms.TextBox

End Class
