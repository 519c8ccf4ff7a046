<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_SnglBios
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
        Dim DRADEREX_ProdctLbl As System.Windows.Forms.Label
        Dim DRADEREXBiosCopyrightTextA As System.Windows.Forms.TextBox
        Dim DRADEREXBiosPatentNmbr As System.Windows.Forms.TextBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_SnglBios))
        Me.DRADEREX_SnglBiosOK = New System.Windows.Forms.Button()
        Me.DRADEREX_SnglBiosClose = New System.Windows.Forms.Button()
        Me.DRADEREX_WhoOwner = New System.Windows.Forms.Label()
        Me.DRADEREX_SDBiosOwnerLbl = New System.Windows.Forms.TextBox()
        Me.PEI_RedImage = New System.Windows.Forms.PictureBox()
        Me.IntrpDateLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_SDBiosIntrpNme1 = New System.Windows.Forms.TextBox()
        Me.ForLbl = New System.Windows.Forms.Label()
        Me.DOB_Lbl1 = New System.Windows.Forms.Label()
        Me.DRADEREX_BiosSDDOB1 = New System.Windows.Forms.TextBox()
        Me.BiosIntrpSDDate = New System.Windows.Forms.TextBox()
        Me.FrwrdBtnSnglDay = New System.Windows.Forms.Button()
        Me.BackBtnSnglDay = New System.Windows.Forms.Button()
        Me.DRADEREX_SDBioOthrDateBtn = New System.Windows.Forms.Button()
        Me.DRADEREX_PrintSngleGrph = New System.Windows.Forms.Button()
        DRADEREX_ProdctLbl = New System.Windows.Forms.Label()
        DRADEREXBiosPatentNmbr = New System.Windows.Forms.TextBox()
        DRADEREXBiosCopyrightTextA = New System.Windows.Forms.TextBox()
        CType(Me.PEI_RedImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ForLbl
        '
        Me.ForLbl.AccessibleName = "ForLbl"
        Me.ForLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ForLbl.AutoSize = True
        Me.ForLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForLbl.Location = New System.Drawing.Point(30, 251)
        Me.ForLbl.Name = "ForLbl"
        Me.ForLbl.Size = New System.Drawing.Size(31, 14)
        Me.ForLbl.TabIndex = 21
        Me.ForLbl.Text = "For: "
        Me.ForLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DRADEREXBiosPatentNmbr
        '
        DRADEREXBiosPatentNmbr.AccessibleName = "DRADEREXBiosPatentNmbrSD"
        DRADEREXBiosPatentNmbr.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        DRADEREXBiosPatentNmbr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREXBiosPatentNmbr.HideSelection = False
        DRADEREXBiosPatentNmbr.Location = New System.Drawing.Point(512, 188)
        DRADEREXBiosPatentNmbr.MaxLength = 28
        DRADEREXBiosPatentNmbr.Multiline = True
        DRADEREXBiosPatentNmbr.Name = "DRADEREXBiosPatentNmbr"
        DRADEREXBiosPatentNmbr.ReadOnly = True
        DRADEREXBiosPatentNmbr.Size = New System.Drawing.Size(160, 34)
        DRADEREXBiosPatentNmbr.TabIndex = 108
        DRADEREXBiosPatentNmbr.TabStop = False
        DRADEREXBiosPatentNmbr.Text = "Patent # US-2018-0060515-A1  for DRADEREX Biorhythms program"
        '
        'DRADEREXBiosCopyrightTextA
        '
        DRADEREXBiosCopyrightTextA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        DRADEREXBiosCopyrightTextA.CausesValidation = False
        DRADEREXBiosCopyrightTextA.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREXBiosCopyrightTextA.ForeColor = System.Drawing.Color.Red
        DRADEREXBiosCopyrightTextA.HideSelection = False
        DRADEREXBiosCopyrightTextA.Location = New System.Drawing.Point(12, 175)
        DRADEREXBiosCopyrightTextA.Multiline = True
        DRADEREXBiosCopyrightTextA.Name = "DRADEREXBiosCopyrightTextA"
        DRADEREXBiosCopyrightTextA.ShortcutsEnabled = False
        DRADEREXBiosCopyrightTextA.Size = New System.Drawing.Size(153, 47)
        DRADEREXBiosCopyrightTextA.TabIndex = 109
        DRADEREXBiosCopyrightTextA.TabStop = False
        DRADEREXBiosCopyrightTextA.Text = "The biorhythms single graphic with percents is a Copyright idea of J Q Sample"
        '
        'DRADEREX_SnglBiosOK
        '
        Me.DRADEREX_SnglBiosOK.AccessibleName = "DRADEREX_SnglBiosOK"
        Me.DRADEREX_SnglBiosOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_SnglBiosOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_SnglBiosOK.AutoSize = True
        Me.DRADEREX_SnglBiosOK.BackColor = System.Drawing.Color.White
        Me.DRADEREX_SnglBiosOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_SnglBiosOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SnglBiosOK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_SnglBiosOK.Location = New System.Drawing.Point(467, 274)
        Me.DRADEREX_SnglBiosOK.Name = "DRADEREX_SnglBiosOK"
        Me.DRADEREX_SnglBiosOK.Size = New System.Drawing.Size(37, 24)
        Me.DRADEREX_SnglBiosOK.TabIndex = 0
        Me.DRADEREX_SnglBiosOK.Text = "OK"
        Me.DRADEREX_SnglBiosOK.UseVisualStyleBackColor = False
        '
        'DRADEREX_SnglBiosClose
        '
        Me.DRADEREX_SnglBiosClose.AccessibleName = "DRADEREX_SnglBiosClose"
        Me.DRADEREX_SnglBiosClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_SnglBiosClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_SnglBiosClose.BackColor = System.Drawing.Color.White
        Me.DRADEREX_SnglBiosClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_SnglBiosClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SnglBiosClose.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_SnglBiosClose.Location = New System.Drawing.Point(525, 274)
        Me.DRADEREX_SnglBiosClose.Name = "DRADEREX_SnglBiosClose"
        Me.DRADEREX_SnglBiosClose.Size = New System.Drawing.Size(78, 23)
        Me.DRADEREX_SnglBiosClose.TabIndex = 5
        Me.DRADEREX_SnglBiosClose.Text = "Close"
        Me.DRADEREX_SnglBiosClose.UseVisualStyleBackColor = False
        '
        'DRADEREX_WhoOwner
        '
        Me.DRADEREX_WhoOwner.AccessibleName = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_WhoOwner.AutoSize = True
        Me.DRADEREX_WhoOwner.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_WhoOwner.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_WhoOwner.Location = New System.Drawing.Point(170, 183)
        Me.DRADEREX_WhoOwner.Name = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.Size = New System.Drawing.Size(334, 14)
        Me.DRADEREX_WhoOwner.TabIndex = 19
        Me.DRADEREX_WhoOwner.Text = "This graphic to be used/printed by and may be sold only by:"
        '
        'DRADEREX_SDBiosOwnerLbl
        '
        Me.DRADEREX_SDBiosOwnerLbl.AccessibleName = "DRADEREX_SDBiosOwnerLbl.Text "
        Me.DRADEREX_SDBiosOwnerLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_SDBiosOwnerLbl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_SDBiosOwnerLbl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_SDBiosOwnerLbl.BackColor = System.Drawing.Color.White
        Me.DRADEREX_SDBiosOwnerLbl.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SDBiosOwnerLbl.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_SDBiosOwnerLbl.HideSelection = False
        Me.DRADEREX_SDBiosOwnerLbl.Location = New System.Drawing.Point(201, 200)
        Me.DRADEREX_SDBiosOwnerLbl.MaxLength = 40
        Me.DRADEREX_SDBiosOwnerLbl.Name = "DRADEREX_SDBiosOwnerLbl"
        Me.DRADEREX_SDBiosOwnerLbl.ReadOnly = True
        Me.DRADEREX_SDBiosOwnerLbl.ShortcutsEnabled = False
        Me.DRADEREX_SDBiosOwnerLbl.Size = New System.Drawing.Size(275, 20)
        Me.DRADEREX_SDBiosOwnerLbl.TabIndex = 20
        Me.DRADEREX_SDBiosOwnerLbl.TabStop = False
        Me.DRADEREX_SDBiosOwnerLbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PEI_RedImage
        '
        Me.PEI_RedImage.AccessibleName = "PEI_RedImage"
        Me.PEI_RedImage.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.PEI_RedImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PEI_RedImage.Image = CType(resources.GetObject("PEI_RedImage.Image"), System.Drawing.Image)
        Me.PEI_RedImage.Location = New System.Drawing.Point(76, 228)
        Me.PEI_RedImage.Name = "PEI_RedImage"
        Me.PEI_RedImage.Size = New System.Drawing.Size(505, 20)
        Me.PEI_RedImage.TabIndex = 4
        Me.PEI_RedImage.TabStop = False
        '
        'IntrpDateLbl
        '
        Me.IntrpDateLbl.AccessibleName = "IntrpDateLbl"
        Me.IntrpDateLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IntrpDateLbl.AutoSize = True
        Me.IntrpDateLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntrpDateLbl.ForeColor = System.Drawing.Color.Black
        Me.IntrpDateLbl.Location = New System.Drawing.Point(482, 252)
        Me.IntrpDateLbl.Name = "IntrpDateLbl"
        Me.IntrpDateLbl.Size = New System.Drawing.Size(69, 14)
        Me.IntrpDateLbl.TabIndex = 5
        Me.IntrpDateLbl.Text = "Start date:  "
        '
        'DRADEREX_SDBiosIntrpNme1
        '
        Me.DRADEREX_SDBiosIntrpNme1.AccessibleName = "DRADEREX_SDBiosIntrpNme1.Text"
        Me.DRADEREX_SDBiosIntrpNme1.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.DRADEREX_SDBiosIntrpNme1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_SDBiosIntrpNme1.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_SDBiosIntrpNme1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SDBiosIntrpNme1.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_SDBiosIntrpNme1.HideSelection = False
        Me.DRADEREX_SDBiosIntrpNme1.Location = New System.Drawing.Point(76, 249)
        Me.DRADEREX_SDBiosIntrpNme1.MaxLength = 45
        Me.DRADEREX_SDBiosIntrpNme1.Name = "DRADEREX_SDBiosIntrpNme1"
        Me.DRADEREX_SDBiosIntrpNme1.ReadOnly = True
        Me.DRADEREX_SDBiosIntrpNme1.Size = New System.Drawing.Size(281, 20)
        Me.DRADEREX_SDBiosIntrpNme1.TabIndex = 16
        Me.DRADEREX_SDBiosIntrpNme1.TabStop = False
        Me.DRADEREX_SDBiosIntrpNme1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DOB_Lbl1
        '
        Me.DOB_Lbl1.AccessibleName = "DOB_Lbl1"
        Me.DOB_Lbl1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB_Lbl1.AutoSize = True
        Me.DOB_Lbl1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB_Lbl1.ForeColor = System.Drawing.Color.Black
        Me.DOB_Lbl1.Location = New System.Drawing.Point(363, 253)
        Me.DOB_Lbl1.Name = "DOB_Lbl1"
        Me.DOB_Lbl1.Size = New System.Drawing.Size(38, 14)
        Me.DOB_Lbl1.TabIndex = 22
        Me.DOB_Lbl1.Text = "DOB:  "
        '
        'DRADEREX_BiosSDDOB1
        '
        Me.DRADEREX_BiosSDDOB1.AcceptsTab = True
        Me.DRADEREX_BiosSDDOB1.AccessibleName = "DRADEREX_BiosSDDOB1.Text"
        Me.DRADEREX_BiosSDDOB1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_BiosSDDOB1.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_BiosSDDOB1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_BiosSDDOB1.HideSelection = False
        Me.DRADEREX_BiosSDDOB1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.DRADEREX_BiosSDDOB1.Location = New System.Drawing.Point(398, 249)
        Me.DRADEREX_BiosSDDOB1.MaxLength = 10
        Me.DRADEREX_BiosSDDOB1.Name = "DRADEREX_BiosSDDOB1"
        Me.DRADEREX_BiosSDDOB1.ReadOnly = True
        Me.DRADEREX_BiosSDDOB1.Size = New System.Drawing.Size(78, 20)
        Me.DRADEREX_BiosSDDOB1.TabIndex = 17
        Me.DRADEREX_BiosSDDOB1.TabStop = False
        Me.DRADEREX_BiosSDDOB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_BiosSDDOB1.WordWrap = False
        '
        'DRADEREX_ProdctLbl
        '
        DRADEREX_ProdctLbl.AccessibleName = "DRADEREX_ProdctLbl"
        DRADEREX_ProdctLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        DRADEREX_ProdctLbl.AutoSize = True
        DRADEREX_ProdctLbl.CausesValidation = False
        DRADEREX_ProdctLbl.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREX_ProdctLbl.ForeColor = System.Drawing.Color.RoyalBlue
        DRADEREX_ProdctLbl.Location = New System.Drawing.Point(135, 159)
        DRADEREX_ProdctLbl.Name = "DRADEREX_ProdctLbl"
        DRADEREX_ProdctLbl.Size = New System.Drawing.Size(400, 12)
        DRADEREX_ProdctLbl.TabIndex = 18
        DRADEREX_ProdctLbl.Text = "This program is a product of Example Works and J Q Sample"
        DRADEREX_ProdctLbl.UseMnemonic = False
        AddHandler DRADEREX_ProdctLbl.Click, AddressOf Me.DRADEREX_ProdctLbl_Click
        '
        'BiosIntrpSDDate
        '
        Me.BiosIntrpSDDate.AcceptsReturn = True
        Me.BiosIntrpSDDate.AccessibleName = "BiosIntrpSDDate.Text"
        Me.BiosIntrpSDDate.AccessibleRole = System.Windows.Forms.AccessibleRole.StaticText
        Me.BiosIntrpSDDate.BackColor = System.Drawing.Color.NavajoWhite
        Me.BiosIntrpSDDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BiosIntrpSDDate.HideSelection = False
        Me.BiosIntrpSDDate.Location = New System.Drawing.Point(557, 248)
        Me.BiosIntrpSDDate.MaxLength = 10
        Me.BiosIntrpSDDate.Name = "BiosIntrpSDDate"
        Me.BiosIntrpSDDate.ReadOnly = True
        Me.BiosIntrpSDDate.Size = New System.Drawing.Size(78, 20)
        Me.BiosIntrpSDDate.TabIndex = 15
        Me.BiosIntrpSDDate.TabStop = False
        Me.BiosIntrpSDDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BiosIntrpSDDate.WordWrap = False
        '
        'FrwrdBtnSnglDay
        '
        Me.FrwrdBtnSnglDay.AccessibleName = "FrwrdBtnSnglDay"
        Me.FrwrdBtnSnglDay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FrwrdBtnSnglDay.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FrwrdBtnSnglDay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrwrdBtnSnglDay.Location = New System.Drawing.Point(271, 274)
        Me.FrwrdBtnSnglDay.Name = "FrwrdBtnSnglDay"
        Me.FrwrdBtnSnglDay.Size = New System.Drawing.Size(75, 24)
        Me.FrwrdBtnSnglDay.TabIndex = 2
        Me.FrwrdBtnSnglDay.Text = "Forward"
        Me.FrwrdBtnSnglDay.UseVisualStyleBackColor = True
        '
        'BackBtnSnglDay
        '
        Me.BackBtnSnglDay.AccessibleName = "BackBtnSnglDay"
        Me.BackBtnSnglDay.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BackBtnSnglDay.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackBtnSnglDay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackBtnSnglDay.Location = New System.Drawing.Point(76, 275)
        Me.BackBtnSnglDay.Name = "BackBtnSnglDay"
        Me.BackBtnSnglDay.Size = New System.Drawing.Size(75, 23)
        Me.BackBtnSnglDay.TabIndex = 4
        Me.BackBtnSnglDay.Text = "Back"
        Me.BackBtnSnglDay.UseVisualStyleBackColor = True
        '
        'DRADEREX_SDBioOthrDateBtn
        '
        Me.DRADEREX_SDBioOthrDateBtn.AccessibleName = "DRADEREX_SDBioOthrDateBtn"
        Me.DRADEREX_SDBioOthrDateBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_SDBioOthrDateBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_SDBioOthrDateBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_SDBioOthrDateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.DRADEREX_SDBioOthrDateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_SDBioOthrDateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_SDBioOthrDateBtn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_SDBioOthrDateBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_SDBioOthrDateBtn.Location = New System.Drawing.Point(164, 275)
        Me.DRADEREX_SDBioOthrDateBtn.Name = "DRADEREX_SDBioOthrDateBtn"
        Me.DRADEREX_SDBioOthrDateBtn.Size = New System.Drawing.Size(88, 23)
        Me.DRADEREX_SDBioOthrDateBtn.TabIndex = 3
        Me.DRADEREX_SDBioOthrDateBtn.Text = "New Date"
        Me.DRADEREX_SDBioOthrDateBtn.UseVisualStyleBackColor = True
        '
        'DRADEREX_PrintSngleGrph
        '
        Me.DRADEREX_PrintSngleGrph.AccessibleName = "DRADEREX_PrintSngleGrph"
        Me.DRADEREX_PrintSngleGrph.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_PrintSngleGrph.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DRADEREX_PrintSngleGrph.ForeColor = System.Drawing.Color.DarkRed
        Me.DRADEREX_PrintSngleGrph.Location = New System.Drawing.Point(366, 275)
        Me.DRADEREX_PrintSngleGrph.Name = "DRADEREX_PrintSngleGrph"
        Me.DRADEREX_PrintSngleGrph.Size = New System.Drawing.Size(75, 23)
        Me.DRADEREX_PrintSngleGrph.TabIndex = 4
        Me.DRADEREX_PrintSngleGrph.Text = "Print"
        Me.DRADEREX_PrintSngleGrph.UseMnemonic = False
        Me.DRADEREX_PrintSngleGrph.UseVisualStyleBackColor = True
        Me.DRADEREX_PrintSngleGrph.Visible = False
        '
        'DRADEREX_SnglBios
        '
        Me.AcceptButton = Me.DRADEREX_SnglBiosOK
        Me.AccessibleName = "DRADEREX_SnglBiosWndw"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Graphic
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.DRADEREX_SnglBiosClose
        Me.ClientSize = New System.Drawing.Size(694, 301)
        Me.Controls.Add(DRADEREXBiosCopyrightTextA)
        Me.Controls.Add(DRADEREXBiosPatentNmbr)
        Me.Controls.Add(Me.DRADEREX_PrintSngleGrph)
        Me.Controls.Add(Me.DRADEREX_SDBioOthrDateBtn)
        Me.Controls.Add(Me.DRADEREX_SnglBiosClose)
        Me.Controls.Add(Me.DRADEREX_SnglBiosOK)
        Me.Controls.Add(Me.FrwrdBtnSnglDay)
        Me.Controls.Add(Me.BackBtnSnglDay)
        Me.Controls.Add(Me.BiosIntrpSDDate)
        Me.Controls.Add(DRADEREX_ProdctLbl)
        Me.Controls.Add(Me.DRADEREX_BiosSDDOB1)
        Me.Controls.Add(Me.DOB_Lbl1)
        Me.Controls.Add(Me.ForLbl)
        Me.Controls.Add(Me.DRADEREX_SDBiosIntrpNme1)
        Me.Controls.Add(Me.IntrpDateLbl)
        Me.Controls.Add(Me.PEI_RedImage)
        Me.Controls.Add(Me.DRADEREX_SDBiosOwnerLbl)
        Me.Controls.Add(Me.DRADEREX_WhoOwner)
        Me.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "DRADEREX_SnglBios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX Single Daily Biorhythms"
        Me.TopMost = True
        CType(Me.PEI_RedImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_SnglBiosOK As Button
    Protected WithEvents DRADEREX_SnglBiosClose As Button
    Protected WithEvents DRADEREX_WhoOwner As Label
    Protected WithEvents PEI_RedImage As PictureBox
    Protected WithEvents IntrpDateLbl As Label
    Protected WithEvents ForLbl As Label
    Protected WithEvents DOB_Lbl1 As Label
    Protected WithEvents FrwrdBtnSnglDay As Button
    Protected WithEvents BackBtnSnglDay As Button
    Protected Friend WithEvents DRADEREX_BiosSDDOB1 As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_SDBiosIntrpNme1 As TextBox
    Friend WithEvents BiosIntrpSDDate As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_SDBiosOwnerLbl As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_SDBioOthrDateBtn As Button
    Protected WithEvents DRADEREX_PrintSngleGrph As System.Windows.Forms.Button
End Class
