<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DRADEREX_DblDlyBios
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
        Dim DRADEREXBiosPatentNmbrDD As System.Windows.Forms.TextBox
        Dim AMSDDailyCopyright As System.Windows.Forms.TextBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DRADEREX_DblDlyBios))
        Me.DRADEREX_DblDlyBiosOK = New System.Windows.Forms.Button()
        Me.DRADEREX_DblDlyBiosClose = New System.Windows.Forms.Button()
        Me.DDBiosIntrpDate = New System.Windows.Forms.TextBox()
        Me.DRADEREX_ProdctLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_DDBiosDOB1 = New System.Windows.Forms.TextBox()
        Me.DOB_Lbl1 = New System.Windows.Forms.Label()
        Me.ForLbl2 = New System.Windows.Forms.Label()
        Me.DRADEREX_DD1BiosIntrpNme = New System.Windows.Forms.TextBox()
        Me.IntrpDateLbl = New System.Windows.Forms.Label()
        Me.DRADEREX_DDBiosOwnerLbl = New System.Windows.Forms.TextBox()
        Me.DRADEREX_WhoOwner = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DRADEREX_DD2BiosIntrpNme = New System.Windows.Forms.TextBox()
        Me.DOB_Lbl2 = New System.Windows.Forms.Label()
        Me.DRADEREX_DBLDLYBiosDOB2 = New System.Windows.Forms.TextBox()
        Me.FrwrdBtn_DblDlyBios = New System.Windows.Forms.Button()
        Me.BackBtn_DblDlyBios = New System.Windows.Forms.Button()
        Me.DRADEREX_DDBioOthrDateBtn = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PDlyComboRate = New System.Windows.Forms.TextBox()
        Me.EDlyComboRate = New System.Windows.Forms.TextBox()
        Me.IDlyComboRate = New System.Windows.Forms.TextBox()
        Me.PEIDlyTotalRate = New System.Windows.Forms.TextBox()
        Me.TotalDlyCompat = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.DRADEREX_PrintDblDlyGrph = New System.Windows.Forms.Button()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        DRADEREXBiosPatentNmbrDD = New System.Windows.Forms.TextBox()
        AMSDDailyCopyright = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DRADEREX_DblDlyBiosOK
        '
        Me.DRADEREX_DblDlyBiosOK.AccessibleName = "DRADEREX_DblDlyBiosOK"
        Me.DRADEREX_DblDlyBiosOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DblDlyBiosOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_DblDlyBiosOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_DblDlyBiosOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DblDlyBiosOK.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_DblDlyBiosOK.Location = New System.Drawing.Point(452, 317)
        Me.DRADEREX_DblDlyBiosOK.Name = "DRADEREX_DblDlyBiosOK"
        Me.DRADEREX_DblDlyBiosOK.Size = New System.Drawing.Size(79, 23)
        Me.DRADEREX_DblDlyBiosOK.TabIndex = 0
        Me.DRADEREX_DblDlyBiosOK.Text = "OK"
        '
        'DRADEREX_DblDlyBiosClose
        '
        Me.DRADEREX_DblDlyBiosClose.AccessibleName = "DRADEREX_DblDlyBiosClose"
        Me.DRADEREX_DblDlyBiosClose.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DblDlyBiosClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DRADEREX_DblDlyBiosClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DRADEREX_DblDlyBiosClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DblDlyBiosClose.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_DblDlyBiosClose.Location = New System.Drawing.Point(537, 318)
        Me.DRADEREX_DblDlyBiosClose.Name = "DRADEREX_DblDlyBiosClose"
        Me.DRADEREX_DblDlyBiosClose.Size = New System.Drawing.Size(78, 23)
        Me.DRADEREX_DblDlyBiosClose.TabIndex = 5
        Me.DRADEREX_DblDlyBiosClose.Text = "Cancel"
        '
        'DDBiosIntrpDate
        '
        Me.DDBiosIntrpDate.AccessibleName = "DDBiosIntrpDate.Text"
        Me.DDBiosIntrpDate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DDBiosIntrpDate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DDBiosIntrpDate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.DDBiosIntrpDate.BackColor = System.Drawing.Color.NavajoWhite
        Me.DDBiosIntrpDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DDBiosIntrpDate.ForeColor = System.Drawing.Color.Black
        Me.DDBiosIntrpDate.HideSelection = False
        Me.DDBiosIntrpDate.Location = New System.Drawing.Point(594, 231)
        Me.DDBiosIntrpDate.MaxLength = 10
        Me.DDBiosIntrpDate.Name = "DDBiosIntrpDate"
        Me.DDBiosIntrpDate.ShortcutsEnabled = False
        Me.DDBiosIntrpDate.Size = New System.Drawing.Size(86, 20)
        Me.DDBiosIntrpDate.TabIndex = 67
        Me.DDBiosIntrpDate.TabStop = False
        Me.DDBiosIntrpDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DDBiosIntrpDate.WordWrap = False
        '
        'DRADEREX_ProdctLbl
        '
        Me.DRADEREX_ProdctLbl.AccessibleName = "DRADEREX_ProdctLbl"
        Me.DRADEREX_ProdctLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_ProdctLbl.AutoSize = True
        Me.DRADEREX_ProdctLbl.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_ProdctLbl.ForeColor = System.Drawing.Color.RoyalBlue
        Me.DRADEREX_ProdctLbl.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DRADEREX_ProdctLbl.Location = New System.Drawing.Point(150, 161)
        Me.DRADEREX_ProdctLbl.Name = "DRADEREX_ProdctLbl"
        Me.DRADEREX_ProdctLbl.Size = New System.Drawing.Size(400, 12)
        Me.DRADEREX_ProdctLbl.TabIndex = 66
        Me.DRADEREX_ProdctLbl.Text = "This program is a product of Northwind Charting Co and Jordan P Sample"
        '
        'DRADEREX_DDBiosDOB1
        '
        Me.DRADEREX_DDBiosDOB1.AccessibleName = "DRADEREX_DDBiosDOB1.Text"
        Me.DRADEREX_DDBiosDOB1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DDBiosDOB1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_DDBiosDOB1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_DDBiosDOB1.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DDBiosDOB1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DDBiosDOB1.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_DDBiosDOB1.HideSelection = False
        Me.DRADEREX_DDBiosDOB1.Location = New System.Drawing.Point(424, 231)
        Me.DRADEREX_DDBiosDOB1.MaxLength = 10
        Me.DRADEREX_DDBiosDOB1.Name = "DRADEREX_DDBiosDOB1"
        Me.DRADEREX_DDBiosDOB1.ReadOnly = True
        Me.DRADEREX_DDBiosDOB1.Size = New System.Drawing.Size(92, 20)
        Me.DRADEREX_DDBiosDOB1.TabIndex = 68
        Me.DRADEREX_DDBiosDOB1.TabStop = False
        Me.DRADEREX_DDBiosDOB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_DDBiosDOB1.WordWrap = False
        '
        'DOB_Lbl1
        '
        Me.DOB_Lbl1.AccessibleName = "DOB_Lbl1"
        Me.DOB_Lbl1.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB_Lbl1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB_Lbl1.ForeColor = System.Drawing.Color.Black
        Me.DOB_Lbl1.Location = New System.Drawing.Point(380, 238)
        Me.DOB_Lbl1.Name = "DOB_Lbl1"
        Me.DOB_Lbl1.Size = New System.Drawing.Size(38, 18)
        Me.DOB_Lbl1.TabIndex = 65
        Me.DOB_Lbl1.Text = "DOB:  "
        '
        'ForLbl2
        '
        Me.ForLbl2.AccessibleName = "ForLbl2"
        Me.ForLbl2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ForLbl2.AutoSize = True
        Me.ForLbl2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForLbl2.ForeColor = System.Drawing.Color.Black
        Me.ForLbl2.Location = New System.Drawing.Point(22, 237)
        Me.ForLbl2.Name = "ForLbl2"
        Me.ForLbl2.Size = New System.Drawing.Size(31, 14)
        Me.ForLbl2.TabIndex = 64
        Me.ForLbl2.Text = "For: "
        Me.ForLbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DRADEREX_DD1BiosIntrpNme
        '
        Me.DRADEREX_DD1BiosIntrpNme.AccessibleName = "DRADEREX_DD1BiosIntrpNme.Text=DRADEREX_BiosWIN.IntrpName1.Text"
        Me.DRADEREX_DD1BiosIntrpNme.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DD1BiosIntrpNme.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_DD1BiosIntrpNme.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DD1BiosIntrpNme.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DD1BiosIntrpNme.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_DD1BiosIntrpNme.HideSelection = False
        Me.DRADEREX_DD1BiosIntrpNme.Location = New System.Drawing.Point(68, 231)
        Me.DRADEREX_DD1BiosIntrpNme.MaxLength = 30
        Me.DRADEREX_DD1BiosIntrpNme.Name = "DRADEREX_DD1BiosIntrpNme"
        Me.DRADEREX_DD1BiosIntrpNme.ReadOnly = True
        Me.DRADEREX_DD1BiosIntrpNme.Size = New System.Drawing.Size(306, 20)
        Me.DRADEREX_DD1BiosIntrpNme.TabIndex = 63
        Me.DRADEREX_DD1BiosIntrpNme.TabStop = False
        Me.DRADEREX_DD1BiosIntrpNme.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IntrpDateLbl
        '
        Me.IntrpDateLbl.AccessibleName = "IntrpDateLbl"
        Me.IntrpDateLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IntrpDateLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntrpDateLbl.ForeColor = System.Drawing.Color.Black
        Me.IntrpDateLbl.Location = New System.Drawing.Point(522, 238)
        Me.IntrpDateLbl.Name = "IntrpDateLbl"
        Me.IntrpDateLbl.Size = New System.Drawing.Size(76, 16)
        Me.IntrpDateLbl.TabIndex = 62
        Me.IntrpDateLbl.Text = "Start date:  "
        '
        'DRADEREX_DDBiosOwnerLbl
        '
        Me.DRADEREX_DDBiosOwnerLbl.AccessibleName = "DRADEREX_DDBiosOwnerLbl.Text"
        Me.DRADEREX_DDBiosOwnerLbl.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DDBiosOwnerLbl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.DRADEREX_DDBiosOwnerLbl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.DRADEREX_DDBiosOwnerLbl.BackColor = System.Drawing.Color.Linen
        Me.DRADEREX_DDBiosOwnerLbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DDBiosOwnerLbl.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_DDBiosOwnerLbl.HideSelection = False
        Me.DRADEREX_DDBiosOwnerLbl.Location = New System.Drawing.Point(208, 189)
        Me.DRADEREX_DDBiosOwnerLbl.MaxLength = 40
        Me.DRADEREX_DDBiosOwnerLbl.Name = "DRADEREX_DDBiosOwnerLbl"
        Me.DRADEREX_DDBiosOwnerLbl.ShortcutsEnabled = False
        Me.DRADEREX_DDBiosOwnerLbl.Size = New System.Drawing.Size(275, 20)
        Me.DRADEREX_DDBiosOwnerLbl.TabIndex = 60
        Me.DRADEREX_DDBiosOwnerLbl.TabStop = False
        Me.DRADEREX_DDBiosOwnerLbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_DDBiosOwnerLbl.WordWrap = False
        '
        'DRADEREX_WhoOwner
        '
        Me.DRADEREX_WhoOwner.AccessibleName = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_WhoOwner.AutoSize = True
        Me.DRADEREX_WhoOwner.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_WhoOwner.ForeColor = System.Drawing.Color.Red
        Me.DRADEREX_WhoOwner.Location = New System.Drawing.Point(206, 173)
        Me.DRADEREX_WhoOwner.Name = "DRADEREX_WhoOwner"
        Me.DRADEREX_WhoOwner.Size = New System.Drawing.Size(293, 12)
        Me.DRADEREX_WhoOwner.TabIndex = 59
        Me.DRADEREX_WhoOwner.Text = "This graphic to be used/printed by and may be sold only by:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(65, 295)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "For #2:"
        '
        'DRADEREX_DD2BiosIntrpNme
        '
        Me.DRADEREX_DD2BiosIntrpNme.AccessibleName = "DRADEREX_DD2BiosIntrpNme.Text"
        Me.DRADEREX_DD2BiosIntrpNme.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DD2BiosIntrpNme.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.DRADEREX_DD2BiosIntrpNme.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DD2BiosIntrpNme.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DD2BiosIntrpNme.HideSelection = False
        Me.DRADEREX_DD2BiosIntrpNme.Location = New System.Drawing.Point(127, 292)
        Me.DRADEREX_DD2BiosIntrpNme.MaxLength = 30
        Me.DRADEREX_DD2BiosIntrpNme.Name = "DRADEREX_DD2BiosIntrpNme"
        Me.DRADEREX_DD2BiosIntrpNme.ReadOnly = True
        Me.DRADEREX_DD2BiosIntrpNme.Size = New System.Drawing.Size(316, 20)
        Me.DRADEREX_DD2BiosIntrpNme.TabIndex = 71
        Me.DRADEREX_DD2BiosIntrpNme.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DRADEREX_DD2BiosIntrpNme.WordWrap = False
        '
        'DOB_Lbl2
        '
        Me.DOB_Lbl2.AccessibleName = "DOB_Lbl2"
        Me.DOB_Lbl2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DOB_Lbl2.AutoSize = True
        Me.DOB_Lbl2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DOB_Lbl2.Location = New System.Drawing.Point(451, 295)
        Me.DOB_Lbl2.Name = "DOB_Lbl2"
        Me.DOB_Lbl2.Size = New System.Drawing.Size(32, 14)
        Me.DOB_Lbl2.TabIndex = 72
        Me.DOB_Lbl2.Text = "DOB:"
        '
        'DRADEREX_DBLDLYBiosDOB2
        '
        Me.DRADEREX_DBLDLYBiosDOB2.AccessibleName = "DRADEREX_DBLDLYBiosDOB2.Text"
        Me.DRADEREX_DBLDLYBiosDOB2.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.DRADEREX_DBLDLYBiosDOB2.BackColor = System.Drawing.Color.NavajoWhite
        Me.DRADEREX_DBLDLYBiosDOB2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DBLDLYBiosDOB2.ForeColor = System.Drawing.Color.Black
        Me.DRADEREX_DBLDLYBiosDOB2.HideSelection = False
        Me.DRADEREX_DBLDLYBiosDOB2.Location = New System.Drawing.Point(515, 295)
        Me.DRADEREX_DBLDLYBiosDOB2.MaxLength = 10
        Me.DRADEREX_DBLDLYBiosDOB2.Name = "DRADEREX_DBLDLYBiosDOB2"
        Me.DRADEREX_DBLDLYBiosDOB2.Size = New System.Drawing.Size(100, 20)
        Me.DRADEREX_DBLDLYBiosDOB2.TabIndex = 73
        Me.DRADEREX_DBLDLYBiosDOB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrwrdBtn_DblDlyBios
        '
        Me.FrwrdBtn_DblDlyBios.AccessibleName = "FrwrdBtn_DblDlyBios"
        Me.FrwrdBtn_DblDlyBios.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FrwrdBtn_DblDlyBios.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.FrwrdBtn_DblDlyBios.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrwrdBtn_DblDlyBios.Location = New System.Drawing.Point(292, 318)
        Me.FrwrdBtn_DblDlyBios.Name = "FrwrdBtn_DblDlyBios"
        Me.FrwrdBtn_DblDlyBios.Size = New System.Drawing.Size(63, 21)
        Me.FrwrdBtn_DblDlyBios.TabIndex = 1
        Me.FrwrdBtn_DblDlyBios.Text = "Forward"
        Me.FrwrdBtn_DblDlyBios.UseVisualStyleBackColor = True
        '
        'BackBtn_DblDlyBios
        '
        Me.BackBtn_DblDlyBios.AccessibleName = "BackBtn_DblDlyBios"
        Me.BackBtn_DblDlyBios.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BackBtn_DblDlyBios.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.BackBtn_DblDlyBios.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackBtn_DblDlyBios.Location = New System.Drawing.Point(127, 316)
        Me.BackBtn_DblDlyBios.Name = "BackBtn_DblDlyBios"
        Me.BackBtn_DblDlyBios.Size = New System.Drawing.Size(51, 23)
        Me.BackBtn_DblDlyBios.TabIndex = 3
        Me.BackBtn_DblDlyBios.Text = "Back"
        Me.BackBtn_DblDlyBios.UseVisualStyleBackColor = True
        '
        'DRADEREX_DDBioOthrDateBtn
        '
        Me.DRADEREX_DDBioOthrDateBtn.AccessibleName = "DRADEREX_DDBioOthrDateBtn"
        Me.DRADEREX_DDBioOthrDateBtn.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_DDBioOthrDateBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DRADEREX_DDBioOthrDateBtn.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.DRADEREX_DDBioOthrDateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.DRADEREX_DDBioOthrDateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DRADEREX_DDBioOthrDateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_DDBioOthrDateBtn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DRADEREX_DDBioOthrDateBtn.ForeColor = System.Drawing.Color.Blue
        Me.DRADEREX_DDBioOthrDateBtn.Location = New System.Drawing.Point(199, 317)
        Me.DRADEREX_DDBioOthrDateBtn.Name = "DRADEREX_DDBioOthrDateBtn"
        Me.DRADEREX_DDBioOthrDateBtn.Size = New System.Drawing.Size(75, 22)
        Me.DRADEREX_DDBioOthrDateBtn.TabIndex = 2
        Me.DRADEREX_DDBioOthrDateBtn.Text = "New Date"
        Me.DRADEREX_DDBioOthrDateBtn.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(221, 274)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(262, 18)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 97
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(221, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(262, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 98
        Me.PictureBox1.TabStop = False
        '
        'PDlyComboRate
        '
        Me.PDlyComboRate.AccessibleName = "PDlyComboRate.Text"
        Me.PDlyComboRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.PDlyComboRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PDlyComboRate.Location = New System.Drawing.Point(254, 257)
        Me.PDlyComboRate.MaxLength = 5
        Me.PDlyComboRate.Name = "PDlyComboRate"
        Me.PDlyComboRate.ReadOnly = True
        Me.PDlyComboRate.Size = New System.Drawing.Size(46, 20)
        Me.PDlyComboRate.TabIndex = 99
        '
        'EDlyComboRate
        '
        Me.EDlyComboRate.AccessibleName = "EDlyComboRate.Text"
        Me.EDlyComboRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.EDlyComboRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EDlyComboRate.Location = New System.Drawing.Point(342, 257)
        Me.EDlyComboRate.MaxLength = 5
        Me.EDlyComboRate.Name = "EDlyComboRate"
        Me.EDlyComboRate.ReadOnly = True
        Me.EDlyComboRate.Size = New System.Drawing.Size(46, 20)
        Me.EDlyComboRate.TabIndex = 100
        '
        'IDlyComboRate
        '
        Me.IDlyComboRate.AccessibleName = "IDlyComboRate.Text"
        Me.IDlyComboRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.IDlyComboRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDlyComboRate.Location = New System.Drawing.Point(437, 257)
        Me.IDlyComboRate.MaxLength = 5
        Me.IDlyComboRate.Name = "IDlyComboRate"
        Me.IDlyComboRate.Size = New System.Drawing.Size(46, 20)
        Me.IDlyComboRate.TabIndex = 101
        Me.IDlyComboRate.TabStop = False
        '
        'PEIDlyTotalRate
        '
        Me.PEIDlyTotalRate.AccessibleName = "PEIDlyTotalRate.Text"
        Me.PEIDlyTotalRate.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.PEIDlyTotalRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PEIDlyTotalRate.Location = New System.Drawing.Point(594, 257)
        Me.PEIDlyTotalRate.MaxLength = 5
        Me.PEIDlyTotalRate.Name = "PEIDlyTotalRate"
        Me.PEIDlyTotalRate.Size = New System.Drawing.Size(46, 20)
        Me.PEIDlyTotalRate.TabIndex = 102
        Me.PEIDlyTotalRate.TabStop = False
        '
        'TotalDlyCompat
        '
        Me.TotalDlyCompat.AccessibleName = "TotalDlyCompat.Text"
        Me.TotalDlyCompat.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.TotalDlyCompat.AutoSize = True
        Me.TotalDlyCompat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalDlyCompat.Location = New System.Drawing.Point(534, 260)
        Me.TotalDlyCompat.Name = "TotalDlyCompat"
        Me.TotalDlyCompat.Size = New System.Drawing.Size(44, 13)
        Me.TotalDlyCompat.TabIndex = 103
        Me.TotalDlyCompat.Text = "Over All"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(646, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Daily"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'DRADEREX_PrintDblDlyGrph
        '
        Me.DRADEREX_PrintDblDlyGrph.AccessibleName = "DRADEREX_PrintDblDlyGrph"
        Me.DRADEREX_PrintDblDlyGrph.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.DRADEREX_PrintDblDlyGrph.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DRADEREX_PrintDblDlyGrph.ForeColor = System.Drawing.Color.Maroon
        Me.DRADEREX_PrintDblDlyGrph.Location = New System.Drawing.Point(368, 318)
        Me.DRADEREX_PrintDblDlyGrph.Name = "DRADEREX_PrintDblDlyGrph"
        Me.DRADEREX_PrintDblDlyGrph.Size = New System.Drawing.Size(75, 23)
        Me.DRADEREX_PrintDblDlyGrph.TabIndex = 4
        Me.DRADEREX_PrintDblDlyGrph.Text = "Print"
        Me.DRADEREX_PrintDblDlyGrph.UseMnemonic = False
        Me.DRADEREX_PrintDblDlyGrph.UseVisualStyleBackColor = True
        Me.DRADEREX_PrintDblDlyGrph.Visible = False
        '
        'DRADEREXBiosPatentNmbrDD
        '
        DRADEREXBiosPatentNmbrDD.AccessibleName = "DRADEREXBiosPatentNmbrDD"
        DRADEREXBiosPatentNmbrDD.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        DRADEREXBiosPatentNmbrDD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        DRADEREXBiosPatentNmbrDD.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DRADEREXBiosPatentNmbrDD.ForeColor = System.Drawing.Color.Black
        DRADEREXBiosPatentNmbrDD.HideSelection = False
        DRADEREXBiosPatentNmbrDD.Location = New System.Drawing.Point(49, 254)
        DRADEREXBiosPatentNmbrDD.MaxLength = 28
        DRADEREXBiosPatentNmbrDD.Multiline = True
        DRADEREXBiosPatentNmbrDD.Name = "DRADEREXBiosPatentNmbrDD"
        DRADEREXBiosPatentNmbrDD.ReadOnly = True
        DRADEREXBiosPatentNmbrDD.ShortcutsEnabled = False
        DRADEREXBiosPatentNmbrDD.Size = New System.Drawing.Size(166, 33)
        DRADEREXBiosPatentNmbrDD.TabIndex = 105
        DRADEREXBiosPatentNmbrDD.TabStop = False
        DRADEREXBiosPatentNmbrDD.Text = "Patent # US-2018-0060515-A1 for this DRADEREX Biorhythms program"
        '
        'AMSDDailyCopyright
        '
        AMSDDailyCopyright.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        AMSDDailyCopyright.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AMSDDailyCopyright.ForeColor = System.Drawing.Color.Red
        AMSDDailyCopyright.HideSelection = False
        AMSDDailyCopyright.Location = New System.Drawing.Point(12, 176)
        AMSDDailyCopyright.Multiline = True
        AMSDDailyCopyright.Name = "AMSDDailyCopyright"
        AMSDDailyCopyright.ShortcutsEnabled = False
        AMSDDailyCopyright.Size = New System.Drawing.Size(188, 49)
        AMSDDailyCopyright.TabIndex = 106
        AMSDDailyCopyright.TabStop = False
        AMSDDailyCopyright.Text = " The biorhythms double daily graphic  idea with percents is a Copyright idea  of J P Sample"
        '
        'DRADEREX_DblDlyBios
        '
        Me.AcceptButton = Me.DRADEREX_DblDlyBiosOK
        Me.AccessibleName = "DRADEREX_DblDlyBios"
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.Chart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.DRADEREX_DblDlyBiosClose
        Me.ClientSize = New System.Drawing.Size(709, 341)
        Me.Controls.Add(AMSDDailyCopyright)
        Me.Controls.Add(DRADEREXBiosPatentNmbrDD)
        Me.Controls.Add(Me.DRADEREX_PrintDblDlyGrph)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TotalDlyCompat)
        Me.Controls.Add(Me.PEIDlyTotalRate)
        Me.Controls.Add(Me.IDlyComboRate)
        Me.Controls.Add(Me.EDlyComboRate)
        Me.Controls.Add(Me.PDlyComboRate)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.DRADEREX_DDBioOthrDateBtn)
        Me.Controls.Add(Me.BackBtn_DblDlyBios)
        Me.Controls.Add(Me.FrwrdBtn_DblDlyBios)
        Me.Controls.Add(Me.DRADEREX_DblDlyBiosClose)
        Me.Controls.Add(Me.DRADEREX_DBLDLYBiosDOB2)
        Me.Controls.Add(Me.DRADEREX_DblDlyBiosOK)
        Me.Controls.Add(Me.DOB_Lbl2)
        Me.Controls.Add(Me.DRADEREX_DD2BiosIntrpNme)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DDBiosIntrpDate)
        Me.Controls.Add(Me.DRADEREX_ProdctLbl)
        Me.Controls.Add(Me.DRADEREX_DDBiosDOB1)
        Me.Controls.Add(Me.DOB_Lbl1)
        Me.Controls.Add(Me.ForLbl2)
        Me.Controls.Add(Me.DRADEREX_DD1BiosIntrpNme)
        Me.Controls.Add(Me.IntrpDateLbl)
        Me.Controls.Add(Me.DRADEREX_DDBiosOwnerLbl)
        Me.Controls.Add(Me.DRADEREX_WhoOwner)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DRADEREX_DblDlyBios"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRADEREX Double Daily Biorhythms"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected WithEvents DRADEREX_DblDlyBiosOK As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_DblDlyBiosClose As System.Windows.Forms.Button
    Protected WithEvents DRADEREX_ProdctLbl As System.Windows.Forms.Label
    Protected WithEvents DOB_Lbl1 As System.Windows.Forms.Label
    Protected WithEvents ForLbl2 As System.Windows.Forms.Label
    Protected WithEvents IntrpDateLbl As System.Windows.Forms.Label
    Protected WithEvents DRADEREX_WhoOwner As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected WithEvents DOB_Lbl2 As System.Windows.Forms.Label
    Protected Friend WithEvents DRADEREX_DBLDLYBiosDOB2 As System.Windows.Forms.TextBox
    Protected WithEvents FrwrdBtn_DblDlyBios As System.Windows.Forms.Button
    Protected WithEvents BackBtn_DblDlyBios As System.Windows.Forms.Button
    Protected Friend WithEvents DRADEREX_DD1BiosIntrpNme As System.Windows.Forms.TextBox
    Protected Friend WithEvents DDBiosIntrpDate As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_DDBiosDOB1 As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_DD2BiosIntrpNme As System.Windows.Forms.TextBox
    Protected Friend WithEvents DRADEREX_DDBiosOwnerLbl As System.Windows.Forms.TextBox
    Protected WithEvents DRADEREX_DDBioOthrDateBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Protected Friend WithEvents PEIDlyTotalRate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Protected WithEvents TotalDlyCompat As System.Windows.Forms.Label
    Protected Friend WithEvents PDlyComboRate As System.Windows.Forms.TextBox
    Protected Friend WithEvents EDlyComboRate As System.Windows.Forms.TextBox
    Protected Friend WithEvents IDlyComboRate As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Protected WithEvents DRADEREX_PrintDblDlyGrph As System.Windows.Forms.Button
End Class
